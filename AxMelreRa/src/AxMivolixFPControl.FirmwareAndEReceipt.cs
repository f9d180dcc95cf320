namespace AxMelreRa
{
    using System;
    using System.ComponentModel;
    using System.Windows.Forms;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Security.Permissions;


public partial class AxMivolixFPControl : AxHost {

    [System.Runtime.InteropServices.DispIdAttribute(1745035914)]
    [System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string LastCurrentFirmwareVersion {
        get {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("LastCurrentFirmwareVersion", AxHost.ActiveXInvokeKind.PropertyGet);
            }
            return this.ocx.LastCurrentFirmwareVersion;
        }
    }
    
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

    public event __MivolixFPControl_FPErrorEventHandler FPError {
        [MethodImplAttribute(MethodImplOptions.Synchronized)]
        add {
            this.a += value;
        }
        [MethodImplAttribute(MethodImplOptions.Synchronized)]
        remove {
            this.a -= value;
        }
    }
    
    public virtual System.Int16 authorizeSales(System.Int16 operatorCode, decimal amount) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("authorizeSales", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp0 = new object[] {
                operatorCode,
                amount,
                "",
                ((MelreRa.enumPAYMENT_TYPE)(2)),
                ((System.Int16)(1)),
                ((MelreRa.enumEPS_ALIGNLIGHT)(1)),
                ""};
        object[] temp1 = temp0;
        Type temp2 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp3 = temp2.GetMethod("authorizeSales");
        System.Int16 temp4 = ((System.Int16)(temp3.Invoke(this.ocx, temp1)));
        return temp4;
    }
    
    public virtual System.Int16 authorizeSales(System.Int16 operatorCode, decimal amount, string description32, MelreRa.enumPAYMENT_TYPE typePayment, System.Int16 indexPayment, MelreRa.enumEPS_ALIGNLIGHT textAlignment, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("authorizeSales", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp5 = ((System.Int16)(this.ocx.authorizeSales(operatorCode, amount, description32, typePayment, indexPayment, textAlignment, spare)));
        return temp5;
    }
    
    public virtual System.Int16 readEmissionModeAndEReceiptTransmissionStatus(System.Int16 operatorCode, string tillId, System.Int16 zReportNumber, System.Int16 dateDD, System.Int16 dateMM, System.Int16 dateYY, string requestType) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readEmissionModeAndEReceiptTransmissionStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp6 = new object[] {
                operatorCode,
                tillId,
                zReportNumber,
                dateDD,
                dateMM,
                dateYY,
                requestType,
                ""};
        object[] temp7 = temp6;
        Type temp8 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp9 = temp8.GetMethod("readEmissionModeAndEReceiptTransmissionStatus");
        System.Int16 temp10 = ((System.Int16)(temp9.Invoke(this.ocx, temp7)));
        return temp10;
    }
    
    public virtual System.Int16 readEmissionModeAndEReceiptTransmissionStatus(System.Int16 operatorCode, string tillId, System.Int16 zReportNumber, System.Int16 dateDD, System.Int16 dateMM, System.Int16 dateYY, string requestType, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readEmissionModeAndEReceiptTransmissionStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp11 = ((System.Int16)(this.ocx.readEmissionModeAndEReceiptTransmissionStatus(operatorCode, tillId, zReportNumber, dateDD, dateMM, dateYY, requestType, spare)));
        return temp11;
    }
    
    public virtual System.Int16 SetEReceiptCustomerDetails(System.Int16 operatorCode, MelreRa.enum_EPS_EREC_CUSTOMER_ID_TYPE customerIDType, string customerID) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("SetEReceiptCustomerDetails", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp12 = new object[] {
                operatorCode,
                customerIDType,
                customerID,
                ""};
        object[] temp13 = temp12;
        Type temp14 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp15 = temp14.GetMethod("SetEReceiptCustomerDetails");
        System.Int16 temp16 = ((System.Int16)(temp15.Invoke(this.ocx, temp13)));
        return temp16;
    }
    
    public virtual System.Int16 SetEReceiptCustomerDetails(System.Int16 operatorCode, MelreRa.enum_EPS_EREC_CUSTOMER_ID_TYPE customerIDType, string customerID, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("SetEReceiptCustomerDetails", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp17 = ((System.Int16)(this.ocx.SetEReceiptCustomerDetails(operatorCode, customerIDType, customerID, spare)));
        return temp17;
    }
    
    public virtual System.Int16 SetDocumentEmissionMode(System.Int16 operatorCode, MelreRa.enum_EPS_DOC_EMISSION_TYPES documentEmissionTypes, MelreRa.enum_EPS_DOC_EMISSION_VALIDITY documentEmissionValidity) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("SetDocumentEmissionMode", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp18 = new object[] {
                operatorCode,
                documentEmissionTypes,
                documentEmissionValidity,
                ""};
        object[] temp19 = temp18;
        Type temp20 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp21 = temp20.GetMethod("SetDocumentEmissionMode");
        System.Int16 temp22 = ((System.Int16)(temp21.Invoke(this.ocx, temp19)));
        return temp22;
    }
    
    public virtual System.Int16 SetDocumentEmissionMode(System.Int16 operatorCode, MelreRa.enum_EPS_DOC_EMISSION_TYPES documentEmissionTypes, MelreRa.enum_EPS_DOC_EMISSION_VALIDITY documentEmissionValidity, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("SetDocumentEmissionMode", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp23 = ((System.Int16)(this.ocx.SetDocumentEmissionMode(operatorCode, documentEmissionTypes, documentEmissionValidity, spare)));
        return temp23;
    }
    
    public virtual System.Int16 EFTPOSDailyClosure(System.Int16 operatorCode, System.Int32 pOS_TerminalID, System.Int32 registerID) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("EFTPOSDailyClosure", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp24 = new object[] {
                operatorCode,
                pOS_TerminalID,
                registerID,
                "0",
                "0",
                "0000000",
                ""};
        object[] temp25 = temp24;
        Type temp26 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp27 = temp26.GetMethod("EFTPOSDailyClosure");
        System.Int16 temp28 = ((System.Int16)(temp27.Invoke(this.ocx, temp25)));
        return temp28;
    }
    
    public virtual System.Int16 EFTPOSDailyClosure(System.Int16 operatorCode, System.Int32 pOS_TerminalID, System.Int32 registerID, string spare1, string spare2, string spare3, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("EFTPOSDailyClosure", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp29 = ((System.Int16)(this.ocx.EFTPOSDailyClosure(operatorCode, pOS_TerminalID, registerID, spare1, spare2, spare3, spare)));
        return temp29;
    }
    
    public virtual System.Int16 EFTPOSGetCurrentTotal(System.Int16 operatorCode, System.Int32 pOS_TerminalID, System.Int32 registerID) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("EFTPOSGetCurrentTotal", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp30 = new object[] {
                operatorCode,
                pOS_TerminalID,
                registerID,
                "0",
                "0",
                "0000000",
                ""};
        object[] temp31 = temp30;
        Type temp32 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp33 = temp32.GetMethod("EFTPOSGetCurrentTotal");
        System.Int16 temp34 = ((System.Int16)(temp33.Invoke(this.ocx, temp31)));
        return temp34;
    }
    
    public virtual System.Int16 EFTPOSGetCurrentTotal(System.Int16 operatorCode, System.Int32 pOS_TerminalID, System.Int32 registerID, string spare1, string spare2, string spare3, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("EFTPOSGetCurrentTotal", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp35 = ((System.Int16)(this.ocx.EFTPOSGetCurrentTotal(operatorCode, pOS_TerminalID, registerID, spare1, spare2, spare3, spare)));
        return temp35;
    }
    
    public virtual System.Int16 GetEReceiptCustomerDetails(System.Int16 operatorCode) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("GetEReceiptCustomerDetails", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp36 = new object[] {
                operatorCode,
                ""};
        object[] temp37 = temp36;
        Type temp38 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp39 = temp38.GetMethod("GetEReceiptCustomerDetails");
        System.Int16 temp40 = ((System.Int16)(temp39.Invoke(this.ocx, temp37)));
        return temp40;
    }
    
    public virtual System.Int16 GetEReceiptCustomerDetails(System.Int16 operatorCode, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("GetEReceiptCustomerDetails", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp41 = ((System.Int16)(this.ocx.GetEReceiptCustomerDetails(operatorCode, spare)));
        return temp41;
    }
    
    public virtual System.Int16 GetDocumentEmissionMode(System.Int16 operatorCode) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("GetDocumentEmissionMode", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp42 = new object[] {
                operatorCode,
                ""};
        object[] temp43 = temp42;
        Type temp44 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp45 = temp44.GetMethod("GetDocumentEmissionMode");
        System.Int16 temp46 = ((System.Int16)(temp45.Invoke(this.ocx, temp43)));
        return temp46;
    }
    
    public virtual System.Int16 GetDocumentEmissionMode(System.Int16 operatorCode, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("GetDocumentEmissionMode", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp47 = ((System.Int16)(this.ocx.GetDocumentEmissionMode(operatorCode, spare)));
        return temp47;
    }
    
    public virtual System.Int16 opReadTotItemAmountRepartoPLU(System.Int16 departmentCode) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("opReadTotItemAmountRepartoPLU", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp48 = ((System.Int16)(this.ocx.opReadTotItemAmountRepartoPLU(departmentCode)));
        return temp48;
    }
    
    public virtual System.Int16 opReadTotaleFinanziarioOmaggiByDocType(MelreRa.enumEPS_PERIODO period, MelreRa.enum_EPS_FREE_OF_CHARGE_COUNTER_DOC_TYPE freeOfChargeCounterType) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioOmaggiByDocType", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp49 = new object[] {
                period,
                freeOfChargeCounterType,
                ((System.Int16)(0))};
        object[] temp50 = temp49;
        Type temp51 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp52 = temp51.GetMethod("opReadTotaleFinanziarioOmaggiByDocType");
        System.Int16 temp53 = ((System.Int16)(temp52.Invoke(this.ocx, temp50)));
        return temp53;
    }
    
    public virtual System.Int16 opReadTotaleFinanziarioOmaggiByDocType(MelreRa.enumEPS_PERIODO period, MelreRa.enum_EPS_FREE_OF_CHARGE_COUNTER_DOC_TYPE freeOfChargeCounterType, System.Int16 spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioOmaggiByDocType", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp54 = ((System.Int16)(this.ocx.opReadTotaleFinanziarioOmaggiByDocType(period, freeOfChargeCounterType, spare)));
        return temp54;
    }
    
    public virtual System.Int16 activateManageFWUpdateAndRegistration(string codiceFiscaleTecnico, string partitaIVALaboratorio, string userID, string password, MelreRa.enum_EPS_FIRMWARE_REPOSITORY_LOCATION firmwareOriginType, string requestedFrameFormat, MelreRa.enum_EPS_FIRMWARE_UP_REGISTRATION_FUNCTION requestedFunction, string firmwareAuthCode, string requestedFirmwareVersion, System.Int16 requestedFirmwareBuildNum) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("activateManageFWUpdateAndRegistration", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp55 = new object[] {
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
        object[] temp56 = temp55;
        Type temp57 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp58 = temp57.GetMethod("activateManageFWUpdateAndRegistration");
        System.Int16 temp59 = ((System.Int16)(temp58.Invoke(this.ocx, temp56)));
        return temp59;
    }
    
    public virtual System.Int16 activateManageFWUpdateAndRegistration(string codiceFiscaleTecnico, string partitaIVALaboratorio, string userID, string password, MelreRa.enum_EPS_FIRMWARE_REPOSITORY_LOCATION firmwareOriginType, string requestedFrameFormat, MelreRa.enum_EPS_FIRMWARE_UP_REGISTRATION_FUNCTION requestedFunction, string firmwareAuthCode, string requestedFirmwareVersion, System.Int16 requestedFirmwareBuildNum, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("activateManageFWUpdateAndRegistration", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp60 = ((System.Int16)(this.ocx.activateManageFWUpdateAndRegistration(codiceFiscaleTecnico, partitaIVALaboratorio, userID, password, firmwareOriginType, requestedFrameFormat, requestedFunction, firmwareAuthCode, requestedFirmwareVersion, requestedFirmwareBuildNum, spare)));
        return temp60;
    }
    
    public virtual System.Int16 progDeviceCertificateURL(string deviceCertificateURL) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progDeviceCertificateURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp61 = new object[] {
                deviceCertificateURL,
                ""};
        object[] temp62 = temp61;
        Type temp63 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp64 = temp63.GetMethod("progDeviceCertificateURL");
        System.Int16 temp65 = ((System.Int16)(temp64.Invoke(this.ocx, temp62)));
        return temp65;
    }
    
    public virtual System.Int16 progDeviceCertificateURL(string deviceCertificateURL, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progDeviceCertificateURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp66 = ((System.Int16)(this.ocx.progDeviceCertificateURL(deviceCertificateURL, spare)));
        return temp66;
    }
    
    public virtual System.Int16 downloadDeviceCertificate(System.Int32 password) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("downloadDeviceCertificate", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp67 = new object[] {
                password,
                ""};
        object[] temp68 = temp67;
        Type temp69 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp70 = temp69.GetMethod("downloadDeviceCertificate");
        System.Int16 temp71 = ((System.Int16)(temp70.Invoke(this.ocx, temp68)));
        return temp71;
    }
    
    public virtual System.Int16 downloadDeviceCertificate(System.Int32 password, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("downloadDeviceCertificate", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp72 = ((System.Int16)(this.ocx.downloadDeviceCertificate(password, spare)));
        return temp72;
    }
    
    public virtual System.Int16 progURL(MelreRa.enum_EPS_URL_TYPE index, string uRL) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp73 = new object[] {
                index,
                uRL,
                ""};
        object[] temp74 = temp73;
        Type temp75 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp76 = temp75.GetMethod("progURL");
        System.Int16 temp77 = ((System.Int16)(temp76.Invoke(this.ocx, temp74)));
        return temp77;
    }
    
    public virtual System.Int16 progURL(MelreRa.enum_EPS_URL_TYPE index, string uRL, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp78 = ((System.Int16)(this.ocx.progURL(index, uRL, spare)));
        return temp78;
    }
    
    public virtual System.Int16 progURLAuth(MelreRa.enum_EPS_URL_AUTH_TYPE index, string username, string password) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progURLAuth", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp79 = new object[] {
                index,
                username,
                password,
                ""};
        object[] temp80 = temp79;
        Type temp81 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp82 = temp81.GetMethod("progURLAuth");
        System.Int16 temp83 = ((System.Int16)(temp82.Invoke(this.ocx, temp80)));
        return temp83;
    }
    
    public virtual System.Int16 progURLAuth(MelreRa.enum_EPS_URL_AUTH_TYPE index, string username, string password, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("progURLAuth", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp84 = ((System.Int16)(this.ocx.progURLAuth(index, username, password, spare)));
        return temp84;
    }
    
    public virtual System.Int16 moveFile(MelreRa.enum_EPS_MOVE_FILE_DIRECTION direction, string filename) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("moveFile", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp85 = new object[] {
                direction,
                filename,
                ""};
        object[] temp86 = temp85;
        Type temp87 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp88 = temp87.GetMethod("moveFile");
        System.Int16 temp89 = ((System.Int16)(temp88.Invoke(this.ocx, temp86)));
        return temp89;
    }
    
    public virtual System.Int16 moveFile(MelreRa.enum_EPS_MOVE_FILE_DIRECTION direction, string filename, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("moveFile", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp90 = ((System.Int16)(this.ocx.moveFile(direction, filename, spare)));
        return temp90;
    }
    
    public virtual System.Int16 readDeviceCertificateURL() {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readDeviceCertificateURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp91 = new object[] {
                ""};
        object[] temp92 = temp91;
        Type temp93 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp94 = temp93.GetMethod("readDeviceCertificateURL");
        System.Int16 temp95 = ((System.Int16)(temp94.Invoke(this.ocx, temp92)));
        return temp95;
    }
    
    public virtual System.Int16 readDeviceCertificateURL(string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readDeviceCertificateURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp96 = ((System.Int16)(this.ocx.readDeviceCertificateURL(spare)));
        return temp96;
    }
    
    public virtual System.Int16 readURL(MelreRa.enum_EPS_URL_TYPE index) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp97 = new object[] {
                index,
                ""};
        object[] temp98 = temp97;
        Type temp99 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp100 = temp99.GetMethod("readURL");
        System.Int16 temp101 = ((System.Int16)(temp100.Invoke(this.ocx, temp98)));
        return temp101;
    }
    
    public virtual System.Int16 readURL(MelreRa.enum_EPS_URL_TYPE index, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readURL", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp102 = ((System.Int16)(this.ocx.readURL(index, spare)));
        return temp102;
    }
    
    public virtual System.Int16 readURLAuth(MelreRa.enum_EPS_URL_AUTH_TYPE index) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readURLAuth", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp103 = new object[] {
                index,
                ""};
        object[] temp104 = temp103;
        Type temp105 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp106 = temp105.GetMethod("readURLAuth");
        System.Int16 temp107 = ((System.Int16)(temp106.Invoke(this.ocx, temp104)));
        return temp107;
    }
    
    public virtual System.Int16 readURLAuth(MelreRa.enum_EPS_URL_AUTH_TYPE index, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readURLAuth", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp108 = ((System.Int16)(this.ocx.readURLAuth(index, spare)));
        return temp108;
    }
    
    public virtual System.Int16 readFirmwareRegistrationKey(System.Int16 index) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readFirmwareRegistrationKey", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp109 = new object[] {
                index,
                ""};
        object[] temp110 = temp109;
        Type temp111 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp112 = temp111.GetMethod("readFirmwareRegistrationKey");
        System.Int16 temp113 = ((System.Int16)(temp112.Invoke(this.ocx, temp110)));
        return temp113;
    }
    
    public virtual System.Int16 readFirmwareRegistrationKey(System.Int16 index, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readFirmwareRegistrationKey", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp114 = ((System.Int16)(this.ocx.readFirmwareRegistrationKey(index, spare)));
        return temp114;
    }
    
    public virtual System.Int16 readFirmwareRegistrationStatus(System.Int16 index, System.Int16 subIndex) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readFirmwareRegistrationStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp115 = new object[] {
                index,
                subIndex,
                ""};
        object[] temp116 = temp115;
        Type temp117 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp118 = temp117.GetMethod("readFirmwareRegistrationStatus");
        System.Int16 temp119 = ((System.Int16)(temp118.Invoke(this.ocx, temp116)));
        return temp119;
    }
    
    public virtual System.Int16 readFirmwareRegistrationStatus(System.Int16 index, System.Int16 subIndex, string spare) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readFirmwareRegistrationStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        System.Int16 temp120 = ((System.Int16)(this.ocx.readFirmwareRegistrationStatus(index, subIndex, spare)));
        return temp120;
    }

    public virtual System.Int16 readEReceiptDocStatus(string tillId, System.Int16 zReportNumber, System.Int16 fiscalDocumentNumber, System.Int16 dateDD, System.Int16 dateMM, System.Int16 dateYY, System.Int16 documentType) {
        if ((this.ocx == null)) {
            throw new AxHost.InvalidActiveXStateException("readEReceiptDocStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
        }
        object[] temp121 = new object[] {
                tillId,
                zReportNumber,
                fiscalDocumentNumber,
                dateDD,
                dateMM,
                dateYY,
                documentType,
                ""};
        object[] temp122 = temp121;
        Type temp123 = typeof(MelreRa._MivolixFPControl);
        System.Reflection.MethodInfo temp124 = temp123.GetMethod("readEReceiptDocStatus");
        System.Int16 temp125 = ((System.Int16)(temp124.Invoke(this.ocx, temp122)));
        return temp125;
    }
}
}
