/*
 * Forwards read-only status properties, one error event and a set of operations to the wrapped ocx
 * object, returning whatever ocx returns. Every property and method first checks that ocx is set
 * and otherwise throws AxHost.InvalidActiveXStateException naming itself, so none of them can be
 * used before ocx is assigned. Most operations come in pairs. A short overload fills the trailing
 * arguments with fixed defaults and calls the interface method through reflection. A full overload
 * passes every argument to ocx directly. The class keeps no state of its own here beyond the
 * FPError handler list.
 */
namespace AxMelreRa
{
    using System;
    using System.ComponentModel;
    using System.Windows.Forms;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Security.Permissions;


public partial class AxMivolixFPControl : AxHost {

    /// <summary>
    /// Read-only pass-through. Each get asks ocx again and nothing is cached, so two reads can
    /// differ if ocx changes the value between them. The Hidden setting keeps the Windows Forms
    /// designer from writing this property into generated initialization code.
    /// </summary>
    [System.Runtime.InteropServices.DispIdAttribute(1745035914)]
    [System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string LastCurrentFirmwareVersion {
        get {
            // Checking here, instead of letting the null dereference happen, gives the caller an
            // exception that names this property and marks it as a property get rather than a
            // method call.
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("LastCurrentFirmwareVersion", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return this.ocx.LastCurrentFirmwareVersion;
        }
    }
    
    /// <summary>
    /// Same pattern as the version property above, but the value arrives as an Int16 and is
    /// returned unchanged, with no range check in the wrapper.
    /// </summary>
    [System.Runtime.InteropServices.DispIdAttribute(1745035913)]
    [System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual System.Int16 LastCurrentFirmwareBuildNumber {
        get {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("LastCurrentFirmwareBuildNumber", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return this.ocx.LastCurrentFirmwareBuildNumber;
        }
    }

    /// <summary>
    /// Returns the string from ocx as is. The wrapper never substitutes a default, so a null or
    /// empty value comes through unchanged.
    /// </summary>
    [System.Runtime.InteropServices.DispIdAttribute(1745035912)]
    [System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string LastSDFirmwareFilename {
        get {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("LastSDFirmwareFilename", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return this.ocx.LastSDFirmwareFilename;
        }
    }
    
    /// <summary>
    /// Typed as decimal rather than an integer type. No unit or rounding conversion happens here,
    /// so callers receive exactly what ocx reports.
    /// </summary>
    [System.Runtime.InteropServices.DispIdAttribute(1745035911)]
    [System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual decimal LastSDFirmwareSize {
        get {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("LastSDFirmwareSize", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return this.ocx.LastSDFirmwareSize;
        }
    }
    
    /// <summary>
    /// An Int32, unlike the Int16 that every method below returns. The wrapper does not relate this
    /// value to those return values in any way.
    /// </summary>
    [System.Runtime.InteropServices.DispIdAttribute(1745035910)]
    [System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual System.Int32 LastResultCode {
        get {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("LastResultCode", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return this.ocx.LastResultCode;
        }
    }
    
    /// <summary>
    /// Passed straight through from ocx. The wrapper neither masks, trims nor copies the string
    /// into any field, so the value exists here only for the duration of the get.
    /// </summary>
    [System.Runtime.InteropServices.DispIdAttribute(1745035909)]
    [System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string LastUUIDOrPassphrase {
        get {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("LastUUIDOrPassphrase", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return this.ocx.LastUUIDOrPassphrase;
        }
    }

    /// <summary>
    /// Custom accessors store subscribers in the fpErrorHandlers delegate field instead of letting
    /// the compiler generate a backing field for the event.
    /// </summary>
    public event __MivolixFPControl_FPErrorEventHandler FPError {
        // Synchronized on an instance accessor locks on this object, so concurrent subscribe and
        // unsubscribe calls cannot lose a handler during the read-combine-write that += performs.
        [MethodImplAttribute(MethodImplOptions.Synchronized)]
        add {
            // Delegate.Combine leaves the list unchanged when value is null. Adding the same
            // handler twice makes it run twice.
            this.fpErrorHandlers += value;
        }
        [MethodImplAttribute(MethodImplOptions.Synchronized)]
        remove {
            // Delegate.Remove drops the last matching occurrence and is a no-op for a handler that
            // was never added. Removing the only handler sets the field back to null.
            this.fpErrorHandlers -= value;
        }
    }
    
    /// <summary>
    /// Convenience overload. It does not call the seven-argument overload below. It builds the full
    /// argument list itself, so authorizeSales(5, 12.50m) sends (5, 12.50, "", PAY_CC, 1,
    /// EPS_ALIGN_SX, "") to ocx.
    /// </summary>
    public virtual System.Int16 authorizeSales(System.Int16 operatorCode, decimal amount) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("authorizeSales", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        // Arguments are matched by position only, so this array must list exactly the interface
        // method's parameters in order, seven here. A wrong count raises
        // TargetParameterCountException, and a wrong type raises ArgumentException.
        object[] paramsArray = new object[] {
                operatorCode,
                amount,
                "",
                MelreRa.enumPAYMENT_TYPE.PAY_CC,
                ((System.Int16)(1)),
                MelreRa.enumEPS_ALIGNLIGHT.EPS_ALIGN_SX,
                ""};
        // GetMethod by name alone works only while the interface declares a single method called
        // authorizeSales; a second overload there would make it throw AmbiguousMatchException. The
        // lookup is repeated on every call, not cached.
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("authorizeSales");
        // Exceptions raised inside ocx arrive wrapped in TargetInvocationException here, whereas
        // the full overload lets them propagate directly. The unboxing cast requires the result to
        // be a boxed Int16, and any other type throws InvalidCastException.
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Early-bound call with every argument supplied by the caller. Because the short overload
    /// bypasses this method, overriding it in a subclass changes only calls that use all seven
    /// arguments.
    /// </summary>
    public virtual System.Int16 authorizeSales(System.Int16 operatorCode, decimal amount, string description32, MelreRa.enumPAYMENT_TYPE typePayment, System.Int16 indexPayment, MelreRa.enumEPS_ALIGNLIGHT textAlignment, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("authorizeSales", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.authorizeSales(operatorCode, amount, description32, typePayment, indexPayment, textAlignment, spare);
    }
    
    /// <summary>
    /// Short form that adds "" as the eighth, spare argument. The date travels as three separate
    /// Int16 parts, and none of them, nor zReportNumber, is validated before reaching ocx.
    /// </summary>
    public virtual System.Int16 readEmissionModeAndEReceiptTransmissionStatus(System.Int16 operatorCode, string tillId, System.Int16 zReportNumber, System.Int16 dateDD, System.Int16 dateMM, System.Int16 dateYY, string requestType) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readEmissionModeAndEReceiptTransmissionStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        // Eight positions in interface order. The caller's seven values are followed by the empty
        // spare string.
        object[] paramsArray = new object[] {
                operatorCode,
                tillId,
                zReportNumber,
                dateDD,
                dateMM,
                dateYY,
                requestType,
                ""};
        // Same reflective dispatch as authorizeSales, with the same single-method-by-name
        // requirement and the same wrapping of exceptions thrown by ocx.
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readEmissionModeAndEReceiptTransmissionStatus");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form. The spare string goes to ocx exactly as given, including null, with no
    /// substitution of "".
    /// </summary>
    public virtual System.Int16 readEmissionModeAndEReceiptTransmissionStatus(System.Int16 operatorCode, string tillId, System.Int16 zReportNumber, System.Int16 dateDD, System.Int16 dateMM, System.Int16 dateYY, string requestType, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readEmissionModeAndEReceiptTransmissionStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.readEmissionModeAndEReceiptTransmissionStatus(operatorCode, tillId, zReportNumber, dateDD, dateMM, dateYY, requestType, spare);
    }
    
    /// <summary>
    /// Short form that supplies "" for the trailing spare. customerID is not checked for null or
    /// length here.
    /// </summary>
    public virtual System.Int16 SetEReceiptCustomerDetails(System.Int16 operatorCode, MelreRa.enum_EPS_EREC_CUSTOMER_ID_TYPE customerIDType, string customerID) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("SetEReceiptCustomerDetails", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        // Four arguments: operatorCode, customerIDType, customerID and "", in that order.
        object[] paramsArray = new object[] {
                operatorCode,
                customerIDType,
                customerID,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("SetEReceiptCustomerDetails");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Direct call. Any exception from ocx reaches the caller unwrapped, unlike the reflective
    /// short form above.
    /// </summary>
    public virtual System.Int16 SetEReceiptCustomerDetails(System.Int16 operatorCode, MelreRa.enum_EPS_EREC_CUSTOMER_ID_TYPE customerIDType, string customerID, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("SetEReceiptCustomerDetails", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.SetEReceiptCustomerDetails(operatorCode, customerIDType, customerID, spare);
    }
    
    /// <summary>
    /// Short form. Both enum values are boxed into the array and passed with "" appended as the
    /// fourth argument.
    /// </summary>
    public virtual System.Int16 SetDocumentEmissionMode(System.Int16 operatorCode, MelreRa.enum_EPS_DOC_EMISSION_TYPES documentEmissionTypes, MelreRa.enum_EPS_DOC_EMISSION_VALIDITY documentEmissionValidity) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("SetDocumentEmissionMode", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        // The order of the two enum values matters because the interface is matched by position,
        // not by type.
        object[] paramsArray = new object[] {
                operatorCode,
                documentEmissionTypes,
                documentEmissionValidity,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("SetDocumentEmissionMode");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form forwarding all four arguments unchanged.
    /// </summary>
    public virtual System.Int16 SetDocumentEmissionMode(System.Int16 operatorCode, MelreRa.enum_EPS_DOC_EMISSION_TYPES documentEmissionTypes, MelreRa.enum_EPS_DOC_EMISSION_VALIDITY documentEmissionValidity, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("SetDocumentEmissionMode", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.SetDocumentEmissionMode(operatorCode, documentEmissionTypes, documentEmissionValidity, spare);
    }
    
    /// <summary>
    /// Short form. It fills spare1, spare2 and spare3 with "0", "0" and "0000000" and the last
    /// spare with "", so EFTPOSDailyClosure(1, 42, 7) sends (1, 42, 7, "0", "0", "0000000", "").
    /// </summary>
    public virtual System.Int16 EFTPOSDailyClosure(System.Int16 operatorCode, System.Int32 pOS_TerminalID, System.Int32 registerID) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("EFTPOSDailyClosure", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        // Seven positions. The three numeric-looking defaults are strings, matching the string
        // parameters of the full overload below.
        object[] paramsArray = new object[] {
                operatorCode,
                pOS_TerminalID,
                registerID,
                "0",
                "0",
                "0000000",
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("EFTPOSDailyClosure");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form. The caller must supply all four strings, because this overload adds none of the
    /// defaults the short form uses.
    /// </summary>
    public virtual System.Int16 EFTPOSDailyClosure(System.Int16 operatorCode, System.Int32 pOS_TerminalID, System.Int32 registerID, string spare1, string spare2, string spare3, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("EFTPOSDailyClosure", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.EFTPOSDailyClosure(operatorCode, pOS_TerminalID, registerID, spare1, spare2, spare3, spare);
    }
    
    /// <summary>
    /// Uses the same three string defaults plus "" as EFTPOSDailyClosure's short form, so both send
    /// identical trailing arguments.
    /// </summary>
    public virtual System.Int16 EFTPOSGetCurrentTotal(System.Int16 operatorCode, System.Int32 pOS_TerminalID, System.Int32 registerID) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("EFTPOSGetCurrentTotal", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        // Any change to these defaults must be made in both EFTPOS short overloads to keep them
        // aligned.
        object[] paramsArray = new object[] {
                operatorCode,
                pOS_TerminalID,
                registerID,
                "0",
                "0",
                "0000000",
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("EFTPOSGetCurrentTotal");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Direct call with all seven arguments supplied by the caller.
    /// </summary>
    public virtual System.Int16 EFTPOSGetCurrentTotal(System.Int16 operatorCode, System.Int32 pOS_TerminalID, System.Int32 registerID, string spare1, string spare2, string spare3, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("EFTPOSGetCurrentTotal", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.EFTPOSGetCurrentTotal(operatorCode, pOS_TerminalID, registerID, spare1, spare2, spare3, spare);
    }
    
    /// <summary>
    /// Short form taking only operatorCode. The two-element array adds "" as the spare argument.
    /// </summary>
    public virtual System.Int16 GetEReceiptCustomerDetails(System.Int16 operatorCode) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("GetEReceiptCustomerDetails", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                operatorCode,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("GetEReceiptCustomerDetails");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form, where the spare string passes through unchanged.
    /// </summary>
    public virtual System.Int16 GetEReceiptCustomerDetails(System.Int16 operatorCode, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("GetEReceiptCustomerDetails", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.GetEReceiptCustomerDetails(operatorCode, spare);
    }
    
    /// <summary>
    /// Same two-element pattern as GetEReceiptCustomerDetails: operatorCode followed by "".
    /// </summary>
    public virtual System.Int16 GetDocumentEmissionMode(System.Int16 operatorCode) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("GetDocumentEmissionMode", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                operatorCode,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("GetDocumentEmissionMode");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Direct call. The return value is whatever Int16 ocx produces.
    /// </summary>
    public virtual System.Int16 GetDocumentEmissionMode(System.Int16 operatorCode, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("GetDocumentEmissionMode", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.GetDocumentEmissionMode(operatorCode, spare);
    }
    
    /// <summary>
    /// The only overload for this call. It goes straight to ocx without reflection or added
    /// defaults, and departmentCode is forwarded unchecked.
    /// </summary>
    public virtual System.Int16 opReadTotItemAmountRepartoPLU(System.Int16 departmentCode) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("opReadTotItemAmountRepartoPLU", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.opReadTotItemAmountRepartoPLU(departmentCode);
    }
    
    /// <summary>
    /// Short form whose spare is an Int16 rather than a string, so the default appended is (Int16)0
    /// instead of "".
    /// </summary>
    public virtual System.Int16 opReadTotaleFinanziarioOmaggiByDocType(MelreRa.enumEPS_PERIODO period, MelreRa.enum_EPS_FREE_OF_CHARGE_COUNTER_DOC_TYPE freeOfChargeCounterType) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioOmaggiByDocType", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        // The explicit Int16 cast matters: a plain 0 literal would box as Int32 and fail to match
        // an Int16 parameter at Invoke.
        object[] paramsArray = new object[] {
                period,
                freeOfChargeCounterType,
                ((System.Int16)(0))};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opReadTotaleFinanziarioOmaggiByDocType");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form with the numeric spare passed through.
    /// </summary>
    public virtual System.Int16 opReadTotaleFinanziarioOmaggiByDocType(MelreRa.enumEPS_PERIODO period, MelreRa.enum_EPS_FREE_OF_CHARGE_COUNTER_DOC_TYPE freeOfChargeCounterType, System.Int16 spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioOmaggiByDocType", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.opReadTotaleFinanziarioOmaggiByDocType(period, freeOfChargeCounterType, spare);
    }
    
    /// <summary>
    /// Short form with ten caller values and "" as the eleventh. The credentials and authorization
    /// code are forwarded as plain strings without any check or transformation in the wrapper.
    /// </summary>
    public virtual System.Int16 activateManageFWUpdateAndRegistration(string codiceFiscaleTecnico, string partitaIVALaboratorio, string userID, string password, MelreRa.enum_EPS_FIRMWARE_REPOSITORY_LOCATION firmwareOriginType, string requestedFrameFormat, MelreRa.enum_EPS_FIRMWARE_UP_REGISTRATION_FUNCTION requestedFunction, string firmwareAuthCode, string requestedFirmwareVersion, System.Int16 requestedFirmwareBuildNum) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("activateManageFWUpdateAndRegistration", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        // Eleven positions, and their order must mirror the interface exactly. Swapping userID and
        // password here would send each value to the other parameter without any error.
        object[] paramsArray = new object[] {
                codiceFiscaleTecnico,
                partitaIVALaboratorio,
                userID,
                password,
                firmwareOriginType,
                requestedFrameFormat,
                requestedFunction,
                firmwareAuthCode,
                requestedFirmwareVersion,
                requestedFirmwareBuildNum,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("activateManageFWUpdateAndRegistration");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form forwarding all eleven arguments directly to ocx.
    /// </summary>
    public virtual System.Int16 activateManageFWUpdateAndRegistration(string codiceFiscaleTecnico, string partitaIVALaboratorio, string userID, string password, MelreRa.enum_EPS_FIRMWARE_REPOSITORY_LOCATION firmwareOriginType, string requestedFrameFormat, MelreRa.enum_EPS_FIRMWARE_UP_REGISTRATION_FUNCTION requestedFunction, string firmwareAuthCode, string requestedFirmwareVersion, System.Int16 requestedFirmwareBuildNum, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("activateManageFWUpdateAndRegistration", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.activateManageFWUpdateAndRegistration(codiceFiscaleTecnico, partitaIVALaboratorio, userID, password, firmwareOriginType, requestedFrameFormat, requestedFunction, firmwareAuthCode, requestedFirmwareVersion, requestedFirmwareBuildNum, spare);
    }
    
    /// <summary>
    /// Short form. The URL string is forwarded without format checking, followed by "".
    /// </summary>
    public virtual System.Int16 progDeviceCertificateURL(string deviceCertificateURL) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progDeviceCertificateURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                deviceCertificateURL,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("progDeviceCertificateURL");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form with the caller's spare.
    /// </summary>
    public virtual System.Int16 progDeviceCertificateURL(string deviceCertificateURL, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progDeviceCertificateURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.progDeviceCertificateURL(deviceCertificateURL, spare);
    }
    
    /// <summary>
    /// Here the password parameter is an Int32, whereas progURLAuth takes it as a string. The short
    /// form pairs it with "" as the spare.
    /// </summary>
    public virtual System.Int16 downloadDeviceCertificate(System.Int32 password) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("downloadDeviceCertificate", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                password,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("downloadDeviceCertificate");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Direct call with both arguments unchanged.
    /// </summary>
    public virtual System.Int16 downloadDeviceCertificate(System.Int32 password, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("downloadDeviceCertificate", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.downloadDeviceCertificate(password, spare);
    }
    
    /// <summary>
    /// Short form. The enum index selects the slot, the URL goes second and "" is appended third.
    /// </summary>
    public virtual System.Int16 progURL(MelreRa.enum_EPS_URL_TYPE index, string uRL) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                index,
                uRL,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("progURL");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form of progURL.
    /// </summary>
    public virtual System.Int16 progURL(MelreRa.enum_EPS_URL_TYPE index, string uRL, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.progURL(index, uRL, spare);
    }
    
    /// <summary>
    /// Short form. index, username, password and "" form the four-element array, with no check on
    /// any of them.
    /// </summary>
    public virtual System.Int16 progURLAuth(MelreRa.enum_EPS_URL_AUTH_TYPE index, string username, string password) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progURLAuth", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                index,
                username,
                password,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("progURLAuth");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form of progURLAuth, with both strings forwarded as given.
    /// </summary>
    public virtual System.Int16 progURLAuth(MelreRa.enum_EPS_URL_AUTH_TYPE index, string username, string password, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progURLAuth", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.progURLAuth(index, username, password, spare);
    }
    
    /// <summary>
    /// Short form. The direction enum and filename go to ocx with "" appended, and the filename is
    /// not checked for null or path format here.
    /// </summary>
    public virtual System.Int16 moveFile(MelreRa.enum_EPS_MOVE_FILE_DIRECTION direction, string filename) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("moveFile", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                direction,
                filename,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("moveFile");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form of moveFile.
    /// </summary>
    public virtual System.Int16 moveFile(MelreRa.enum_EPS_MOVE_FILE_DIRECTION direction, string filename, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("moveFile", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.moveFile(direction, filename, spare);
    }
    
    /// <summary>
    /// The spare is the only argument, so the short form sends a one-element array holding "".
    /// </summary>
    public virtual System.Int16 readDeviceCertificateURL() {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readDeviceCertificateURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readDeviceCertificateURL");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form, where the caller's spare string is the sole argument.
    /// </summary>
    public virtual System.Int16 readDeviceCertificateURL(string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readDeviceCertificateURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.readDeviceCertificateURL(spare);
    }
    
    /// <summary>
    /// Short form sending the index and "".
    /// </summary>
    public virtual System.Int16 readURL(MelreRa.enum_EPS_URL_TYPE index) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                index,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readURL");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form of readURL.
    /// </summary>
    public virtual System.Int16 readURL(MelreRa.enum_EPS_URL_TYPE index, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.readURL(index, spare);
    }
    
    /// <summary>
    /// Short form sending the auth index and "".
    /// </summary>
    public virtual System.Int16 readURLAuth(MelreRa.enum_EPS_URL_AUTH_TYPE index) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readURLAuth", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                index,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readURLAuth");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form of readURLAuth.
    /// </summary>
    public virtual System.Int16 readURLAuth(MelreRa.enum_EPS_URL_AUTH_TYPE index, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readURLAuth", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.readURLAuth(index, spare);
    }
    
    /// <summary>
    /// Short form. The Int16 index is forwarded without a range check, followed by "".
    /// </summary>
    public virtual System.Int16 readFirmwareRegistrationKey(System.Int16 index) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readFirmwareRegistrationKey", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                index,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readFirmwareRegistrationKey");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form of readFirmwareRegistrationKey.
    /// </summary>
    public virtual System.Int16 readFirmwareRegistrationKey(System.Int16 index, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readFirmwareRegistrationKey", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.readFirmwareRegistrationKey(index, spare);
    }
    
    /// <summary>
    /// Short form with index, subIndex and "", in that order.
    /// </summary>
    public virtual System.Int16 readFirmwareRegistrationStatus(System.Int16 index, System.Int16 subIndex) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readFirmwareRegistrationStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] paramsArray = new object[] {
                index,
                subIndex,
                ""};
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readFirmwareRegistrationStatus");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
    
    /// <summary>
    /// Full form of readFirmwareRegistrationStatus.
    /// </summary>
    public virtual System.Int16 readFirmwareRegistrationStatus(System.Int16 index, System.Int16 subIndex, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readFirmwareRegistrationStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        return this.ocx.readFirmwareRegistrationStatus(index, subIndex, spare);
    }

    /// <summary>
    /// The only overload for this call, and it always appends "" as the spare, so callers cannot
    /// supply their own spare value. Date parts and documentType are forwarded unchecked.
    /// </summary>
    public virtual System.Int16 readEReceiptDocStatus(string tillId, System.Int16 zReportNumber, System.Int16 fiscalDocumentNumber, System.Int16 dateDD, System.Int16 dateMM, System.Int16 dateYY, System.Int16 documentType) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readEReceiptDocStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        // Eight positions: the caller's seven values in declaration order, then the empty spare.
        object[] paramsArray = new object[] {
                tillId,
                zReportNumber,
                fiscalDocumentNumber,
                dateDD,
                dateMM,
                dateYY,
                documentType,
                ""};
        // Same reflective dispatch as the other short forms, so a failure inside ocx surfaces as
        // TargetInvocationException rather than as the original exception.
        System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readEReceiptDocStatus");
        return (System.Int16)methodInfo.Invoke(this.ocx, paramsArray);
    }
}
}
