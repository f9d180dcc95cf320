/*
 * Exposes operations of the hosted ActiveX control, reached through the ocx field, as public
 * virtual methods of this AxHost-derived partial class. Every method follows one path. It checks
 * that ocx is non-null and throws AxHost.InvalidActiveXStateException with its own name and the
 * MethodInvoke kind if it is null. Otherwise it passes its arguments, in the same order, to the
 * ocx member of the same name and returns that member's result unchanged. The methods read the ocx
 * field but never assign it, so the control must be active before any call. Several overloads fill
 * omitted trailing arguments with zero, and no argument is checked or converted here.
 */
namespace AxMelreRa
{

    public partial class AxMivolixFPControl : System.Windows.Forms.AxHost
    {
        
        /// <summary>
        /// Forwards the URL string to ocx.progCAAECertificateURL and returns its result as object,
        /// unlike most methods here, which return short. Callers must inspect or cast the returned
        /// value themselves.
        /// </summary>
        public virtual object progCAAECertificateURL(string cAAECertificateURL)
        {
            // The null check comes first, so a call on an inactive control fails with
            // InvalidActiveXStateException carrying the method name and MethodInvoke rather than a
            // NullReferenceException on the forwarding line. The same guard, each with its own
            // method's name, opens every method below.
            if ((this.ocx == null))
            {
                // The first argument is a literal copy of the method name, so renaming the method
                // without changing this string leaves the exception reporting the old name.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progCAAECertificateURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.progCAAECertificateURL(cAAECertificateURL);
        }
        
        /// <summary>
        /// Takes no arguments and, like progCAAECertificateURL, returns object straight from ocx.
        /// The wrapper keeps no copy of the value.
        /// </summary>
        public virtual object readCAAECertificateURL()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readCAAECertificateURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readCAAECertificateURL();
        }
        
        /// <summary>
        /// The short password is forwarded as is, with no check or transformation in the wrapper.
        /// Like the two methods above, it returns object.
        /// </summary>
        public virtual object downloadCAAECertificate(short password)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("downloadCAAECertificate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.downloadCAAECertificate(password);
        }
        
        /// <summary>
        /// Arguments are forwarded in order: enabled flag, X01 flag, hour, minute. Hour and minute
        /// are separate shorts with no range check here, so a value such as 25 for timeHH reaches
        /// the control unchanged.
        /// </summary>
        public virtual short progAutoZReportEmissionTime(bool autoZReportEnabled, bool printX01FinancialReport, short timeHH, short timeMM)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progAutoZReportEmissionTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.progAutoZReportEmissionTime(autoZReportEnabled, printX01FinancialReport, timeHH, timeMM);
        }
        
