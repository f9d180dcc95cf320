/*
 * Exposes the hosted control's export, configuration, totals, lottery, PLU lookup and firmware
 * entry points as virtual methods of this AxHost-derived class. Each method forwards to the
 * interface object held in ocx and returns its result. Every method first checks ocx and throws
 * InvalidActiveXStateException, tagged with its own name and MethodInvoke, when ocx is null. Each
 * member that takes a trailing spare string also has a shorter overload: the full overload calls
 * the interface directly, while the shorter one builds an argument array with a fixed spare value
 * and calls the same interface member through reflection. No state is stored here, and this code
 * enforces no call order.
 */
namespace AxMelreRa
{
    using System;
    using System.Windows.Forms;
    
    
    /// <summary>
    /// Enhanced ActiveX support for the 'MelreRa.MivolixFPControl.1' ActiveX control.
    /// </summary>
    public partial class AxMivolixFPControl : AxHost
    {
        /// <summary>
        /// Programmazione tabella delle aliquote Iva dell'esercente.
        /// </summary>
        public virtual short progDeferredVATTableExt(short dateDD, short dateMM, short dateYYYY, short ventilazione, float vatPercentage1, float vatPercentage2, float vatPercentage3, float vatPercentage4, float vatPercentage5, float vatPercentage6, float vatPercentage7, float vatPercentage8, float vatPercentage9) {
            // The guard runs before any argument handling, so with no live control the caller gets
            // InvalidActiveXStateException instead of a failure from the reflection call below.
            if ((this.ocx == null)) {
                // The exception records this method's name and that the failed access was a method
                // invocation.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progDeferredVATTableExt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The array holds 14 values: the 13 caller arguments in the interface's parameter
            // order, followed by an empty string for the spare parameter. Reflection binds by
            // position only, so reordering these entries would send, for example, a VAT percentage
            // into a date slot without any compile-time error. Each short and float is boxed with
            // its own type, which matches the interface parameter types.
            object[] paramsArray = new object[] {
                    dateDD,
                    dateMM,
                    dateYYYY,
                    ventilazione,
                    vatPercentage1,
                    vatPercentage2,
                    vatPercentage3,
                    vatPercentage4,
                    vatPercentage5,
                    vatPercentage6,
                    vatPercentage7,
                    vatPercentage8,
                    vatPercentage9,
                    ""};
            // GetMethod with a bare name searches the interface type, not the runtime object. It
            // throws AmbiguousMatchException if the interface declares more than one public method
            // with that name, and returns null if none exists, so the string must match the
            // interface member exactly. The MethodInfo is looked up again on every call; nothing
            // is cached.
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("progDeferredVATTableExt");
            // Invoke passes the array to the control. A different element count raises
            // TargetParameterCountException, and any exception thrown by the control arrives
            // wrapped in TargetInvocationException, unlike the direct call in the full overload.
            // The result is unboxed to short, which requires the interface to return a boxed
            // short. Calling progDeferredVATTableExt(d, m, y, v, p1, …, p9) therefore behaves like
            // the full overload with spare set to "".
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Programmazione tabella delle aliquote Iva dell'esercente.
        /// </summary>
        public virtual short progDeferredVATTableExt(short dateDD, short dateMM, short dateYYYY, short ventilazione, float vatPercentage1, float vatPercentage2, float vatPercentage3, float vatPercentage4, float vatPercentage5, float vatPercentage6, float vatPercentage7, float vatPercentage8, float vatPercentage9, string spare) {
            // This is the same guard as in the shorter overload, so both entry points fail the
            // same way when no control is attached.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progDeferredVATTableExt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This is a direct call through the interface. The caller's spare value is passed
            // unchanged, and exceptions from the control propagate without the reflection wrapper.
            return this.ocx.progDeferredVATTableExt(dateDD, dateMM, dateYYYY, ventilazione, vatPercentage1, vatPercentage2, vatPercentage3, vatPercentage4, vatPercentage5, vatPercentage6, vatPercentage7, vatPercentage8, vatPercentage9, spare);
        }
        
        /// <summary>
        /// Lettura dei parametri di configurazione per l'EFTPOS.
        /// </summary>
        public virtual short readEFTPOSConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readEFTPOSConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // A one-element array: the only interface parameter is spare, filled with an empty
            // string, so readEFTPOSConfiguration() matches readEFTPOSConfiguration("").
            object[] paramsArray = new object[] {
                    ""};
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readEFTPOSConfiguration");
            // This line succeeds only when the control's status comes back as a boxed short; any
            // other type fails the unboxing cast.
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Lettura dei parametri di configurazione per l'EFTPOS.
        /// </summary>
        public virtual short readEFTPOSConfiguration(string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readEFTPOSConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The spare string reaches the control exactly as the caller gave it.
            return this.ocx.readEFTPOSConfiguration(spare);
        }
        
        /// <summary>
        /// Lettura della configurazione del tipo di memoria WebApp.
        /// </summary>
        public virtual short readWebAppMemTypeConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readWebAppMemTypeConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This member takes no spare parameter and has no reflection variant, so the control's
            // result is returned unchanged.
            return this.ocx.readWebAppMemTypeConfiguration();
        }
        
        /// <summary>
        /// Lettura della configurazione ATECO.
        /// </summary>
        public virtual short readATECOConfiguration(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readATECOConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The element order is index, then spare. For example, readATECOConfiguration(3)
            // builds {(short)3, ""} and so behaves like readATECOConfiguration(3, ""). This
            // wrapper makes no range check on index.
            object[] paramsArray = new object[] {
                    index,
                    ""};
            // Because the lookup uses the name alone, it depends on the interface declaring a
            // single readATECOConfiguration member.
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readATECOConfiguration");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Lettura della configurazione ATECO.
        /// </summary>
        public virtual short readATECOConfiguration(short index, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readATECOConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Index and spare go straight to the interface member; any checking of index is left
            // to the control.
            return this.ocx.readATECOConfiguration(index, spare);
        }
        
        /// <summary>
        /// Legge la configurazione del registratore selezionandolo dalla enum_EPS_READ_ACCESS_CONTROL_FUNCTION
        /// </summary>
        public virtual short readAccessControlConfiguration(MelreRa.enum_EPS_READ_ACCESS_CONTROL_FUNCTION index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readAccessControlConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The enum value is boxed with its own enum type, which matches the interface
            // parameter type, and is followed by the empty spare string.
            object[] paramsArray = new object[] {
                    index,
                    ""};
            // The name string here must stay identical to the interface member for the lookup to
            // find it.
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readAccessControlConfiguration");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Legge la configurazione del registratore selezionandolo dalla enum_EPS_READ_ACCESS_CONTROL_FUNCTION
        /// </summary>
        public virtual short readAccessControlConfiguration(MelreRa.enum_EPS_READ_ACCESS_CONTROL_FUNCTION index, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readAccessControlConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Both arguments pass straight through; the enum value selects what the control reads.
            return this.ocx.readAccessControlConfiguration(index, spare);
        }
        
        /// <summary>
        /// Lettura dati su archivio PLU attraverso codice a barre
        /// </summary>
        public virtual short opReadPLUTableByBarcode(string barcodePLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadPLUTableByBarcode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The barcode is placed in the array unchanged, ahead of the empty spare. The wrapper
            // does not trim it, validate it or check it for null.
            object[] paramsArray = new object[] {
                    barcodePLU,
                    ""};
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opReadPLUTableByBarcode");
            // The status is unboxed under the same rule as the other reflection calls in this
            // class.
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Lettura dati su archivio PLU attraverso codice a barre
        /// </summary>
        public virtual short opReadPLUTableByBarcode(string barcodePLU, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadPLUTableByBarcode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Barcode and spare are forwarded as given, with no conversion.
            return this.ocx.opReadPLUTableByBarcode(barcodePLU, spare);
        }
        
        /// <summary>
        /// Ricerca su archivio PLU attraverso codice a barre
        /// </summary>
        public virtual short GetPLUByBarcode(string barcodePLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPLUByBarcode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This has the same two-element shape as opReadPLUTableByBarcode, but the name string
            // selects the separate GetPLUByBarcode interface member, so the two wrappers reach
            // different control methods.
            object[] paramsArray = new object[] {
                    barcodePLU,
                    ""};
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("GetPLUByBarcode");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Ricerca su archivio PLU attraverso codice a barre
        /// </summary>
        public virtual short GetPLUByBarcode(string barcodePLU, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPLUByBarcode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This is the direct counterpart, passing the caller's spare instead of the empty
            // string.
            return this.ocx.GetPLUByBarcode(barcodePLU, spare);
        }
        
        /// <summary>
        /// Esporta su file il contenuto della memoria fiscale.
        /// </summary>
        public virtual short exportMFMPRContentToFile(short exportDataSource, short fileFormat, short outputType, MelreRa.enum_EPS_EXPORT_MODE exportMode, short startZReportNumber, short endZReportNumber, short dDStart, short mMStart, short yYStart, short dDEnd, short mMEnd, short yYEnd, string notUsed) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("exportMFMPRContentToFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Fourteen values: the source, format, output type and export mode selectors; the Z
            // report range; the start and end dates as separate day, month and year shorts; the
            // caller's notUsed string; and an empty spare. The caller supplies notUsed even in
            // this shorter overload; only spare is defaulted. Nothing here checks that the start
            // date or report number precedes the end.
            object[] paramsArray = new object[] {
                    exportDataSource,
                    fileFormat,
                    outputType,
                    exportMode,
                    startZReportNumber,
                    endZReportNumber,
                    dDStart,
                    mMStart,
                    yYStart,
                    dDEnd,
                    mMEnd,
                    yYEnd,
                    notUsed,
                    ""};
            // The lookup uses the interface type, so it finds the member even though ocx is typed
            // only through that interface.
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("exportMFMPRContentToFile");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Esporta su file il contenuto della memoria fiscale.
        /// </summary>
        public virtual short exportMFMPRContentToFile(short exportDataSource, short fileFormat, short outputType, MelreRa.enum_EPS_EXPORT_MODE exportMode, short startZReportNumber, short endZReportNumber, short dDStart, short mMStart, short yYStart, short dDEnd, short mMEnd, short yYEnd, string notUsed, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("exportMFMPRContentToFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // In the full overload, both notUsed and spare reach the control as given.
            return this.ocx.exportMFMPRContentToFile(exportDataSource, fileFormat, outputType, exportMode, startZReportNumber, endZReportNumber, dDStart, mMStart, yYStart, dDEnd, mMEnd, yYEnd, notUsed, spare);
        }
        
        /// <summary>
        /// Archiviazione dei file scartati secondo il tipo di cartella.
        /// </summary>
        public virtual short archiveRejectedFilesByType(MelreRa.enum_EPS_ARCHIVE_FOLDER folderType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("archiveRejectedFilesByType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Two elements: the folder type enum, then an empty spare string.
            object[] paramsArray = new object[] {
                    folderType,
                    ""};
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("archiveRejectedFilesByType");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Archiviazione dei file scartati secondo il tipo di cartella.
        /// </summary>
        public virtual short archiveRejectedFilesByType(MelreRa.enum_EPS_ARCHIVE_FOLDER folderType, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("archiveRejectedFilesByType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The folder type and spare are forwarded directly; the control decides what the
            // folder value means.
            return this.ocx.archiveRejectedFilesByType(folderType, spare);
        }
        
        /// <summary>
        /// Programmazione dei messaggi Lotteria
        /// </summary>
        public virtual short progLotteryMessage(short index, MelreRa.enum_EPS_LOTTERY_MESSAGE_PRINTING printMode, string description) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progLotteryMessage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Four elements in interface order: index, print mode, description, then an empty
            // spare. The description string is forwarded unchanged.
            object[] paramsArray = new object[] {
                    index,
                    printMode,
                    description,
                    ""};
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("progLotteryMessage");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Programmazione dei messaggi Lotteria
        /// </summary>
        public virtual short progLotteryMessage(short index, MelreRa.enum_EPS_LOTTERY_MESSAGE_PRINTING printMode, string description, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progLotteryMessage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The index, mode, description and caller's spare pass through in the same order as
            // the array above.
            return this.ocx.progLotteryMessage(index, printMode, description, spare);
        }
        
        /// <summary>
        /// Esporta su file il contenuto selezionato.
        /// </summary>
        public virtual short exportContentToFile(MelreRa.enum_EPS_EXPORT_DESTINATION exportDestination, short exportDataSource, short dDStart, short mMStart, short yYYYStart, short dDEnd, short mMEnd, short yYYYEnd, short startZReportNumber, short endZReportNumber, short startFiscalDocumentNumber, short endFiscalDocumentNumber, string notUsed) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("exportContentToFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Fourteen values, in a different order from exportMFMPRContentToFile: destination and
            // source first, then the start and end dates, then the Z report range and the fiscal
            // document range, then notUsed and the empty spare. The array follows this method's
            // own parameter list, so copying the other method's layout would misplace values.
            object[] paramsArray = new object[] {
                    exportDestination,
                    exportDataSource,
                    dDStart,
                    mMStart,
                    yYYYStart,
                    dDEnd,
                    mMEnd,
                    yYYYEnd,
                    startZReportNumber,
                    endZReportNumber,
                    startFiscalDocumentNumber,
                    endFiscalDocumentNumber,
                    notUsed,
                    ""};
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("exportContentToFile");
            // As with the other shorter overloads, a failure inside the control surfaces here as
            // TargetInvocationException rather than its own type.
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Esporta su file il contenuto selezionato.
        /// </summary>
        public virtual short exportContentToFile(MelreRa.enum_EPS_EXPORT_DESTINATION exportDestination, short exportDataSource, short dDStart, short mMStart, short yYYYStart, short dDEnd, short mMEnd, short yYYYEnd, short startZReportNumber, short endZReportNumber, short startFiscalDocumentNumber, short endFiscalDocumentNumber, string notUsed, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("exportContentToFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // All fourteen arguments go to the control directly in parameter order.
            return this.ocx.exportContentToFile(exportDestination, exportDataSource, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd, startZReportNumber, endZReportNumber, startFiscalDocumentNumber, endFiscalDocumentNumber, notUsed, spare);
        }
        
        /// <summary>
        /// Ricerca e Lettura Stato dello scontrino Lotteria.
        /// </summary>
        public virtual short searchAndReadLotteryDocStatus(string tillId, short zReportNumber, short fiscalDocumentNumber, short dateDD, short dateMM, short dateYY, MelreRa.enum_EPS_LOTTERY_SEARCH_READ_DOCUMENT_TYPE documentType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("searchAndReadLotteryDocStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Eight values: till identifier, Z report number, document number, the three date
            // parts, the document type enum, then an empty spare. The date parts are passed as
            // received, with no validation here.
            object[] paramsArray = new object[] {
                    tillId,
                    zReportNumber,
                    fiscalDocumentNumber,
                    dateDD,
                    dateMM,
                    dateYY,
                    documentType,
                    ""};
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("searchAndReadLotteryDocStatus");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Ricerca e Lettura Stato dello scontrino Lotteria.
        /// </summary>
        public virtual short searchAndReadLotteryDocStatus(string tillId, short zReportNumber, short fiscalDocumentNumber, short dateDD, short dateMM, short dateYY, MelreRa.enum_EPS_LOTTERY_SEARCH_READ_DOCUMENT_TYPE documentType, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("searchAndReadLotteryDocStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The direct overload forwards the same fields plus the caller's spare.
            return this.ocx.searchAndReadLotteryDocStatus(tillId, zReportNumber, fiscalDocumentNumber, dateDD, dateMM, dateYY, documentType, spare);
        }
        
        /// <summary>
        /// Lettura dei messaggi Lotteria
        /// </summary>
        public virtual short readLotteryMessage(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readLotteryMessage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Index then an empty spare, so readLotteryMessage(n) behaves like
            // readLotteryMessage(n, "").
            object[] paramsArray = new object[] {
                    index,
                    ""};
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readLotteryMessage");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Lettura dei messaggi Lotteria
        /// </summary>
        public virtual short readLotteryMessage(short index, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readLotteryMessage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Index and spare are passed through without checks.
            return this.ocx.readLotteryMessage(index, spare);
        }
        
        /// <summary>
        /// Stampa di un QR Code.
        /// </summary>
        public virtual short opPrintQRCode(short operatorCode, short horizontalPosition, short size, short dataType, short errorCorrection, short qRCodeType, string qRCodeData) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opPrintQRCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // There is no spare parameter and no shorter overload; all seven print parameters,
            // including the QR data string, go straight to the control.
            return this.ocx.opPrintQRCode(operatorCode, horizontalPosition, size, dataType, errorCorrection, qRCodeType, qRCodeData);
        }
        
        /// <summary>
        /// Reset della stampante.
        /// </summary>
        public virtual short ResetPrinter(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetPrinter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The operator code is forwarded, and the control's short status is returned without
            // interpretation.
            return this.ocx.ResetPrinter(operatorCode);
        }
        
        /// <summary>
        /// Lettura dei dettagli delle partizioni del file system MPD.
        /// </summary>
        public virtual short readMPDFileSystemPartitionDetails(short operatorCode, short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readMPDFileSystemPartitionDetails", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Both shorts pass through unchanged; nothing here checks index against a partition
            // count.
            return this.ocx.readMPDFileSystemPartitionDetails(operatorCode, index);
        }
        
        /// <summary>
        /// Lettura del totale finanziario relativo agli annulli del documento in corso.
        /// </summary>
        public virtual short opReadTotaleFinanziarioAnnulliDocumentoInCorso(MelreRa.enumEPS_PERIODO period) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioAnnulliDocumentoInCorso", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The period enum selects which totals the control reads, and the status is returned
            // unchanged.
            return this.ocx.opReadTotaleFinanziarioAnnulliDocumentoInCorso(period);
        }
        
        /// <summary>
        /// Lettura del totale finanziario relativo ai documenti commerciali.
        /// </summary>
        public virtual short opReadTotaleFinanziarioDocumentiCommerciali(MelreRa.enumEPS_PERIODO period) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioDocumentiCommerciali", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same single-period forwarding as the other financial-total readers.
            return this.ocx.opReadTotaleFinanziarioDocumentiCommerciali(period);
        }
        
        /// <summary>
        /// Lettura del totale finanziario relativo ai documenti gestionali.
        /// </summary>
        public virtual short opReadTotaleFinanziarioDocumentiGestionali(MelreRa.enumEPS_PERIODO period) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioDocumentiGestionali", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same single-period forwarding as the other financial-total readers.
            return this.ocx.opReadTotaleFinanziarioDocumentiGestionali(period);
        }
        
        /// <summary>
        /// Lettura del totale finanziario relativo alle differenze ticket.
        /// </summary>
        public virtual short opReadTotaleFinanziarioDifferenzeTicket(MelreRa.enumEPS_PERIODO period) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioDifferenzeTicket", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same single-period forwarding as the other financial-total readers.
            return this.ocx.opReadTotaleFinanziarioDifferenzeTicket(period);
        }
        
        /// <summary>
        /// Lettura del totale finanziario relativo ai documenti di reso.
        /// </summary>
        public virtual object opReadTotaleFinanziarioDocDiReso(MelreRa.enumEPS_PERIODO period) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioDocDiReso", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The interface's object result is returned without a cast, unlike the short-returning
            // siblings, so callers must handle the boxed value themselves.
            return this.ocx.opReadTotaleFinanziarioDocDiReso(period);
        }
        
        /// <summary>
        /// Lettura del totale finanziario relativo ai documenti di annullo.
        /// </summary>
        public virtual object opReadTotaleFinanziarioDocDiAnnullo(MelreRa.enumEPS_PERIODO period) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioDocDiAnnullo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Like opReadTotaleFinanziarioDocDiReso, this returns the control's object result
            // unchanged.
            return this.ocx.opReadTotaleFinanziarioDocDiAnnullo(period);
        }
        
        /// <summary>
        /// Lettura del gran totale relativo ai documenti di reso.
        /// </summary>
        public virtual short opReadGranTotaleDocDiReso() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadGranTotaleDocDiReso", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Takes no arguments and returns the control's short result directly.
            return this.ocx.opReadGranTotaleDocDiReso();
        }
        
        /// <summary>
        /// Lettura del gran totale relativo ai documenti di annullo.
        /// </summary>
        public virtual short opReadGranTotaleDocDiAnnullo() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadGranTotaleDocDiAnnullo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Takes no arguments and returns the control's short result directly.
            return this.ocx.opReadGranTotaleDocDiAnnullo();
        }
        
        /// <summary>
        /// Lettura del totale finanziario per tipo di tassa.
        /// </summary>
        public virtual short opReadTotaleFinanziarioTasseByType(MelreRa.enumEPS_PERIODO period, MelreRa.enum_EPS_TAX_COUNTER_TYPE taxCounterType, short vatCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioTasseByType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Three arguments in interface order: period, counter type, then VAT code.
            return this.ocx.opReadTotaleFinanziarioTasseByType(period, taxCounterType, vatCode);
        }
        
        /// <summary>
        /// Lettura del totale finanziario relativo all'operatore.
        /// </summary>
        public virtual object opReadTotaleOperatori(MelreRa.enumEPS_PERIODO period, ref short requiredOperator) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTotaleOperatori", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // requiredOperator is passed by reference, so any value the control writes into it is
            // visible in the caller's variable after the call returns.
            return this.ocx.opReadTotaleOperatori(period, ref requiredOperator);
        }
        
        /// <summary>
        /// Effettua un test di connettività verso gli end point richiesti.
        /// </summary>
        public virtual short opTestNetworkConnectivity(MelreRa.enum_EPS_CONNECTIVITY_TEST_REQUESTED connectivityTestRequested) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opTestNetworkConnectivity", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The requested test selection is forwarded as one enum value, and the short result is
            // returned unchanged.
            return this.ocx.opTestNetworkConnectivity(connectivityTestRequested);
        }
        
        /// <summary>
        /// Programmazione della configurazione dei server web integrati.
        /// </summary>
        public virtual short progWebServerConfigurationExt(string webServerUserID, string webServerPassword, short webServerSSLMode, short webSocketMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progWebServerConfigurationExt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The user ID, password and both mode shorts go straight to the control; this wrapper
            // stores none of them.
            return this.ocx.progWebServerConfigurationExt(webServerUserID, webServerPassword, webServerSSLMode, webSocketMode);
        }
        
        /// <summary>
        /// Setta la URL del firmware per i processi di download e upgrade automatici
        /// </summary>
        public virtual object setFirmwareUpgradeURL(short firmwareURLFileType, string firmwareURL) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("setFirmwareUpgradeURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The file type and URL are forwarded, and the result comes back as an object, uncast.
            return this.ocx.setFirmwareUpgradeURL(firmwareURLFileType, firmwareURL);
        }
        
        /// <summary>
        /// Avvia l'acquisizione di una nuova versione del firmware.
        /// </summary>
        public virtual short beginLoadFirmware(string codiceFiscaleTecnico, string partitaIVALaboratorio, string userID, string password, short firmwareOriginType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("beginLoadFirmware", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Unlike every other shorter overload in this class, the spare slot gets three spaces
            // instead of an empty string. So beginLoadFirmware(a, b, c, d, e) equals
            // beginLoadFirmware(a, b, c, d, e, "   "), not the call with "".
            object[] paramsArray = new object[] {
                    codiceFiscaleTecnico,
                    partitaIVALaboratorio,
                    userID,
                    password,
                    firmwareOriginType,
                    "   "};
            // The lookup by name needs a single beginLoadFirmware member on the interface.
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("beginLoadFirmware");
            // The result is unboxed to short, so the control must return a boxed short here too.
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Avvia l'acquisizione di una nuova versione del firmware.
        /// </summary>
        public virtual short beginLoadFirmware(string codiceFiscaleTecnico, string partitaIVALaboratorio, string userID, string password, short firmwareOriginType, string spare) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("beginLoadFirmware", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The credential strings and the caller's spare go to the control unchanged.
            return this.ocx.beginLoadFirmware(codiceFiscaleTecnico, partitaIVALaboratorio, userID, password, firmwareOriginType, spare);
        }
        
        /// <summary>
        /// Programmazione della configurazione storica delle aliquote Iva.
        /// </summary>
        public virtual short progHistoricalVATConfiguration(short index, short dateDD, short dateMM, short dateYYYY, string departmentOffsetMode, short personalisedOffsetMultiple) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progHistoricalVATConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // departmentOffsetMode is a string here, not a short, and is forwarded with the other
            // five values in this order.
            return this.ocx.progHistoricalVATConfiguration(index, dateDD, dateMM, dateYYYY, departmentOffsetMode, personalisedOffsetMultiple);
        }
        
        /// <summary>
        /// Programmazione dell'orario e della modalità di emissione automatica del Report Z, con eventuale stampa del Report X.
        /// </summary>
        public virtual short progAutoZReportEmissionTimeExt(short autoZReportMode, bool printX01FinancialReport, short timeHH, short timeMM) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progAutoZReportEmissionTimeExt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The bool flag and the hour and minute values are forwarded as is; nothing here
            // checks their ranges.
            return this.ocx.progAutoZReportEmissionTimeExt(autoZReportMode, printX01FinancialReport, timeHH, timeMM);
        }
        
        /// <summary>
        /// Legge la URL del firmware per i processi di download e upgrade automatici.
        /// </summary>
        public virtual short readFirmwareUpgradeURL(short firmwareURLFileType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readFirmwareUpgradeURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The URL file type selects which URL the control reads, and the status is returned
            // unchanged.
            return this.ocx.readFirmwareUpgradeURL(firmwareURLFileType);
        }
        
        /// <summary>
        /// Lettura della configurazione storica delle aliquote Iva.
        /// </summary>
        public virtual short readHistoricalVATConfiguration(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readHistoricalVATConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The index is forwarded without range checks.
            return this.ocx.readHistoricalVATConfiguration(index);
        }
        
        /// <summary>
        /// Registra un evento di intervento nel registro di servizio.
        /// </summary>
        public virtual short setRTServiceEvent(short numIndexInterventionFunction, string authorisedTechCF, string labTaxCode, string retailerTaxCode, short dateDD, short dateMM, short dateYYYY, short timeHH, short timeMM, short timeSS, string interventionDescription) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("setRTServiceEvent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Eleven values in interface order: intervention index, three tax-code strings, the
            // date parts, the time parts, then the description. The date and time are not
            // validated here.
            return this.ocx.setRTServiceEvent(numIndexInterventionFunction, authorisedTechCF, labTaxCode, retailerTaxCode, dateDD, dateMM, dateYYYY, timeHH, timeMM, timeSS, interventionDescription);
        }
        
        /// <summary>
        /// Lettura di un record del registro di servizio.
        /// </summary>
        public virtual short readRTServiceEventRecord(short numIndexInterventionFunction, ref short numSequenceRecord) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readRTServiceEventRecord", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // numSequenceRecord is passed by reference, so the control can update the caller's
            // record number during the read.
            return this.ocx.readRTServiceEventRecord(numIndexInterventionFunction, ref numSequenceRecord);
        }
        
        /// <summary>
        /// Reset dei server web integrati.
        /// </summary>
        public virtual object resetWebServer() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("resetWebServer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The control's object result is returned as is, without a cast.
            return this.ocx.resetWebServer();
        }
        
        /// <summary>
        /// Programmazione della forzatura della larghezza carta a 58mm.
        /// </summary>
        public virtual short progForcedPaperWidth58(string password) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progForcedPaperWidth58", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The password string is forwarded to the control unchanged.
            return this.ocx.progForcedPaperWidth58(password);
        }
        
        /// <summary>
        /// Lettura della forzatura della larghezza carta a 58mm.
        /// </summary>
        public virtual short readForcedPaperWidth58() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readForcedPaperWidth58", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Takes no arguments and returns the control's short result directly.
            return this.ocx.readForcedPaperWidth58();
        }
        
        /// <summary>
        /// Verifica lo stato di un documento di reso o di annullo.
        /// </summary>
        public virtual short checkDocumentRefundVoidStatus(short documentType, string rTFiscalSerialNumber11, short dateDD, short dateMM, short dateYYYY, short fiscalDocumentNumber, short zReportNumber) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("checkDocumentRefundVoidStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The seven values are forwarded in interface order, and the serial-number string is
            // passed unchanged.
            return this.ocx.checkDocumentRefundVoidStatus(documentType, rTFiscalSerialNumber11, dateDD, dateMM, dateYYYY, fiscalDocumentNumber, zReportNumber);
        }
    }
}
