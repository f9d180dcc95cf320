namespace AxMelreRa {
    using System;


    public partial class AxMivolixFPControl : System.Windows.Forms.AxHost {
        
        public virtual short readIntelligentConfiguration(short intelligentCategory, short intelligentIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readIntelligentConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readIntelligentConfiguration(intelligentCategory, intelligentIndex);
            return retVal;
        }
        
        public virtual short readWebServerConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readWebServerConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readWebServerConfiguration();
            return retVal;
        }
        
        public virtual short readPHPConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readPHPConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readPHPConfiguration();
            return retVal;
        }
        
        public virtual short readSambaConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readSambaConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readSambaConfiguration();
            return retVal;
        }
        
        public virtual short readUSBPenDriveConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readUSBPenDriveConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readUSBPenDriveConfiguration();
            return retVal;
        }
        
        public virtual short readGraphicFileConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readGraphicFileConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readGraphicFileConfiguration();
            return retVal;
        }
        
        public virtual short readFPMateUpdateConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readFPMateUpdateConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readFPMateUpdateConfiguration();
            return retVal;
        }
        
        public virtual short readWebApplicationConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readWebApplicationConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readWebApplicationConfiguration();
            return retVal;
        }
        
        public virtual short readBackgroundProgramConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readBackgroundProgramConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readBackgroundProgramConfiguration();
            return retVal;
        }
        
        public virtual short readReceiptJSONConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readReceiptJSONConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readReceiptJSONConfiguration();
            return retVal;
        }
        
        public virtual short readDeviceDataNotificationConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readDeviceDataNotificationConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readDeviceDataNotificationConfiguration();
            return retVal;
        }
        
        public virtual short readDeferredVATTable() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readDeferredVATTable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readDeferredVATTable();
            return retVal;
        }
        
        public virtual short readNatura(short numNatura) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readNatura", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.readNatura(numNatura);
            return retVal;
        }
        
        public virtual short opResetTotItemAmountPLU(short codPLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opResetTotItemAmountPLU", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opResetTotItemAmountPLU(codPLU);
            return retVal;
        }
        
        public virtual short opReadSalesPromotionTable(short numPromotion) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadSalesPromotionTable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReadSalesPromotionTable(numPromotion);
            return retVal;
        }
        
        public virtual short opResetSalesPromotionTableAmount(MelreRa.enumEPS_PROMO_TYPE typePromotion, short numPromotion) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opResetSalesPromotionTableAmount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opResetSalesPromotionTableAmount(typePromotion, numPromotion);
            return retVal;
        }
        
        public virtual short opReadSalesPromotionTableAmount(MelreRa.enumEPS_PROMO_TYPE typePromotion, short numPromotion) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadSalesPromotionTableAmount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReadSalesPromotionTableAmount(typePromotion, numPromotion);
            return retVal;
        }
        
        public virtual short opReadContanteConDescrizionePredefinito(short nContante) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadContanteConDescrizionePredefinito", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReadContanteConDescrizionePredefinito(nContante);
            return retVal;
        }
        
        public virtual short opReadContDesc(short nContante) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadContDesc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReadContDesc(nContante);
            return retVal;
        }
        
        public virtual short opReadReparto(short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadReparto", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReadReparto(departmentCode);
            return retVal;
        }
        
        public virtual short opReadTassa(short vatCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTassa", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReadTassa(vatCode);
            return retVal;
        }
        
        public virtual short opReadTicket(short nTipoTicket) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTicket", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReadTicket(nTipoTicket);
            return retVal;
        }
        
        public virtual short opReadValuta(short currencyCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadValuta", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReadValuta(currencyCode);
            return retVal;
        }
        
        public virtual short opReadTipoRigaInt(short headerRowIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTipoRigaInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReadTipoRigaInt(headerRowIndex);
            return retVal;
        }
        
        public virtual short opReparto(short operatorCode, string description20, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReparto", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[6];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = price;
            paramsArray[3] = departmentCode;
            paramsArray[4] = ((short)(1));
            paramsArray[5] = "0000000000000000000000000000000000000000";
            object[] varArgPointers = paramsArray;
            System.Type ocxType = typeof(MelreRa._MivolixFPControl);
            System.Reflection.MethodInfo methodInfo = ocxType.GetMethod("opReparto");
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            return retVal;
        }
        
        public virtual short opReparto(short operatorCode, string description20, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReparto", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opReparto(operatorCode, description20, price, departmentCode, priceKind, productCode);
            return retVal;
        }
        
        public virtual short opValMinusLight(short operatorCode, string description, decimal adjustmentAmount, short adjustmentKind, short departmentCode, short textAlignment) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opValMinusLight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opValMinusLight(operatorCode, description, adjustmentAmount, adjustmentKind, departmentCode, textAlignment);
            return retVal;
        }
        
        public virtual short opRepartoAbbuono(short operatorCode, decimal adjustmentAmount) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoAbbuono", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoAbbuono(operatorCode, adjustmentAmount);
            return retVal;
        }
        
        public virtual short opRepartoPercPlus(short operatorCode, float percReparto) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoPercPlus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoPercPlus(operatorCode, percReparto);
            return retVal;
        }
        
        public virtual short opRepartoPercMinus(short operatorCode, float percReparto) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoPercMinus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoPercMinus(operatorCode, percReparto);
            return retVal;
        }
        
        public virtual short opRepartoQInt(short operatorCode, string description20, short intQuantity, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoQInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[7];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = intQuantity;
            paramsArray[3] = price;
            paramsArray[4] = departmentCode;
            paramsArray[5] = ((short)(1));
            paramsArray[6] = "0000000000000000000000000000000000000000";
            object[] varArgPointers = paramsArray;
            System.Type ocxType = typeof(MelreRa._MivolixFPControl);
            System.Reflection.MethodInfo methodInfo = ocxType.GetMethod("opRepartoQInt");
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            return retVal;
        }
        
        public virtual short opRepartoQInt(short operatorCode, string description20, short intQuantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoQInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoQInt(operatorCode, description20, intQuantity, price, departmentCode, priceKind, productCode);
            return retVal;
        }
        
        public virtual short opRepartoQDec(short operatorCode, string description20, float quantity, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[7];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = quantity;
            paramsArray[3] = price;
            paramsArray[4] = departmentCode;
            paramsArray[5] = ((short)(1));
            paramsArray[6] = "0000000000000000000000000000000000000000";
            object[] varArgPointers = paramsArray;
            System.Type ocxType = typeof(MelreRa._MivolixFPControl);
            System.Reflection.MethodInfo methodInfo = ocxType.GetMethod("opRepartoQDec");
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            return retVal;
        }
        
        public virtual short opRepartoQDec(short operatorCode, string description20, float quantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoQDec(operatorCode, description20, quantity, price, departmentCode, priceKind, productCode);
            return retVal;
        }
        
        public virtual short opRepartoStorno(short operatorCode, string description20, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStorno", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[6];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = price;
            paramsArray[3] = departmentCode;
            paramsArray[4] = ((short)(1));
            paramsArray[5] = "0000000000000000000000000000000000000000";
            object[] varArgPointers = paramsArray;
            System.Type ocxType = typeof(MelreRa._MivolixFPControl);
            System.Reflection.MethodInfo methodInfo = ocxType.GetMethod("opRepartoStorno");
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            return retVal;
        }
        
        public virtual short opRepartoStorno(short operatorCode, string description20, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStorno", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoStorno(operatorCode, description20, price, departmentCode, priceKind, productCode);
            return retVal;
        }
        
        public virtual short opRepartoStornoLight(short operatorCode, string description32, float quantity, decimal price, short departmentCode, short textAlignment) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStornoLight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoStornoLight(operatorCode, description32, quantity, price, departmentCode, textAlignment);
            return retVal;
        }
        
        public virtual short opRepartoStornoQDec(short operatorCode, string description20, float quantity, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStornoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[7];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = quantity;
            paramsArray[3] = price;
            paramsArray[4] = departmentCode;
            paramsArray[5] = ((short)(1));
            paramsArray[6] = "0000000000000000000000000000000000000000";
            object[] varArgPointers = paramsArray;
            System.Type ocxType = typeof(MelreRa._MivolixFPControl);
            System.Reflection.MethodInfo methodInfo = ocxType.GetMethod("opRepartoStornoQDec");
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            return retVal;
        }
        
        public virtual short opRepartoStornoQDec(short operatorCode, string description20, float quantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStornoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoStornoQDec(operatorCode, description20, quantity, price, departmentCode, priceKind, productCode);
            return retVal;
        }
        
        public virtual short opRepartoStornoQInt(short operatorCode, string description20, short intQuantity, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStornoQInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[7];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = intQuantity;
            paramsArray[3] = price;
            paramsArray[4] = departmentCode;
            paramsArray[5] = ((short)(1));
            paramsArray[6] = "0000000000000000000000000000000000000000";
            object[] varArgPointers = paramsArray;
            System.Type ocxType = typeof(MelreRa._MivolixFPControl);
            System.Reflection.MethodInfo methodInfo = ocxType.GetMethod("opRepartoStornoQInt");
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            return retVal;
        }
        
        public virtual short opRepartoStornoQInt(short operatorCode, string description20, short intQuantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStornoQInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoStornoQInt(operatorCode, description20, intQuantity, price, departmentCode, priceKind, productCode);
            return retVal;
        }
        
        public virtual short opRepartoReso(short operatorCode, string description, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoReso", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[6];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description;
            paramsArray[2] = price;
            paramsArray[3] = departmentCode;
            paramsArray[4] = ((short)(1));
            paramsArray[5] = "0000000000000000000000000000000000000000";
            object[] varArgPointers = paramsArray;
            System.Type ocxType = typeof(MelreRa._MivolixFPControl);
            System.Reflection.MethodInfo methodInfo = ocxType.GetMethod("opRepartoReso");
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            return retVal;
        }
        
        public virtual short opRepartoReso(short operatorCode, string description, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoReso", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoReso(operatorCode, description, price, departmentCode, priceKind, productCode);
            return retVal;
        }
        
        public virtual short opRepartoResoLight(short operatorCode, string description32, float quantity, decimal price, short departmentCode, short textAlignment) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoResoLight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoResoLight(operatorCode, description32, quantity, price, departmentCode, textAlignment);
            return retVal;
        }
        
        public virtual short opRepartoResoQInt(short operatorCode, string description20, short intQuantity, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoResoQInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[7];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = intQuantity;
            paramsArray[3] = price;
            paramsArray[4] = departmentCode;
            paramsArray[5] = ((short)(1));
            paramsArray[6] = "0000000000000000000000000000000000000000";
            object[] varArgPointers = paramsArray;
            System.Type ocxType = typeof(MelreRa._MivolixFPControl);
            System.Reflection.MethodInfo methodInfo = ocxType.GetMethod("opRepartoResoQInt");
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            return retVal;
        }
        
        public virtual short opRepartoResoQInt(short operatorCode, string description20, short intQuantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoResoQInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoResoQInt(operatorCode, description20, intQuantity, price, departmentCode, priceKind, productCode);
            return retVal;
        }
        
        public virtual short opRepartoResoQDec(short operatorCode, string description20, float quantity, decimal price, ref short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoResoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[7];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = quantity;
            paramsArray[3] = price;
            paramsArray[4] = departmentCode;
            paramsArray[5] = ((short)(1));
            paramsArray[6] = "0000000000000000000000000000000000000000";
            object[] varArgPointers = paramsArray;
            System.Type ocxType = typeof(MelreRa._MivolixFPControl);
            System.Reflection.MethodInfo methodInfo = ocxType.GetMethod("opRepartoResoQDec");
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            departmentCode = ((short)(paramsArray[4]));
            return retVal;
        }
        
        public virtual short opRepartoResoQDec(short operatorCode, string description20, float quantity, decimal price, ref short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoResoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRepartoResoQDec(operatorCode, description20, quantity, price, ref departmentCode, priceKind, productCode);
            return retVal;
        }
        
        public virtual short opRiavvioStampaDaFineCarta(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRiavvioStampaDaFineCarta", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRiavvioStampaDaFineCarta(operatorCode);
            return retVal;
        }
        
        public virtual short opRigheAgg(short operatorCode, short rowNumber, string description) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRigheAgg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRigheAgg(operatorCode, rowNumber, description);
            return retVal;
        }
        
        public virtual short opPromoAgg(short operatorCode, short rowNumber, string description) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opPromoAgg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opPromoAgg(operatorCode, rowNumber, description);
            return retVal;
        }
        
        public virtual short opRistampaScontr(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRistampaScontr", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opRistampaScontr(operatorCode);
            return retVal;
        }
        
        public virtual short opSBloccoTastiera(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSBloccoTastiera", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opSBloccoTastiera(operatorCode);
            return retVal;
        }
        
        public virtual short opSubTot(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSubTot", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opSubTot(operatorCode);
            return retVal;
        }
        
        public virtual short opSubTotAbbuono(short operatorCode, decimal adjustmentAmount) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSubTotAbbuono", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opSubTotAbbuono(operatorCode, adjustmentAmount);
            return retVal;
        }
        
        public virtual short opSubTotPercPlus(short operatorCode, float percentage) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSubTotPercPlus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opSubTotPercPlus(operatorCode, percentage);
            return retVal;
        }
        
        public virtual short opSubTotPercMinus(short operatorCode, float percentage) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSubTotPercMinus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opSubTotPercMinus(operatorCode, percentage);
            return retVal;
        }
        
        public virtual short opTicket(short operatorCode, short nTipoTicket, decimal valoreTicket) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opTicket", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opTicket(operatorCode, nTipoTicket, valoreTicket);
            return retVal;
        }
        
        public virtual short opVoidTot(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opVoidTot", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opVoidTot(operatorCode);
            return retVal;
        }
        
        public virtual short opXTotFinGior(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotFinGior", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opXTotFinGior(operatorCode);
            return retVal;
        }
        
        public virtual short opXTotPLUGior(short operatorCode, short codPLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotPLUGior", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opXTotPLUGior(operatorCode, codPLU);
            return retVal;
        }
        
        public virtual short opXTotPLUPer(short operatorCode, short codPLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotPLUPer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opXTotPLUPer(operatorCode, codPLU);
            return retVal;
        }
        
        public virtual short opXTotFinPer(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotFinPer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opXTotFinPer(operatorCode);
            return retVal;
        }
        
        public virtual short opXTotOprGior(short operatorCode, short requiredOperator) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotOprGior", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opXTotOprGior(operatorCode, requiredOperator);
            return retVal;
        }
        
        public virtual short opProgDirectPLUKey(short nPluKey, short codPLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opProgDirectPLUKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opProgDirectPLUKey(nPluKey, codPLU);
            return retVal;
        }
        
        public virtual short opProgPS2Key(short pS2Key, short pS2Function) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opProgPS2Key", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.opProgPS2Key(pS2Key, pS2Function);
            return retVal;
        }
        
        public virtual short progLanConfiguration(short lanParameter, short ipVersion, string lanParameterValue) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progLanConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.progLanConfiguration(lanParameter, ipVersion, lanParameterValue);
            return retVal;
        }
    }
}
