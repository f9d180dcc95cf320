#pragma warning disable 1591

namespace AxMelreRa {
    public partial class AxMivolixFPControl : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// With Hidden serialization, the Windows Forms designer never writes this value into
        /// generated initialization code, so it is read from the live object only at run time.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035147)]
        public virtual short LastRTNumberOfArchivedRejectedFiles {
            get {
                // The guard runs before the object is touched, so no call is attempted when ocx is
                // null. The caller gets a descriptive exception instead of a
                // NullReferenceException.
                if (this.ocx == null) {
                    // The exception carries the property name and PropertyGet, so a handler can
                    // tell which member and which direction of access failed. Callers that may
                    // read before the object is attached should catch
                    // InvalidActiveXStateException.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastRTNumberOfArchivedRejectedFiles", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The short comes back unchanged and unchecked, so the value always lies in
                // -32768..32767. Widen it to int before doing arithmetic that could pass those
                // bounds.
                return this.ocx.LastRTNumberOfArchivedRejectedFiles;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035146)]
        public virtual bool LastForcedPaperWidth58 {
            get {
                // This guard is the same shape as every other one in the class. If it is removed,
                // a null ocx would surface as a NullReferenceException with no member name.
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastForcedPaperWidth58", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The bool is passed straight through, with no default applied here, so false may
                // mean either a reported false or whatever the object returns before any operation
                // has filled it.
                return this.ocx.LastForcedPaperWidth58;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035145)]
        public virtual string LastDocumentRefundVoidStatus {
            get {
                // The check must stay ahead of the return, because dereferencing ocx first would
                // throw a NullReferenceException rather than the AxHost state exception that
                // callers may be catching.
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastDocumentRefundVoidStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The string is returned exactly as received, with no null, empty or trimming
                // handling. Callers that parse it should test string.IsNullOrEmpty first.
                return this.ocx.LastDocumentRefundVoidStatus;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035144)]
        public virtual bool LastAutoZReportEnabled {
            get {
                // This flag and LastAutoZReportMode are fetched by separate calls. Reading both
                // gives a consistent pair only if nothing changes the object between the two
                // reads.
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastAutoZReportEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LastAutoZReportEnabled;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035143)]
        public virtual bool LastPrintX01FinancialReport {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastPrintX01FinancialReport", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The bool is returned without conversion. The getter has no side effect beyond
                // the call into the object, so reading it repeatedly is allowed.
                return this.ocx.LastPrintX01FinancialReport;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035142)]
        public virtual short LastLatestZReportNumber {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastLatestZReportNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The number is a short, so comparing it with a previously stored value should use
                // the same 16-bit type or a wider one. Narrowing from int elsewhere would silently
                // wrap values above 32767.
                return this.ocx.LastLatestZReportNumber;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035141)]
        public virtual short LastLatestZReportDay {
            // This part and the Month, Year, Hour and Min parts below are each fetched by their
            // own call. The wrapper never assembles them into one value.
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastLatestZReportDay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // DateTime accepts a day from 1 to the month's last day. A 0 read here would make
                // new DateTime(year, month, 0) throw ArgumentOutOfRangeException, so validate
                // before combining.
                return this.ocx.LastLatestZReportDay;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035140)]
        public virtual short LastLatestZReportMonth {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastLatestZReportMonth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The month must be 1..12 for DateTime. For example, a value of 13 passed to the
                // DateTime constructor throws ArgumentOutOfRangeException.
                return this.ocx.LastLatestZReportMonth;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035139)]
        public virtual short LastLatestZReportYear {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastLatestZReportYear", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // DateTime accepts years 1 through 9999. Any year outside that range must be
                // handled by the caller before the parts are combined.
                return this.ocx.LastLatestZReportYear;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035138)]
        public virtual short LastLatestZReportHour {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastLatestZReportHour", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The hour is valid for DateTime only in 0..23. Combining parts as new
                // DateTime(Year, Month, Day, Hour, Min, 0) fails if any one part is out of range.
                return this.ocx.LastLatestZReportHour;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035137)]
        public virtual short LastLatestZReportMin {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastLatestZReportMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The minute must be 0..59 for DateTime. Seconds are not exposed among these
                // parts, so a value built from them has zero seconds.
                return this.ocx.LastLatestZReportMin;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035136)]
        public virtual System.DateTime LastLatestZReportDate {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastLatestZReportDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // This value arrives already as a DateTime. It matches one built from the separate
                // parts only if every read saw the same state of the object.
                return this.ocx.LastLatestZReportDate;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035135)]
        public virtual string LastZReportSearchResultCode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastZReportSearchResultCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The string is not inspected here, so its format and any meaning of specific
                // values are whatever the object returns.
                return this.ocx.LastZReportSearchResultCode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035134)]
        public virtual System.DateTime LastZReportPrinterDate {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastZReportPrinterDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Two DateTime values read from this class can be subtracted to give a TimeSpan.
                // Each is a separate call, so read both after the same operation.
                return this.ocx.LastZReportPrinterDate;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035133)]
        public virtual string LastZReportTaxAuthorityOperationID {
            get {
                if (this.ocx == null) {
                    // As with every getter here, a null ocx throws before any interop call is
                    // made.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastZReportTaxAuthorityOperationID", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The identifier string is returned unmodified. A null from the object passes
                // through to the caller unchanged.
                return this.ocx.LastZReportTaxAuthorityOperationID;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035132)]
        public virtual System.DateTime LastZReportTaxAuthorityReplyDate {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastZReportTaxAuthorityReplyDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The value is returned without conversion or validation, so an unset date comes
                // back as whatever DateTime the interop layer produces for it.
                return this.ocx.LastZReportTaxAuthorityReplyDate;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035131)]
        public virtual short LastNumIndexInterventionFunction {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNumIndexInterventionFunction", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The index comes back as a short with no bounds check. Before using it to index a
                // .NET array, check it against the array length, because a negative value would
                // throw IndexOutOfRangeException.
                return this.ocx.LastNumIndexInterventionFunction;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035130)]
        public virtual short LastNumSequenceRecord {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNumSequenceRecord", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Like the other shorts in this block, this value is read fresh on every access.
                // Copy it into a local when it is used several times and must not change.
                return this.ocx.LastNumSequenceRecord;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035129)]
        public virtual bool LastInterventionOperationFlag {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastInterventionOperationFlag", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The flag is read on each access and never stored. Caching it in the caller is
                // the only way to keep one observed value across several checks.
                return this.ocx.LastInterventionOperationFlag;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035128)]
        public virtual string LastAuthorisedTechCF {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastAuthorisedTechCF", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The returned string is the object's value as is, with no trimming or case
                // normalization.
                return this.ocx.LastAuthorisedTechCF;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035127)]
        public virtual string LastLabTaxCode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastLabTaxCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The string passes through unchecked. An empty result and a null result both
                // reach the caller unchanged.
                return this.ocx.LastLabTaxCode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035126)]
        public virtual string LastRetailerTaxCode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastRetailerTaxCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // No validation or formatting is applied to this code string here. Any length or
                // character rules are left to the caller.
                return this.ocx.LastRetailerTaxCode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035125)]
        public virtual string LastTaxAuthorityServiceCode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastTaxAuthorityServiceCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The string comes back unchanged. This getter adds no request of its own beyond
                // the single property read.
                return this.ocx.LastTaxAuthorityServiceCode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035124)]
        public virtual string LastInterventionDescription {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastInterventionDescription", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The text is returned exactly as the object holds it, so it may contain any
                // characters, including line breaks, if the object supplies them.
                return this.ocx.LastInterventionDescription;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035123)]
        public virtual string LastCAAECertificateURL {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastCAAECertificateURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The string is returned without any check, so a caller must validate it before
                // passing it to a URI parser such as new Uri(value), which throws
                // UriFormatException on malformed input.
                return this.ocx.LastCAAECertificateURL;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035329)]
        public virtual string LastRxCommandInDirectIoMode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastRxCommandInDirectIoMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The string is returned raw. Any splitting into fields is left to callers, which
                // should not assume a fixed length.
                return this.ocx.LastRxCommandInDirectIoMode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035328)]
        public virtual string LastRxDataInDirectIoMode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastRxDataInDirectIoMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // This pairs with LastRxCommandInDirectIoMode, but the two are separate calls.
                // Read them together after the same exchange so that the command and the data
                // match.
                return this.ocx.LastRxDataInDirectIoMode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035327)]
        public virtual string LastNotUsed {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNotUsed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LastNotUsed;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035326)]
        public virtual string LastEFTPOSOutcome {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastEFTPOSOutcome", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The outcome string is passed through untouched, so comparisons against expected
                // values should state their own case and culture rules, for example with
                // StringComparison.Ordinal.
                return this.ocx.LastEFTPOSOutcome;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035325)]
        public virtual int LastDiskPartitionBytesUsed {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastDiskPartitionBytesUsed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The count is a 32-bit int, so summing it with LastDiskPartitionBytesFree can
                // overflow. For example, 1,500,000,000 plus 1,000,000,000 is 2,500,000,000, which
                // is past int.MaxValue (2,147,483,647) and wraps negative in unchecked code, so
                // add the values as long.
                return this.ocx.LastDiskPartitionBytesUsed;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035324)]
        public virtual int LastDiskPartitionBytesFree {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastDiskPartitionBytesFree", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // This value is read in a separate call from the used-bytes value, so a total
                // built from the two reflects two moments rather than one snapshot.
                return this.ocx.LastDiskPartitionBytesFree;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035323)]
        public virtual int LastDiskPartitionINodesUsed {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastDiskPartitionINodesUsed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The inode counts are ints like the byte counts. The same overflow rule applies
                // when adding used and free, so widen to long first.
                return this.ocx.LastDiskPartitionINodesUsed;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035322)]
        public virtual int LastDiskPartitionINodesFree {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastDiskPartitionINodesFree", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returned without a range check, so a negative value would reach the caller
                // unchanged.
                return this.ocx.LastDiskPartitionINodesFree;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035321)]
        public virtual decimal LastGranTotaleDocDiReso {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastGranTotaleDocDiReso", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Decimal keeps base-10 amounts exact. For example, 10.10 plus 0.20 gives exactly
                // 10.30, where double arithmetic could leave a trailing rounding error.
                return this.ocx.LastGranTotaleDocDiReso;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035320)]
        public virtual decimal LastGranTotaleDocDiAnnullo {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastGranTotaleDocDiAnnullo", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // This value is read by its own call, independent of LastGranTotaleDocDiReso.
                // Comparing or subtracting the two as decimal keeps the result exact.
                return this.ocx.LastGranTotaleDocDiAnnullo;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035319)]
        public virtual short LastWebServerSSLMode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastWebServerSSLMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The mode is a short with no mapping to named values here. Callers that switch on
                // it should add a default branch for numbers they do not recognize.
                return this.ocx.LastWebServerSSLMode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035318)]
        public virtual short LastWebSocketMode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastWebSocketMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Same pattern as LastWebServerSSLMode: a raw short with no range check or enum
                // conversion.
                return this.ocx.LastWebSocketMode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035317)]
        public virtual short LastFirmwareURLFileType {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastFirmwareURLFileType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The file type is an unconverted short. This getter gives no meaning to any
                // particular number.
                return this.ocx.LastFirmwareURLFileType;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035316)]
        public virtual string LastFirmwareURL {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastFirmwareURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The URL string is passed through unchanged and unvalidated. Parse it with
                // Uri.TryCreate rather than new Uri if a malformed value must not throw.
                return this.ocx.LastFirmwareURL;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035315)]
        public virtual string LastDepartmentOffsetMode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastDepartmentOffsetMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Although named a mode, this value is typed as a string rather than a number, so
                // callers must not cast it to an integer without parsing.
                return this.ocx.LastDepartmentOffsetMode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035314)]
        public virtual short LastPersonalisedOffsetMultiple {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastPersonalisedOffsetMultiple", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The multiple is a raw short. Multiplying by it in short-sized arithmetic can
                // pass 32767, so widen to int before the calculation.
                return this.ocx.LastPersonalisedOffsetMultiple;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035313)]
        public virtual short LastAutoZReportMode {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastAutoZReportMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The numeric mode is read separately from the LastAutoZReportEnabled flag, and
                // this getter links the two in no way.
                return this.ocx.LastAutoZReportMode;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035700)]
        public virtual string LastTillId {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastTillId", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The identifier is a string, so leading zeros or non-digit characters survive.
                // Compare it as text, not as a parsed number.
                return this.ocx.LastTillId;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035699)]
        public virtual string LastRequestType {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastRequestType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The string is returned unchanged. This getter does not send a request of the
                // named type; it only reads the property.
                return this.ocx.LastRequestType;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035698)]
        public virtual short LastNumberOfCurrentLotteryFiles {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNumberOfCurrentLotteryFiles", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The file counts below are shorts fetched one call at a time. A caller computing
                // differences between them should read all of them after the same operation.
                return this.ocx.LastNumberOfCurrentLotteryFiles;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035697)]
        public virtual short LastNumberOfOldLotteryFiles {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNumberOfOldLotteryFiles", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // This count is not checked against LastNumberOfCurrentLotteryFiles. Any relation
                // between the two is whatever the object reports.
                return this.ocx.LastNumberOfOldLotteryFiles;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035696)]
        public virtual short LastNumberOfRejectedLotteryFiles {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNumberOfRejectedLotteryFiles", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // With integer shorts, a ratio such as rejected over current files uses integer
                // division: 1 of 4 gives 0. Cast to double first to get 0.25.
                return this.ocx.LastNumberOfRejectedLotteryFiles;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035695)]
        public virtual short LastNumberOfQueuedLotteryDocuments {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNumberOfQueuedLotteryDocuments", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The queued count is a raw short, and a value read now can differ from one read a
                // moment later, because nothing here caches it.
                return this.ocx.LastNumberOfQueuedLotteryDocuments;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035694)]
        public virtual short LastNumberOfCurrentLotteryDocuments {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNumberOfCurrentLotteryDocuments", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // When this count is 0, dividing another count by it throws DivideByZeroException
                // in integer arithmetic. Test for zero before computing shares.
                return this.ocx.LastNumberOfCurrentLotteryDocuments;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035693)]
        public virtual short LastNumberOfAcceptedLotteryDocuments {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNumberOfAcceptedLotteryDocuments", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // For example, 3 accepted of 4 current documents gives 3 / 4 == 0 in integer math.
                // Use (double)3 / 4 to get 0.75.
                return this.ocx.LastNumberOfAcceptedLotteryDocuments;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035692)]
        public virtual short LastNumberOfRejectedLotteryDocuments {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastNumberOfRejectedLotteryDocuments", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The accepted and rejected counts come from two calls, so their sum need not
                // equal LastNumberOfCurrentLotteryDocuments if the object changes between reads.
                return this.ocx.LastNumberOfRejectedLotteryDocuments;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035691)]
        public virtual string ExtendedGraphicLicense {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExtendedGraphicLicense", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ExtendedGraphicLicense;
            }
            // The setter uses the same null guard as the getters but reports PropertySet, so an
            // exception shows that a write, not a read, was refused.
            set {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExtendedGraphicLicense", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The value is handed to the object as is, with no null, empty or format check.
                // Any rejection comes from the object itself.
                this.ocx.ExtendedGraphicLicense = value;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035690)]
        public virtual short LastRTOutOfServiceCondition {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastRTOutOfServiceCondition", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The condition is an unmapped short. Callers should treat any number they do not
                // explicitly handle as an unknown state instead of assuming a default.
                return this.ocx.LastRTOutOfServiceCondition;
            }
        }
        
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745035689)]
        public virtual short LastRTRecoverCertificateCondition {
            get {
                if (this.ocx == null) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LastRTRecoverCertificateCondition", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The last property in the class follows the same guard-then-forward pattern. Its
                // dispatch id ends the third descending run.
                return this.ocx.LastRTRecoverCertificateCondition;
            }
        }
    }
}
#pragma warning restore 1591