        /// <summary>
        /// Read counterpart of progAutoZReportEmissionTime. It returns only the short from ocx and
        /// has no out parameters for the individual settings.
        /// </summary>
        public virtual short readAutoZReportEmissionTime()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readAutoZReportEmissionTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readAutoZReportEmissionTime();
        }
        
        /// <summary>
        /// A parameterless pass-through that returns the short exactly as the control produced it.
        /// </summary>
        public virtual short archiveRejectedFiles()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("archiveRejectedFiles", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.archiveRejectedFiles();
        }
        
        /// <summary>
        /// The Z report number is a short, so numbers above 32767 cannot be passed through this
        /// wrapper. The value goes to ocx unchanged.
        /// </summary>
        public virtual short readZReportTaxAuthorityReply(short zReportNumber)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readZReportTaxAuthorityReply", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readZReportTaxAuthorityReply(zReportNumber);
        }
        
        /// <summary>
        /// The operator code comes first here, as in most operations below. Both shorts are
        /// forwarded without checks.
        /// </summary>
        public virtual short SetPaperCutMode(short operatorCode, short paperCutMode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPaperCutMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetPaperCutMode(operatorCode, paperCutMode);
        }
        
        /// <summary>
        /// The amount is a decimal, and the payment type and alignment are MelreRa enums. All six
        /// arguments are forwarded in declaration order, and description32 is neither trimmed nor
        /// length-checked here.
        /// </summary>
        public virtual short PrintRecTotalVoid(short operatorCode, string description32, decimal amount, global::MelreRa.enumPAYMENT_TYPE paymentType, short paymentIndex, global::MelreRa.enum_EPS_DISPLAY_ALIGNMENT textAlignment)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintRecTotalVoid", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrintRecTotalVoid(operatorCode, description32, amount, paymentType, paymentIndex, textAlignment);
        }
        
        /// <summary>
        /// Sends the raw input string to ocx.DirectIO and returns its short. The wrapper does no
        /// formatting or validation of inputString, so it must already be in the form the control
        /// accepts.
        /// </summary>
        public virtual short DirectIO(string inputString)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectIO", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DirectIO(inputString);
        }
        
        /// <summary>
        /// This short overload fills displayType and cursorPosition with 0. For example,
        /// DisplayText(1, "TOTAL") reaches the control as DisplayText(1, "TOTAL", 0, 0), the same
        /// as calling the four-argument overload with zeros.
        /// </summary>
        public virtual short DisplayText(short operatorCode, string text)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayText(operatorCode, text, ((short)(0)), ((short)(0)));
        }
        
        /// <summary>
        /// Full overload. Callers who need a display type or cursor position other than zero must
        /// use this one, because the two-argument form hard-codes both.
        /// </summary>
        public virtual short DisplayText(short operatorCode, string text, short displayType, short cursorPosition)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayText(operatorCode, text, displayType, cursorPosition);
        }
        
        /// <summary>
        /// Forwards only the operator code and returns the short from the control.
        /// </summary>
        public virtual short EJStatus(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EJStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.EJStatus(operatorCode);
        }
        
        /// <summary>
        /// The date range is six separate shorts: start day, month and year, then end day, month
        /// and year, in that order. A swapped day and month is not caught here. firstRead is passed
        /// through untouched, and the wrapper keeps no state between calls, so nothing here tracks
        /// whether a first read has been made.
        /// </summary>
        public virtual short Get_PrintEJData(short operatorCode, global::MelreRa.enumTipologiaRichiestaDGFE operationType, global::MelreRa.enumTipologiaScontrinoDGFE receiptType, short dDStart, short mMStart, short yYYYStart, short dDEnd, short mMEnd, short yYYYEnd, bool firstRead)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Get_PrintEJData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Get_PrintEJData(operatorCode, operationType, receiptType, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd, firstRead);
        }
        
        /// <summary>
        /// Like Get_PrintEJData, but with a single start date and a number range instead of an end
        /// date. startNumber and endNumber are shorts, so the range is limited to values up to
        /// 32767.
        /// </summary>
        public virtual short Get_PrintEJDataByNumbers(short operatorCode, global::MelreRa.enumTipologiaRichiestaDGFE operationType, global::MelreRa.enumTipologiaScontrinoDGFE receiptType, short dDStart, short mMStart, short yYYYStart, short startNumber, short endNumber, bool firstRead)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Get_PrintEJDataByNumbers", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Get_PrintEJDataByNumbers(operatorCode, operationType, receiptType, dDStart, mMStart, yYYYStart, startNumber, endNumber, firstRead);
        }
        
        /// <summary>
        /// Forwards only the operator code. The wrapper has no confirmation step, so the call goes
        /// straight to the control.
        /// </summary>
        public virtual short EJFormat(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EJFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.EJFormat(operatorCode);
        }
        
        /// <summary>
        /// sizeSelection is forwarded as a raw short, and the wrapper maps no sizes to values.
        /// </summary>
        public virtual short EJFormatSizeSelection(short operatorCode, short sizeSelection)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EJFormatSizeSelection", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.EJFormatSizeSelection(operatorCode, sizeSelection);
        }
        
        /// <summary>
        /// Same guard and pass-through as above, with the operator code as the only argument.
        /// </summary>
        public virtual short OpenDrawer(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OpenDrawer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OpenDrawer(operatorCode);
        }
        
        /// <summary>
        /// DisableKeyboard and EnableKeyboard are separate calls, and no pairing between them is
        /// enforced here. The wrapper does not remember which one was called last.
        /// </summary>
        public virtual short DisableKeyboard(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisableKeyboard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisableKeyboard(operatorCode);
        }
        
        /// <summary>
        /// Counterpart of DisableKeyboard, forwarded the same way.
        /// </summary>
        public virtual short EnableKeyboard(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnableKeyboard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.EnableKeyboard(operatorCode);
        }
        
        /// <summary>
        /// This one-argument overload sends number as 0, so GetDailyData(3) reaches the control as
        /// GetDailyData(3, 0).
        /// </summary>
        public virtual short GetDailyData(short index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDailyData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetDailyData(index, ((short)(0)));
        }
        
        /// <summary>
        /// The two-argument form passes both index and number as given.
        /// </summary>
        public virtual short GetDailyData(short index, short number)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDailyData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetDailyData(index, number);
        }
        
        /// <summary>
        /// This overload sends number as 0 after the period and index. For example, GetData(p, 2)
        /// becomes ocx.GetData(p, 2, 0).
        /// </summary>
        public virtual short GetData(global::MelreRa.enumEPS_PERIODO period, short index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetData(period, index, ((short)(0)));
        }
        
        /// <summary>
        /// Full form of GetData, forwarded in period, index, number order.
        /// </summary>
        public virtual short GetData(global::MelreRa.enumEPS_PERIODO period, short index, short number)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetData(period, index, number);
        }
        
        /// <summary>
        /// Same zero-filling pattern as GetDailyData: GetHistoricData(index) forwards (index, 0).
        /// </summary>
        public virtual short GetHistoricData(short index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHistoricData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetHistoricData(index, ((short)(0)));
        }
        
        /// <summary>
        /// Full form, with both shorts forwarded as given.
        /// </summary>
        public virtual short GetHistoricData(short index, short number)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHistoricData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetHistoricData(index, number);
        }
        
        /// <summary>
        /// ReadGrandTotal and ReadGranTotal below each forward to the ocx member with their own
        /// spelling. They are separate control members, so this code does not show that one can
        /// stand in for the other.
        /// </summary>
        public virtual short ReadGrandTotal()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadGrandTotal", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ReadGrandTotal();
        }
        
        /// <summary>
        /// Forwards to ocx.ReadGranTotal, not to the ReadGrandTotal member above.
        /// </summary>
        public virtual short ReadGranTotal()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadGranTotal", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ReadGranTotal();
        }
        
        /// <summary>
        /// Forwards the single operator-code argument to the control.
        /// </summary>
        public virtual short PrintXReport(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintXReport", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrintXReport(operatorCode);
        }
        
        /// <summary>
        /// The wrapper adds no precondition beyond the control being present. Any check before this
        /// report is left to the caller or the control.
        /// </summary>
        public virtual short PrintZReport(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintZReport", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrintZReport(operatorCode);
        }
        
        /// <summary>
        /// A separate control member from PrintZReport, and the wrapper does not call one from the
        /// other.
        /// </summary>
        public virtual short PrintZReport_FinancialData(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintZReport_FinancialData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrintZReport_FinancialData(operatorCode);
        }
        
        /// <summary>
        /// Start and end Z report numbers are forwarded as given, and their order is not checked
        /// here. For example, (10, 5) reaches the control as is.
        /// </summary>
        public virtual short PrintFMReportByNumber(short operatorCode, short zRepStart, short zRepEnd)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintFMReportByNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrintFMReportByNumber(operatorCode, zRepStart, zRepEnd);
        }
        
        /// <summary>
        /// Dates are six shorts in start day, month and year, then end day, month and year order.
        /// This is the same layout used by PrintFMReportSummingByDate and Get_PrintEJData.
        /// </summary>
        public virtual short PrintFMReportByDate(short operatorCode, short dDStart, short mMStart, short yYYYStart, short dDEnd, short mMEnd, short yYYYEnd)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintFMReportByDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrintFMReportByDate(operatorCode, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd);
        }
        
        /// <summary>
        /// Same parameter layout as PrintFMReportByDate, but forwarded to a different control
        /// member.
        /// </summary>
        public virtual short PrintFMReportSummingByDate(short operatorCode, short dDStart, short mMStart, short yYYYStart, short dDEnd, short mMEnd, short yYYYEnd)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintFMReportSummingByDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrintFMReportSummingByDate(operatorCode, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd);
        }
        
        /// <summary>
        /// Takes only the operator code, with no range arguments.
        /// </summary>
        public virtual short PrintFMReportAll(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintFMReportAll", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrintFMReportAll(operatorCode);
        }
        
        /// <summary>
        /// The row index and text are forwarded unchanged. The wrapper neither limits rowText
        /// length nor checks the index.
        /// </summary>
        public virtual short SetHeaderLine(short headerRowIndex, string rowText)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetHeaderLine", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetHeaderLine(headerRowIndex, rowText);
        }
        
        /// <summary>
        /// Returns only the short result from the control; the row text itself is not returned by
        /// this method's signature.
        /// </summary>
        public virtual short GetHeaderLine(short headerRowIndex)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHeaderLine", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetHeaderLine(headerRowIndex);
        }
        
        /// <summary>
        /// percentage is a float and is forwarded exactly as the float holds it, for example 12.5f.
        /// codOprSegr is forwarded as a short without interpretation.
        /// </summary>
        public virtual short SetOperatorParameters(short operatorCode, string description20, short codOprSegr, float percentage)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetOperatorParameters", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetOperatorParameters(operatorCode, description20, codOprSegr, percentage);
        }
        
        /// <summary>
        /// Forwards a single operator code. Like the other Read and Get methods here, it returns
        /// only a short.
        /// </summary>
        public virtual short ReadOperatorParameters(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadOperatorParameters", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ReadOperatorParameters(operatorCode);
        }
        
        /// <summary>
        /// The key number and the function number both go to the control as raw shorts.
        /// </summary>
        public virtual short SetPS2Key(short pS2Key, short pS2Function)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPS2Key", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetPS2Key(pS2Key, pS2Function);
        }
        
        /// <summary>
        /// Read counterpart of SetPS2Key, taking only the key number.
        /// </summary>
        public virtual short ReadPS2Key(short pS2Key)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadPS2Key", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ReadPS2Key(pS2Key);
        }
        
        /// <summary>
        /// Forwards the currency code alone.
        /// </summary>
        public virtual short GetForeignCurrency(short currencyCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetForeignCurrency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetForeignCurrency(currencyCode);
        }
        
        /// <summary>
        /// The exchange rate is a double, unlike the float percentages elsewhere, and is passed
        /// through without rounding. spare is forwarded as given.
        /// </summary>
        public virtual short SetForeignCurrency(short currencyCode, string currencyDescription, double currencyChangeRate, string spare)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetForeignCurrency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetForeignCurrency(currencyCode, currencyDescription, currencyChangeRate, spare);
        }
        
        /// <summary>
        /// The serial number and model strings are forwarded unchanged after the operator code.
        /// </summary>
        public virtual short SetFiscalManufacturingSerialNumber(short operatorCode, string serialNumber, string printerModel)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetFiscalManufacturingSerialNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetFiscalManufacturingSerialNumber(operatorCode, serialNumber, printerModel);
        }
        
        /// <summary>
        /// Same shape as SetFiscalManufacturingSerialNumber, but the third string is productionYear
        /// and the call goes to its own control member.
        /// </summary>
        public virtual short SetSerialNumber_Greece(short operatorCode, string serialNumber, string productionYear)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetSerialNumber_Greece", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetSerialNumber_Greece(operatorCode, serialNumber, productionYear);
        }
        
        /// <summary>
        /// Returns only the short from the control for the given operator code.
        /// </summary>
        public virtual short GetFiscalManufacturingSerialNumber(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetFiscalManufacturingSerialNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetFiscalManufacturingSerialNumber(operatorCode);
        }
        
        /// <summary>
        /// The operator code and short password are forwarded as given. The wrapper performs no
        /// confirmation of its own before the call.
        /// </summary>
        public virtual short PrinterFiscalization(short operatorCode, short password)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterFiscalization", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrinterFiscalization(operatorCode, password);
        }
        
        /// <summary>
        /// Forwards five arguments in declaration order: operator code, fiscal serial number,
        /// printer model, area ID, spare.
        /// </summary>
        public virtual short SetFiscalSerialNumber(short operatorCode, string fiscalSerialNumber, string printerModel, string areaID, string spare)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetFiscalSerialNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetFiscalSerialNumber(operatorCode, fiscalSerialNumber, printerModel, areaID, spare);
        }
        
        /// <summary>
        /// Read counterpart to SetFiscalSerialNumber, taking only the operator code.
        /// </summary>
        public virtual short GetFiscalSerialNumber(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetFiscalSerialNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetFiscalSerialNumber(operatorCode);
        }
        
        /// <summary>
        /// firstRead and spare are forwarded unchanged along with the report enum and indexes. As
        /// with the other Get_Print methods, no read position is stored in the wrapper.
        /// </summary>
        public virtual short Get_PrintReport(short operatorCode, global::MelreRa.enum_EPS_REPORT operationType, short reportType, short dataIndex, string spare, bool firstRead)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Get_PrintReport", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Get_PrintReport(operatorCode, operationType, reportType, dataIndex, spare, firstRead);
        }
        
        /// <summary>
        /// Takes both a date range and a Z report number range, plus accessFmMode. All thirteen
        /// arguments are forwarded on every call, so the date fields and the Z report fields always
        /// reach the control; the wrapper does not choose between them.
        /// </summary>
        public virtual short Get_PrintFMReport(short operatorCode, global::MelreRa.enum_EPS_FM_REPORT operationType, short reportAmountType, short accessFmMode, short dDStart, short mMStart, short yYYYStart, short dDEnd, short mMEnd, short yYYYEnd, short zRepStart, short zRepEnd, bool firstRead)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Get_PrintFMReport", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Get_PrintFMReport(operatorCode, operationType, reportAmountType, accessFmMode, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd, zRepStart, zRepEnd, firstRead);
        }
        
        /// <summary>
        /// The largest pass-through here, with twenty-one arguments. They are the operator code,
        /// operation type, document type, access mode, a date range, a Z report range, a ticket
        /// range, and start and end times in hours, minutes and seconds, then firstRead. Each is
        /// forwarded in declaration order and none is checked, so every range reaches the control
        /// on each call.
        /// </summary>
        public virtual short Get_PrintEJReport(short operatorCode, global::MelreRa.enum_EPS_DGFE_REPORT operationType, short documentType, short accessDataMode, short dDStart, short mMStart, short yYYYStart, short dDEnd, short mMEnd, short yYYYEnd, short zRepStart, short zRepEnd, short ticketStart, short ticketEnd, short timeHHStart, short timeMMStart, short timeSSStart, short timeHHEnd, short timeMMEnd, short timeSSEnd, bool firstRead)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Get_PrintEJReport", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Get_PrintEJReport(operatorCode, operationType, documentType, accessDataMode, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd, zRepStart, zRepEnd, ticketStart, ticketEnd, timeHHStart, timeMMStart, timeSSStart, timeHHEnd, timeMMEnd, timeSSEnd, firstRead);
        }
        
        /// <summary>
        /// Day, month and four-digit year, then hour and minute, are all shorts forwarded
        /// unchanged. A four-digit year fits within a short's range.
        /// </summary>
        public virtual short SetDate(short dateDD, short dateMM, short dateYYYY, short timeHH, short timeMM)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetDate(dateDD, dateMM, dateYYYY, timeHH, timeMM);
        }
        
        /// <summary>
        /// Returns only a short; the date and time are not returned through this method's
        /// signature.
        /// </summary>
        public virtual short GetDate()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetDate();
        }
        
        /// <summary>
        /// Eleven arguments are forwarded in order. The three prices and priceLimit are decimals,
        /// while singleItem, vatCode, printoutGroup and goodsTypologyCollection are shorts. Neither
        /// description20 nor measureUnit is trimmed or checked.
        /// </summary>
        public virtual short SetDepartment(short departmentCode, string description20, decimal price1, decimal price2, decimal price3, short singleItem, short vatCode, decimal priceLimit, short printoutGroup, short goodsTypologyCollection, string measureUnit)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetDepartment", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetDepartment(departmentCode, description20, price1, price2, price3, singleItem, vatCode, priceLimit, printoutGroup, goodsTypologyCollection, measureUnit);
        }
        
        /// <summary>
        /// Read counterpart of SetDepartment, keyed only by department code.
        /// </summary>
        public virtual short GetDepartment(short departmentCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDepartment", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetDepartment(departmentCode);
        }
        
        /// <summary>
        /// Seven arguments are forwarded in order, with the prices as decimals. barcode is passed
        /// as a string, so leading zeros are kept exactly as given.
        /// </summary>
        public virtual short SetPLU(short codePLU, string description20, decimal price1, decimal price2, decimal price3, short departmentCode, string barcode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPLU", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetPLU(codePLU, description20, price1, price2, price3, departmentCode, barcode);
        }
        
        /// <summary>
        /// Keyed only by PLU code, and returns the control's short.
        /// </summary>
        public virtual short GetPLU(short codePLU)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPLU", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetPLU(codePLU);
        }
        
        /// <summary>
        /// vatPercentage is a float. For example, 10.0f is forwarded as the same float value, with
        /// no conversion to decimal here.
        /// </summary>
        public virtual short SetVatTable(short vatCode, float vatPercentage)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetVatTable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetVatTable(vatCode, vatPercentage);
        }
        
        /// <summary>
        /// Read counterpart of SetVatTable, keyed by VAT code.
        /// </summary>
        public virtual short GetVatTable(short vatCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetVatTable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetVatTable(vatCode);
        }
        
        /// <summary>
        /// Index and value pairs go straight to the control. The wrapper defines no meaning for any
        /// flag index.
        /// </summary>
        public virtual short SetFlags(short flagIdx, short flagValue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetFlags", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetFlags(flagIdx, flagValue);
        }
        
        /// <summary>
        /// Read counterpart of SetFlags, keyed by index.
        /// </summary>
        public virtual short GetFlags(short flagIdx)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetFlags", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetFlags(flagIdx);
        }
        
        /// <summary>
        /// SetConfigurazion and SetConfiguration below take the same arguments but call different
        /// ocx members with matching spellings. This code does not show them to be interchangeable.
        /// </summary>
        public virtual short SetConfigurazion(short confIdx, short confValue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetConfigurazion", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetConfigurazion(confIdx, confValue);
        }
        
        /// <summary>
        /// Forwards to ocx.SetConfiguration, not to SetConfigurazion.
        /// </summary>
        public virtual short SetConfiguration(short confIdx, short confValue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetConfiguration(confIdx, confValue);
        }
        
        /// <summary>
        /// Read counterpart of SetConfigurazion, forwarded to the ocx member with the same
        /// spelling.
        /// </summary>
        public virtual short GetConfigurazion(short confIdx)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetConfigurazion", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetConfigurazion(confIdx);
        }
        
        /// <summary>
        /// Read counterpart of SetConfiguration, forwarded to the ocx member with the same
        /// spelling.
        /// </summary>
        public virtual short GetConfiguration(short confIdx)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetConfiguration(confIdx);
        }
        
        /// <summary>
        /// The row index and font number are forwarded as raw shorts. It uses the same
        /// headerRowIndex parameter as SetHeaderLine.
        /// </summary>
        public virtual short SetHeaderFont(short headerRowIndex, short rowFont)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetHeaderFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetHeaderFont(headerRowIndex, rowFont);
        }
        
        /// <summary>
        /// Returns the control's short for the given header row.
        /// </summary>
        public virtual short GetHeaderFont(short headerRowIndex)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHeaderFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetHeaderFont(headerRowIndex);
        }
        
        /// <summary>
        /// adjustmentAmount is a decimal and adjustmentKind a raw short. They are forwarded with
        /// the department code and alignment in declaration order.
        /// </summary>
        public virtual short PrintRecAdjustmentVoid(short operatorCode, string description32, decimal adjustmentAmount, short adjustmentKind, short departmentCode, global::MelreRa.enum_EPS_DISPLAY_ALIGNMENT textAlignment)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintRecAdjustmentVoid", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PrintRecAdjustmentVoid(operatorCode, description32, adjustmentAmount, adjustmentKind, departmentCode, textAlignment);
        }
        
        /// <summary>
        /// invoiceNumber is an int, the only int parameter among these methods. Unlike the
        /// short-typed numbers elsewhere, it can carry values above 32767.
        /// </summary>
        public virtual short BeginDirectInvoice(short operatorCode, int invoiceNumber)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BeginDirectInvoice", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BeginDirectInvoice(operatorCode, invoiceNumber);
        }
        
        /// <summary>
        /// The phone number is a string, so leading zeros and any prefix characters are kept as
        /// given. The wrapper does no formatting.
        /// </summary>
        public virtual short CheckAvailabilityScontrinoSicuro(short operatorCode, string phoneNumber)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CheckAvailabilityScontrinoSicuro", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CheckAvailabilityScontrinoSicuro(operatorCode, phoneNumber);
        }
        
        /// <summary>
        /// Forwards a single operator code and returns the control's short.
        /// </summary>
        public virtual short opReadStatoRT(short operatorCode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadStatoRT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadStatoRT(operatorCode);
        }
        
        /// <summary>
        /// Forwards customerID as given, together with the operator code.
        /// </summary>
        public virtual short checkAvailabilityReceiptImage(short operatorCode, string customerID)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("checkAvailabilityReceiptImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.checkAvailabilityReceiptImage(operatorCode, customerID);
        }
        
        /// <summary>
        /// Takes the same arguments as CheckAvailabilityScontrinoSicuro but calls a separate
        /// control member. The wrapper does not run the availability check first, so any such
        /// ordering is up to the caller.
        /// </summary>
        public virtual short SendScontrinoSicuro(short operatorCode, string phoneNumber)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendScontrinoSicuro", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SendScontrinoSicuro(operatorCode, phoneNumber);
        }
    }
}
