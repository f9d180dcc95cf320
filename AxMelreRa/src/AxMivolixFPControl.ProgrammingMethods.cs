/*
 * Exposes public virtual methods on the AxHost wrapper, and each one hands its arguments unchanged
 * to the ocx field and returns ocx's result, once a null guard has passed. Every method throws
 * AxHost.InvalidActiveXStateException, with its own name, when ocx is null, so none can be used
 * before ocx is set. A few overloads fill in an argument the caller leaves out. GetGrandTotal
 * supplies 0 and opReadMaintenanceCounter supplies false. The shorter SetInvoiceCustomerHeaderLine
 * and AdditionalFiscalDocumentHeader build an argument array that ends in an empty string and
 * invoke the MelreRa._MivolixFPControl method through reflection. Because the methods are virtual,
 * a subclass can override any of them to intercept the call.
 */
using System;
using System.Reflection;
using System.Windows.Forms;
using Microsoft.Win32;

namespace AxMelreRa
{
    public partial class AxMivolixFPControl : AxHost
    {
        /// <summary>
        /// The guard and the single forwarding call below are the pattern that almost every method
        /// here repeats. The arguments reach ocx unchanged, and the short that ocx returns is
        /// passed straight back, with no checking or mapping of its value in this class.
        /// </summary>
        public virtual short progEmailConfiguration(short emailParameter, string emailParameterValue) {
            // Checking ocx first means a call made while ocx is null raises
            // InvalidActiveXStateException, tagged with this method's name and MethodInvoke.
            // Without it, the dereference on the next statement would throw a bare
            // NullReferenceException.
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progEmailConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progEmailConfiguration(emailParameter, emailParameterValue);
        }
        /// <summary>
        /// The selector and its string value go to ocx as given. Nothing here checks the range of
        /// scoSicuroParameter, so an out-of-range selector is left for ocx to deal with.
        /// </summary>
        public virtual short progScontrinoSicuroConfiguration(short scoSicuroParameter, string scoSicuroValue) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progScontrinoSicuroConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progScontrinoSicuroConfiguration(scoSicuroParameter, scoSicuroValue);
        }
        /// <summary>
        /// The parameter selector and its value are forwarded as one pair, in the same way as the
        /// two methods above.
        /// </summary>
        public virtual short progReceiptImageConfiguration(short receiptImageParameter, string receiptImageParameterValue) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progReceiptImageConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progReceiptImageConfiguration(receiptImageParameter, receiptImageParameterValue);
        }
        /// <summary>
        /// Category and index are both short and are forwarded in declared order. Swapping them at
        /// a call site would still compile, so the order has to be kept by hand.
        /// </summary>
        public virtual short progIntelligentConfiguration(short intelligentCategory, short intelligentIndex, string intelligentParameterValue) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progIntelligentConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progIntelligentConfiguration(intelligentCategory, intelligentIndex, intelligentParameterValue);
        }
        /// <summary>
        /// All four arguments keep their declared order in the forwarded call. The two booleans sit
        /// next to each other, so a positional caller must pass the SSL flag first and the web
        /// socket flag second.
        /// </summary>
        public virtual short progWebServerConfiguration(string webServerUserID, string webServerPassword, bool webServerSSLEnabled, bool webSocketEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progWebServerConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progWebServerConfiguration(webServerUserID, webServerPassword, webServerSSLEnabled, webSocketEnabled);
        }
        /// <summary>
        /// pHPScriptType is the interop enum MelreRa.enum_EPS_PHP_SCRIPT_TYPE, so the caller's enum
        /// value is forwarded with no conversion to an integer here.
        /// </summary>
        public virtual short progPHPConfiguration(bool pHPEnabled, MelreRa.enum_EPS_PHP_SCRIPT_TYPE pHPScriptType, string pHPScriptName) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progPHPConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progPHPConfiguration(pHPEnabled, pHPScriptType, pHPScriptName);
        }
        /// <summary>
        /// This method takes a single boolean, which is forwarded as is once ocx has been checked.
        /// </summary>
        public virtual short progSambaConfiguration(bool sambaEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progSambaConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progSambaConfiguration(sambaEnabled);
        }
        public virtual short progUSBPenDriveConfiguration(bool uSBPenDriveEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progUSBPenDriveConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progUSBPenDriveConfiguration(uSBPenDriveEnabled);
        }
        /// <summary>
        /// The mode enum and logoIndex travel together in one call. This wrapper does not tie
        /// logoIndex to any particular mode.
        /// </summary>
        public virtual short progGraphicFileConfiguration(MelreRa.enum_EPS_GRAPHIC_FILE_MODE graphicFileMode, short logoIndex) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progGraphicFileConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progGraphicFileConfiguration(graphicFileMode, logoIndex);
        }
        public virtual short progFPMateUpdateConfiguration(bool fPMateUpdateEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progFPMateUpdateConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progFPMateUpdateConfiguration(fPMateUpdateEnabled);
        }
        /// <summary>
        /// A single flag is forwarded, following the same pattern as the other one-boolean
        /// configuration methods.
        /// </summary>
        public virtual short progWebApplicationConfiguration(bool webApplicationEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progWebApplicationConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progWebApplicationConfiguration(webApplicationEnabled);
        }
        /// <summary>
        /// The enable flag and the script name go to ocx in a single call, so both are set
        /// together.
        /// </summary>
        public virtual short progBackgroundProgramConfiguration(bool backgroundProgramEnabled, string backgroundProgramScriptName) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progBackgroundProgramConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progBackgroundProgramConfiguration(backgroundProgramEnabled, backgroundProgramScriptName);
        }
        public virtual short progReceiptJSONConfiguration(bool receiptJSONEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progReceiptJSONConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progReceiptJSONConfiguration(receiptJSONEnabled);
        }
        /// <summary>
        /// The program name and options are strings, while the prefix and suffix are shorts. All
        /// four are forwarded in declared order.
        /// </summary>
        public virtual short progDeviceDataNotificationConfiguration(string dDNProgramName, short dDNPrefix, short dDNSuffix, string dDNOptions) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progDeviceDataNotificationConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progDeviceDataNotificationConfiguration(dDNProgramName, dDNPrefix, dDNSuffix, dDNOptions);
        }
        /// <summary>
        /// The date arrives as three separate shorts, and the nine VAT percentages arrive as float
        /// values passed positionally. They are not converted to decimal here, unlike the decimal
        /// amounts in other methods.
        /// </summary>
        public virtual short progDeferredVATTable(short dateDD, short dateMM, short dateYYYY, bool ventilazione, float vatPercentage1, float vatPercentage2, float vatPercentage3, float vatPercentage4, float vatPercentage5, float vatPercentage6, float vatPercentage7, float vatPercentage8, float vatPercentage9) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progDeferredVATTable", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progDeferredVATTable(dateDD, dateMM, dateYYYY, ventilazione, vatPercentage1, vatPercentage2, vatPercentage3, vatPercentage4, vatPercentage5, vatPercentage6, vatPercentage7, vatPercentage8, vatPercentage9);
        }
        /// <summary>
        /// naturaTXSymbol is passed by ref, so after the call the caller's variable holds whatever
        /// ocx left in it. The method's return value is still the separate short from ocx.
        /// </summary>
        public virtual short progNatura(short numNatura, string naturaPrintSymbol, string naturaDesc, ref string naturaTXSymbol) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progNatura", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.progNatura(numNatura, naturaPrintSymbol, naturaDesc, ref naturaTXSymbol);
        }
        /// <summary>
        /// Nine arguments are forwarded in declared order, and price is the only decimal among
        /// them. dummyBytes is passed as given.
        /// </summary>
        public virtual short opProgSalesPromotionTable(short numPromotion, MelreRa.enumEPS_PROMO_TYPE typePromotion, short keyboardCode, string barcode, string description20, decimal price, short departmentCode, short codPLU, string dummyBytes) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgSalesPromotionTable", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgSalesPromotionTable(numPromotion, typePromotion, keyboardCode, barcode, description20, price, departmentCode, codPLU, dummyBytes);
        }
        /// <summary>
        /// The card number and the description string are forwarded together.
        /// </summary>
        public virtual short opProgCredCC(short nCartaCC, string description20) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgCredCC", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgCredCC(nCartaCC, description20);
        }
        /// <summary>
        /// The category number and its description go to ocx unchanged.
        /// </summary>
        public virtual short SetCategory(short catNumber, string description20) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetCategory", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.SetCategory(catNumber, description20);
        }
        /// <summary>
        /// This sets a description for the numbered entry. The overload-like method below takes a
        /// decimal amount for the same nContante instead.
        /// </summary>
        public virtual short opProgContanteConDesc(short nContante, string description20) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgContanteConDesc", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgContanteConDesc(nContante, description20);
        }
        /// <summary>
        /// importo is a decimal and reaches ocx without rounding or scaling in this wrapper.
        /// </summary>
        public virtual short opProgContanteConDescPredefinito(short nContante, decimal importo) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgContanteConDescPredefinito", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgContanteConDescPredefinito(nContante, importo);
        }
        /// <summary>
        /// The date and time come as five separate shorts, and no DateTime check is made here. A
        /// day of 31 with month 2 therefore reaches ocx unchanged.
        /// </summary>
        public virtual short opProgDataOra(short dateDD, short dateMM, short dateYYYY, short timeHH, short timeMM) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgDataOra", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgDataOra(dateDD, dateMM, dateYYYY, timeHH, timeMM);
        }
        /// <summary>
        /// Only a date is passed, as day, month and year shorts in that order.
        /// </summary>
        public virtual short opProgDatePeriodicalCheck(short dateDD, short dateMM, short dateYYYY) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgDatePeriodicalCheck", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgDatePeriodicalCheck(dateDD, dateMM, dateYYYY);
        }
        /// <summary>
        /// The index and the value are both short, so their order at the call site is not checked
        /// by the compiler.
        /// </summary>
        public virtual short opProgFlag(short flagIdx, short flagValue) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgFlag", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgFlag(flagIdx, flagValue);
        }
        /// <summary>
        /// percentage is a float, while the codes are shorts. The four arguments are forwarded in
        /// declared order.
        /// </summary>
        public virtual short opProgOpr(short operatorCode, string description20, short codOprSegr, float percentage) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgOpr", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgOpr(operatorCode, description20, codOprSegr, percentage);
        }
        /// <summary>
        /// Eleven arguments are forwarded positionally: three decimal prices, a decimal priceLimit
        /// and the short codes around them. Mixing up adjacent shorts such as singleItem and
        /// vatCode would still compile.
        /// </summary>
        public virtual short opProgReparto(short departmentCode, string description20, decimal price1, decimal price2, decimal price3, short singleItem, short vatCode, decimal priceLimit, short printoutGroup, short goodsTypologyCollection, string measureUnit) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgReparto", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgReparto(departmentCode, description20, price1, price2, price3, singleItem, vatCode, priceLimit, printoutGroup, goodsTypologyCollection, measureUnit);
        }
        /// <summary>
        /// The header row index and its text are forwarded. opProgTipoRigaInt below takes the same
        /// kind of index with a font instead of text.
        /// </summary>
        public virtual short opProgRigaInt(short headerRowIndex, string rowText) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgRigaInt", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgRigaInt(headerRowIndex, rowText);
        }
        /// <summary>
        /// vatPercentage is a float, matching the percentages in progDeferredVATTable.
        /// </summary>
        public virtual short opProgTassa(short vatCode, float vatPercentage) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgTassa", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgTassa(vatCode, vatPercentage);
        }
        /// <summary>
        /// valoreTicket is a decimal amount forwarded with the type number and description.
        /// </summary>
        public virtual short opProgTicket(short nTipoTicket, string description20, decimal valoreTicket) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgTicket", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgTicket(nTipoTicket, description20, valoreTicket);
        }
        /// <summary>
        /// currencyChangeRate is a double, unlike the float percentages elsewhere in this class, so
        /// it keeps double precision up to the call.
        /// </summary>
        public virtual short opProgValuta(short currencyCode, string descValuta, double currencyChangeRate) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgValuta", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgValuta(currencyCode, descValuta, currencyChangeRate);
        }
        /// <summary>
        /// The font for a header row is set by its own call, separate from the row text set through
        /// opProgRigaInt.
        /// </summary>
        public virtual short opProgTipoRigaInt(short headerRowIndex, short rowFont) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgTipoRigaInt", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgTipoRigaInt(headerRowIndex, rowFont);
        }
        /// <summary>
        /// SetInvoiceParameters and opProgParFatt below have identical signatures. Each forwards to
        /// the ocx method of its own name, so they are two distinct calls on ocx.
        /// </summary>
        public virtual short SetInvoiceParameters(short invoiceNumber, short totalNumberOfLines, short totalNumberOfHeaderLines, bool printHeader, string taxExemptionDescription) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.SetInvoiceParameters(invoiceNumber, totalNumberOfLines, totalNumberOfHeaderLines, printHeader, taxExemptionDescription);
        }
        public virtual short opProgParFatt(short invoiceNumber, short totalNumberOfLines, short totalNumberOfHeaderLines, bool printHeader, string taxExemptionDescription) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgParFatt", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgParFatt(invoiceNumber, totalNumberOfLines, totalNumberOfHeaderLines, printHeader, taxExemptionDescription);
        }
        /// <summary>
        /// This takes the same first five arguments as SetInvoiceParameters, then an extension
        /// string and its short position, all passed in order.
        /// </summary>
        public virtual short SetInvoiceParametersExt(short invoiceNumber, short totalNumberOfLines, short totalNumberOfHeaderLines, bool printHeader, string taxExemptionDescription, string invoiceNumberExtension, short invoiceNumberExtensionPosition) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceParametersExt", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.SetInvoiceParametersExt(invoiceNumber, totalNumberOfLines, totalNumberOfHeaderLines, printHeader, taxExemptionDescription, invoiceNumberExtension, invoiceNumberExtensionPosition);
        }
        /// <summary>
        /// The last boolean is a separate flag placed after printHeader, so positional callers must
        /// keep the two booleans in this order.
        /// </summary>
        public virtual short SetFiscalDocParameters(short fiscalDocumentNumber, short totalNumberOfLines, short totalNumberOfHeaderLines, bool printHeader, bool defaultPrintInvoiceOrFiscalDoc) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetFiscalDocParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.SetFiscalDocParameters(fiscalDocumentNumber, totalNumberOfLines, totalNumberOfHeaderLines, printHeader, defaultPrintInvoiceOrFiscalDoc);
        }
        /// <summary>
        /// spare1 and spare2 are forwarded as given, and the amounts are decimals passed without
        /// change.
        /// </summary>
        public virtual short SetInvoiceManagement(short operatorCode, short invoiceType, short operationType, decimal operationAmount, short vatIndex, decimal vatAmount, string spare1, string spare2) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceManagement", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.SetInvoiceManagement(operatorCode, invoiceType, operationType, operationAmount, vatIndex, vatAmount, spare1, spare2);
        }
        /// <summary>
        /// Seventeen arguments are forwarded: two codes, six gross and VAT pairs, then an
        /// adjustment amount, its type and a spare string. The first gross value is named amount1
        /// and the rest grosAmountN, but all keep their positions.
        /// </summary>
        public virtual short FiscalDocumentRecord(short operatorCode, short invoiceType, decimal amount1, decimal vatAmount1, decimal grosAmount2, decimal vatAmount2, decimal grosAmount3, decimal vatAmount3, decimal grosAmount4, decimal vatAmount4, decimal grosAmount5, decimal vatAmount5, decimal grosAmount6, decimal vatAmount6, decimal adjustmentAmount, short adjustmentType, string spare) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("FiscalDocumentRecord", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.FiscalDocumentRecord(operatorCode, invoiceType, amount1, vatAmount1, grosAmount2, vatAmount2, grosAmount3, vatAmount3, grosAmount4, vatAmount4, grosAmount5, vatAmount5, grosAmount6, vatAmount6, adjustmentAmount, adjustmentType, spare);
        }
        /// <summary>
        /// Thirteen arguments are forwarded: operatorCode followed by six gross and VAT decimal
        /// pairs, in the same pairing as FiscalDocumentRecord without its extra fields.
        /// </summary>
        public virtual short UpdateTaxTotals(short operatorCode, decimal grosAmount1, decimal vatAmount1, decimal grosAmount2, decimal vatAmount2, decimal grosAmount3, decimal vatAmount3, decimal grosAmount4, decimal vatAmount4, decimal grosAmount5, decimal vatAmount5, decimal grosAmount6, decimal vatAmount6) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("UpdateTaxTotals", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.UpdateTaxTotals(operatorCode, grosAmount1, vatAmount1, grosAmount2, vatAmount2, grosAmount3, vatAmount3, grosAmount4, vatAmount4, grosAmount5, vatAmount5, grosAmount6, vatAmount6);
        }
        public virtual short SetInvoiceTrailerLine(short trailerLineNumber, string trailerLineDescription) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceTrailerLine", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.SetInvoiceTrailerLine(trailerLineNumber, trailerLineDescription);
        }
        /// <summary>
        /// Only a short comes back from this wrapper. Any line text that ocx produces is not
        /// returned through this method.
        /// </summary>
        public virtual short GetInvoiceTrailerLine(short trailerLineNumber) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetInvoiceTrailerLine", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.GetInvoiceTrailerLine(trailerLineNumber);
        }
        /// <summary>
        /// This overload does not call ocx directly. It packs its four arguments plus an empty
        /// string into an object array and invokes SetInvoiceCustomerHeaderLine on the
        /// MelreRa._MivolixFPControl type through reflection.
        /// </summary>
        public virtual short SetInvoiceCustomerHeaderLine(short operatorCode, short rowIndex, short rowFont, string rowText) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceCustomerHeaderLine", AxHost.ActiveXInvokeKind.MethodInvoke);

            // The array length must equal the parameter count of the method that reflection finds,
            // otherwise Invoke throws TargetParameterCountException. Five slots here match the
            // five-parameter form.
            object[] args = new object[5];
            // Each value is boxed as its own type, short or string, and Invoke passes the slots to
            // the target parameters by position.
            args[0] = operatorCode;
            args[1] = rowIndex;
            args[2] = rowFont;
            args[3] = rowText;
            // The final slot carries an empty string in place of the extra argument that the other
            // overload takes from its caller.
            args[4] = "";

            // GetMethod looks up the public method by name alone, and the lookup is repeated on
            // every call because the MethodInfo is not kept anywhere.
            MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("SetInvoiceCustomerHeaderLine");
            
            // Invoke returns object, so the result is unboxed with a cast to short. An exception
            // thrown inside the invoked method reaches the caller wrapped in
            // TargetInvocationException, unlike the direct-call overload below.
            return (short)methodInfo.Invoke(ocx, args);
        }
        /// <summary>
        /// The caller's extra string goes straight to ocx, so calling this with an empty string
        /// passes the same values that the shorter overload builds in its array.
        /// </summary>
        public virtual short SetInvoiceCustomerHeaderLine(short operatorCode, short rowIndex, short rowFont, string rowText, string extra) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceCustomerHeaderLine", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.SetInvoiceCustomerHeaderLine(operatorCode, rowIndex, rowFont, rowText, extra);
        }
        /// <summary>
        /// This follows the same reflection pattern as the shorter SetInvoiceCustomerHeaderLine,
        /// but uses six slots and places the location enum second.
        /// </summary>
        public virtual short AdditionalFiscalDocumentHeader(short operatorCode, MelreRa.enumEPS_ADDITIONAL_FISCAL_DOCUMENT_HEADER_LOCATION additionalHeaderLocation, short rowIndex, short rowFont, string rowText) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("AdditionalFiscalDocumentHeader", AxHost.ActiveXInvokeKind.MethodInvoke);

            // There are six slots: operatorCode, location, rowIndex, rowFont, rowText and the
            // filled-in extra, in the order of the six-parameter overload.
            object[] args = new object[6];
            args[0] = operatorCode;
            // The enum is boxed as the MelreRa enum type itself, so Invoke receives the enum value
            // rather than a plain integer.
            args[1] = additionalHeaderLocation;
            args[2] = rowIndex;
            args[3] = rowFont;
            args[4] = rowText;
            args[5] = "";

            // As in the header-line method, the MethodInfo is fetched by name on each call.
            MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("AdditionalFiscalDocumentHeader");
            
            // The boxed return value is cast back to short, and errors from the target arrive
            // wrapped by Invoke.
            return (short)methodInfo.Invoke(ocx, args);
        }
        /// <summary>
        /// This overload forwards the caller's extra string directly, with no reflection involved.
        /// </summary>
        public virtual short AdditionalFiscalDocumentHeader(short operatorCode, MelreRa.enumEPS_ADDITIONAL_FISCAL_DOCUMENT_HEADER_LOCATION additionalHeaderLocation, short rowIndex, short rowFont, string rowText, string extra) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("AdditionalFiscalDocumentHeader", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.AdditionalFiscalDocumentHeader(operatorCode, additionalHeaderLocation, rowIndex, rowFont, rowText, extra);
        }
        /// <summary>
        /// The operator code and the string are forwarded together.
        /// </summary>
        public virtual short opProgMatricolaFiscale(short operatorCode, string matricolaFiscale) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgMatricolaFiscale", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opProgMatricolaFiscale(operatorCode, matricolaFiscale);
        }
        /// <summary>
        /// Only the operator code is passed, and the short returned by ocx is the sole result.
        /// </summary>
        public virtual short opResetPrinter(short operatorCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opResetPrinter", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opResetPrinter(operatorCode);
        }
        /// <summary>
        /// This read wrapper returns only ocx's short. No read data is handed back through this
        /// method's signature.
        /// </summary>
        public virtual short opReadRigaInt(short headerRowIndex) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadRigaInt", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadRigaInt(headerRowIndex);
        }
        /// <summary>
        /// The configuration index is forwarded as is.
        /// </summary>
        public virtual short opReadConf(short confIdx) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadConf", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadConf(confIdx);
        }
        public virtual short opReadCredCC(short nCartaCC) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadCredCC", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadCredCC(nCartaCC);
        }
        public virtual short ReadCategory(short catNumber) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("ReadCategory", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.ReadCategory(catNumber);
        }
        /// <summary>
        /// There are no arguments, so the call depends only on ocx being set.
        /// </summary>
        public virtual short opReadDataOra() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadDataOra", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadDataOra();
        }
        public virtual short opReadDatePeriodicalCheck() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadDatePeriodicalCheck", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadDatePeriodicalCheck();
        }
        public virtual short opReadFlag(short flagIdx) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadFlag", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadFlag(flagIdx);
        }
        public virtual short opReadGranTotale() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadGranTotale", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadGranTotale();
        }
        /// <summary>
        /// The omitted spare argument is filled with 0. For example, GetGrandTotal(3) becomes
        /// ocx.GetGrandTotal(3, 0), the same call as the two-argument overload with spare 0.
        /// </summary>
        public virtual short GetGrandTotal(short grandTotalCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetGrandTotal", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.GetGrandTotal(grandTotalCode, (short)0);
        }
        /// <summary>
        /// The caller's spare value is forwarded unchanged.
        /// </summary>
        public virtual short GetGrandTotal(short grandTotalCode, short spare) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetGrandTotal", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.GetGrandTotal(grandTotalCode, spare);
        }
        public virtual short opReadMatrFisc(short operatorCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadMatrFisc", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadMatrFisc(operatorCode);
        }
        /// <summary>
        /// resetCounter defaults to false, so opReadMaintenanceCounter(x) forwards exactly as
        /// opReadMaintenanceCounter(x, false) would. This form therefore never passes true.
        /// </summary>
        public virtual short opReadMaintenanceCounter(MelreRa.enum_EPS_MAINTENANCE_COUNTER counterType) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadMaintenanceCounter", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadMaintenanceCounter(counterType, false);
        }
        /// <summary>
        /// Passing true here is the only way through this wrapper to send a reset request along
        /// with the read.
        /// </summary>
        public virtual short opReadMaintenanceCounter(MelreRa.enum_EPS_MAINTENANCE_COUNTER counterType, bool resetCounter) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadMaintenanceCounter", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadMaintenanceCounter(counterType, resetCounter);
        }
        public virtual short opReadOpr(short operatorCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadOpr", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadOpr(operatorCode);
        }
        public virtual short GetInvoiceParameters() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetInvoiceParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.GetInvoiceParameters();
        }
        /// <summary>
        /// This has the same empty signature as GetInvoiceParameters above, but it calls the ocx
        /// method named opReadParFatt.
        /// </summary>
        public virtual short opReadParFatt() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadParFatt", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadParFatt();
        }
        public virtual short GetFiscalDocParameters() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetFiscalDocParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.GetFiscalDocParameters();
        }
        /// <summary>
        /// The PLU code is forwarded. As with the other reads, only a short comes back here.
        /// </summary>
        public virtual short opReadPLUTable(short codPLU) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadPLUTable", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opReadPLUTable(codPLU);
        }
        /// <summary>
        /// Unlike the other methods in this class, this returns a string. errorLevel is a short and
        /// errorCode an int, both passed to ocx unchanged.
        /// </summary>
        public virtual string GetLastErrorDescription(short errorLevel, int errorCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetLastErrorDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.GetLastErrorDescription(errorLevel, errorCode);
        }
        /// <summary>
        /// This takes no arguments and returns ocx's short as is, after the same null guard.
        /// </summary>
        public virtual short opClientServerMode() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opClientServerMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.opClientServerMode();
        }
    }
}
