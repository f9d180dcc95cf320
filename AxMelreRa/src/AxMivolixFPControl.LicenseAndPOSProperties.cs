/*
 * Exposes values held by the hosted ActiveX control as .NET properties of this Windows Forms host:
 * five license strings that can be read and written, and a long run of read-only values whose
 * names begin with Last. Every accessor follows one pattern. It checks the ocx field. If ocx is
 * null, it throws AxHost.InvalidActiveXStateException naming the property and saying whether a get
 * or a set was tried. Otherwise it hands the call to the same-named member of ocx, with no
 * caching, conversion or validation. Nothing is stored here, so each read asks the control again,
 * and two reads return different values if the control's state changes between them.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Windows.Forms;
namespace AxMelreRa
{
    public partial class AxMivolixFPControl : AxHost
    {
        #region Properties

        /// <summary>
        /// DispId ties this property to the dispatch identifier of the matching member on the
        /// control's COM interface, so the number must match the control's own and must not be
        /// edited on its own. DesignerSerializationVisibility.Hidden keeps the Windows Forms
        /// designer from writing the value into generated form code. That matters because reading
        /// it needs a live control.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035688)]
        public virtual string ExtendedProgrammingLicense
        {
            // The getter never returns a default when the control is not attached. It throws
            // instead, so callers see a missing control as an exception rather than an empty
            // license string.
            get
            {
                if (ocx == null)
                {
                    // The name is a plain literal, not tied to the property by the compiler.
                    // Renaming the property means updating this string by hand, or the exception
                    // will report a name that no longer exists.
                    throw new AxHost.InvalidActiveXStateException("ExtendedProgrammingLicense", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The string comes straight from ocx. Whatever the control returns, including an
                // empty or null string, reaches the caller unchanged.
                return ocx.ExtendedProgrammingLicense;
            }
            // This is one of only five setters in this group. Every other property here is
            // read-only, and assigning to it fails at compile time.
            set
            {
                if (ocx == null)
                {
                    // PropertySet, unlike PropertyGet in the getter, lets the exception tell a
                    // failed write apart from a failed read of the same property.
                    throw new AxHost.InvalidActiveXStateException("ExtendedProgrammingLicense", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The value is passed through as given. Any checking of its format or content
                // happens inside the control, not in this wrapper.
                ocx.ExtendedProgrammingLicense = value;
            }
        }
        /// <summary>
        /// A getter with no setter: this value can be read through the wrapper but not assigned.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035687)]
        public virtual string LastRTMatrFisc
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTMatrFisc", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The guard above runs first on every read, so this line is reached only while ocx
                // is non-null.
                return ocx.LastRTMatrFisc;
            }
        }
        /// <summary>
        /// Typed short, so the value the control reports is limited to -32768 through 32767. Any
        /// meaning given to particular numbers lives in the control, not here.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035686)]
        public virtual short LastSalesType
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastSalesType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returned as-is. The wrapper does not map the short to any enum, so callers
                // compare raw numbers.
                return ocx.LastSalesType;
            }
        }
        /// <summary>
        /// Same read-only, pass-through shape as the neighbouring Last properties. Only the
        /// dispatch id and the returned member differ.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035685)]
        public virtual short LastDepartmentMode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDepartmentMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDepartmentMode;
            }
        }
        /// <summary>
        /// Because the property is virtual, a derived host can override this getter. An override
        /// that skips the null check would lose the InvalidActiveXStateException behaviour.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035684)]
        public virtual short LastActivationDeactivationMode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastActivationDeactivationMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastActivationDeactivationMode;
            }
        }
        /// <summary>
        /// Read-only short from the control. Like the others, it is refetched from ocx on each
        /// access rather than remembered from an earlier read.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035683)]
        public virtual short LastPrintDevice
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPrintDevice", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPrintDevice;
            }
        }
        /// <summary>
        /// The short type caps a reported copy count at 32767. A larger value cannot arrive through
        /// this property.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035682)]
        public virtual short LastNumberOfCopies
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastNumberOfCopies", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastNumberOfCopies;
            }
        }
        /// <summary>
        /// Unlike most neighbours, this is an int, so values above 32767 come through intact.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035681)]
        public virtual int LastPOS_TerminalID
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_TerminalID", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_TerminalID;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035680)]
        public virtual short LastCommunicationInterface
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastCommunicationInterface", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastCommunicationInterface;
            }
        }
        /// <summary>
        /// The address comes back as text, not as a parsed address type. A caller that needs a
        /// structured address must parse the string itself.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035679)]
        public virtual string LastPOS_IPaddress
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_IPaddress", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_IPaddress;
            }
        }
        /// <summary>
        /// An int, so the full TCP port range of 0 to 65535 fits. A short would stop at 32767.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035678)]
        public virtual int LastPOS_TCPPortNumber
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_TCPPortNumber", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_TCPPortNumber;
            }
        }
        /// <summary>
        /// Read-only short. Its unit and meaning are defined by the control; the wrapper adds
        /// neither.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035677)]
        public virtual short LastTimeout
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastTimeout", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastTimeout;
            }
        }
        /// <summary>
        /// Passes the control's short through unchanged. Reading it while ocx is null throws rather
        /// than yielding zero.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035676)]
        public virtual short LastWebAppMemType
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastWebAppMemType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastWebAppMemType;
            }
        }
        /// <summary>
        /// The index and the code in the next property are separate reads of ocx. Each goes through
        /// its own null check and call.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035675)]
        public virtual short LastATECOIndex
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastATECOIndex", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastATECOIndex;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035674)]
        public virtual string LastATECOCode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastATECOCode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastATECOCode;
            }
        }
        /// <summary>
        /// Read-only pass-through. The dispatch id falls by one from the property before it,
        /// following the pattern of this block.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035673)]
        public virtual short LastVentVatColumnPrintMode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastVentVatColumnPrintMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastVentVatColumnPrintMode;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035672)]
        public virtual short LastAccessControlIndex
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAccessControlIndex", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAccessControlIndex;
            }
        }
        /// <summary>
        /// A string counterpart to the short index above it. The two are fetched independently, so
        /// nothing here keeps them consistent with each other.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035671)]
        public virtual string LastAccessControlParameterValue
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAccessControlParameterValue", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAccessControlParameterValue;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035670)]
        public virtual short LastVentilazioneMode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastVentilazioneMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastVentilazioneMode;
            }
        }
        /// <summary>
        /// The second writable license property. It has the same guard-and-forward shape in both
        /// accessors as the first one at the top of the region.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035669)]
        public virtual string ExtendedTicketingLicense
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedTicketingLicense", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.ExtendedTicketingLicense;
            }
            // The write reaches the control immediately. No copy is kept here to replay later, for
            // example if the control is recreated.
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedTicketingLicense", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.ExtendedTicketingLicense = value;
            }
        }
        /// <summary>
        /// The third writable license string. The getter reads back whatever the control currently
        /// reports, which need not equal the last value set through this wrapper.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035668)]
        public virtual string ExtendedRTLicense
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedRTLicense", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.ExtendedRTLicense;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedRTLicense", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwarded unchanged, as in the other license setters.
                ocx.ExtendedRTLicense = value;
            }
        }
        /// <summary>
        /// A short, so any document number the control reports must lie within -32768 through 32767
        /// to be carried by this property.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035667)]
        public virtual short LastFiscalDocumentNumber
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastFiscalDocumentNumber", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastFiscalDocumentNumber;
            }
        }
        /// <summary>
        /// A text result from the control, returned without interpretation. Callers parse or
        /// compare it themselves.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035666)]
        public virtual string LastResult
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastResult", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastResult;
            }
        }
        /// <summary>
        /// Both this code and the reply identifier below are strings read straight from ocx, with
        /// nothing parsed or checked here.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035665)]
        public virtual string LastTaxAuthorityErrorCode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastTaxAuthorityErrorCode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastTaxAuthorityErrorCode;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035664)]
        public virtual string LastTaxAuthorityReplyID
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastTaxAuthorityReplyID", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastTaxAuthorityReplyID;
            }
        }
        /// <summary>
        /// Read-only short. The guard, the exception kind and the forwarding match every other
        /// getter in the region.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035663)]
        public virtual short LastPrintMode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPrintMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPrintMode;
            }
        }
        /// <summary>
        /// Returns the control's string. Line breaks or length limits, if any, are whatever the
        /// control supplies.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035662)]
        public virtual string LastDescLotteryMessageLine
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDescLotteryMessageLine", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDescLotteryMessageLine;
            }
        }
        /// <summary>
        /// The dispatch id here is not the next number after the preceding property's id; this
        /// starts a second run of ids. Each must still match the control exactly, so the block must
        /// not be renumbered to close the gap.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035941)]
        public virtual string ExtendedLicenseFWReg
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedLicenseFWReg", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.ExtendedLicenseFWReg;
            }
            // The fourth setter in this group. It has the same PropertySet guard and unchanged
            // forwarding as the other license setters.
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedLicenseFWReg", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.ExtendedLicenseFWReg = value;
            }
        }
        /// <summary>
        /// A separate member from ExtendedLicenseFWReg above, despite the similar name. They have
        /// distinct dispatch ids and forward to different members of ocx, so they must not be
        /// merged.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035940)]
        public virtual string ExtendedFWRegLicense
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedFWRegLicense", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.ExtendedFWRegLicense;
            }
            // Writing here does not touch ExtendedLicenseFWReg. The two are set independently
            // through their own members of ocx.
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedFWRegLicense", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.ExtendedFWRegLicense = value;
            }
        }
        /// <summary>
        /// The current, old and rejected counts are three separate calls to the control. Read in
        /// sequence, they can reflect slightly different moments if the control updates between
        /// calls.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035939)]
        public virtual short LastNumberOfCurrentEReceiptFiles
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastNumberOfCurrentEReceiptFiles", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastNumberOfCurrentEReceiptFiles;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035938)]
        public virtual short LastNumberOfOldEReceiptFiles
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastNumberOfOldEReceiptFiles", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastNumberOfOldEReceiptFiles;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035937)]
        public virtual short LastNumberOfRejectedEReceiptFiles
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastNumberOfRejectedEReceiptFiles", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastNumberOfRejectedEReceiptFiles;
            }
        }
        /// <summary>
        /// Typed decimal rather than an integer type, so byte counts larger than an int can hold
        /// are carried without overflow in this wrapper.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035936)]
        public virtual decimal LastDiskPartitionBytesUsed2
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDiskPartitionBytesUsed2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDiskPartitionBytesUsed2;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035935)]
        public virtual decimal LastDiskPartitionBytesFree2
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDiskPartitionBytesFree2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDiskPartitionBytesFree2;
            }
        }
        /// <summary>
        /// Another decimal count passed through without rounding or unit conversion.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035934)]
        public virtual decimal LastDiskPartitionINodesUsed2
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDiskPartitionINodesUsed2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDiskPartitionINodesUsed2;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035933)]
        public virtual decimal LastDiskPartitionINodesFree2
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDiskPartitionINodesFree2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDiskPartitionINodesFree2;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035932)]
        public virtual string LastPOS_MessageCode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_MessageCode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_MessageCode;
            }
        }
        /// <summary>
        /// A short result from the control. Success or failure codes are not translated here.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035931)]
        public virtual short LastPOS_TransactionResult
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_TransactionResult", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_TransactionResult;
            }
        }
        /// <summary>
        /// The terminal and host totals below are fetched separately as decimals. Any comparison
        /// between them is left to the caller.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035930)]
        public virtual decimal LastPOS_TerminalDailyTotal
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_TerminalDailyTotal", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_TerminalDailyTotal;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035929)]
        public virtual decimal LastPOS_HostDailyTotal
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_HostDailyTotal", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_HostDailyTotal;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035928)]
        public virtual string LastPOS_FailureDescription
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_FailureDescription", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_FailureDescription;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035927)]
        public virtual short LastPOS_ActionCode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_ActionCode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_ActionCode;
            }
        }
        /// <summary>
        /// The raw reply text from the control, returned untouched.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035926)]
        public virtual string LastPOS_ReplyString
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPOS_ReplyString", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPOS_ReplyString;
            }
        }
        /// <summary>
        /// Returns the control's value already typed as an enum from the MelreRa namespace. No cast
        /// or range check happens here, so an undefined member value would pass through as-is.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035925)]
        public virtual MelreRa.enum_EPS_EREC_CUSTOMER_ID_TYPE LastCustomerIDType
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastCustomerIDType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastCustomerIDType;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035924)]
        public virtual string LastCustomerID
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastCustomerID", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastCustomerID;
            }
        }
        /// <summary>
        /// Like the customer ID type, this is an enum from the MelreRa namespace and is handed back
        /// directly from ocx.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035923)]
        public virtual MelreRa.enum_EPS_DOC_EMISSION_TYPES LastDocumentEmissionTypes
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDocumentEmissionTypes", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDocumentEmissionTypes;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035922)]
        public virtual MelreRa.enum_EPS_DOC_EMISSION_VALIDITY LastDocumentEmissionValidity
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDocumentEmissionValidity", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDocumentEmissionValidity;
            }
        }
        /// <summary>
        /// The address and credential strings here and below are plain pass-throughs. The wrapper
        /// neither validates nor alters them.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035921)]
        public virtual string LastDeviceCertificateURL
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDeviceCertificateURL", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDeviceCertificateURL;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035920)]
        public virtual string LastURL
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastURL", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastURL;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035919)]
        public virtual string LastURLUsername
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastURLUsername", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastURLUsername;
            }
        }
        /// <summary>
        /// Returns the string exactly as ocx reports it, through the same guarded getter as every
        /// other Last property.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035918)]
        public virtual string LastURLPassword
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastURLPassword", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastURLPassword;
            }
        }
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035917)]
        public virtual string LastFirmwareRegistrationKey
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastFirmwareRegistrationKey", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastFirmwareRegistrationKey;
            }
        }
        /// <summary>
        /// Read-only short, refetched from the control on each access.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035916)]
        public virtual short LastSubIndex
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastSubIndex", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastSubIndex;
            }
        }
        /// <summary>
        /// The final property in the region. Like the rest, it throws InvalidActiveXStateException
        /// when ocx is null and otherwise returns the control's short unchanged.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden), DispId(1745035915)]
        public virtual short LastFirmwareRegistrationStatus
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastFirmwareRegistrationStatus", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastFirmwareRegistrationStatus;
            }
        }

        #endregion
    }
}
