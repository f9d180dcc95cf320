/*
 * Exposes methods of the hosted ActiveX control as typed .NET members of AxMivolixFPControl, each
 * returning the control's short result unchanged. Every method first checks the shared ocx field,
 * which holds the control's COM interface, and throws InvalidActiveXStateException naming itself
 * while ocx is null, so no call can succeed until ocx has been set. Most methods then call the
 * same-named interface method directly with their own arguments. The shorter overloads of the
 * department sale, void and return operations instead fill in a price kind of 1 and a fixed
 * product-code string, find the interface method by name through reflection and invoke it. The one
 * overload with a ref department code copies that value back out of its argument array afterward.
 */
namespace AxMelreRa {
    using System;


    public partial class AxMivolixFPControl : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// Both shorts go to the control in the order given, with no range check here, so an
        /// out-of-range category or index is left for the control to answer through its return
        /// value or an exception.
        /// </summary>
        public virtual short readIntelligentConfiguration(short intelligentCategory, short intelligentIndex) {
            if ((this.ocx == null)) {
                // Nothing reaches the control on this path. The exception carries the member name
                // and the MethodInvoke kind, so a caller catching it can tell which call found no
                // interface.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readIntelligentConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The short comes back exactly as the interface returns it, with no translation or
            // check. An exception raised by the COM call propagates to the caller as is, unlike
            // the reflective overloads further down, where it arrives wrapped.
            return this.ocx.readIntelligentConfiguration(intelligentCategory, intelligentIndex);
        }
        
        /// <summary>
        /// The parameterless read methods from here through readDeferredVATTable all have the same
        /// shape: guard on ocx, then a direct call with no arguments. None of them keeps anything
        /// in this class, so any data the control produces stays on the control's side.
        /// </summary>
        public virtual short readWebServerConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readWebServerConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readWebServerConfiguration();
        }
        
        public virtual short readPHPConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readPHPConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readPHPConfiguration();
        }
        
        public virtual short readSambaConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readSambaConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readSambaConfiguration();
        }
        
        public virtual short readUSBPenDriveConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readUSBPenDriveConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readUSBPenDriveConfiguration();
        }
        
        public virtual short readGraphicFileConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readGraphicFileConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readGraphicFileConfiguration();
        }
        
        /// <summary>
        /// Has the same guard-then-forward shape as its neighbours. The returned short is the only
        /// result this wrapper hands back.
        /// </summary>
        public virtual short readFPMateUpdateConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readFPMateUpdateConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readFPMateUpdateConfiguration();
        }
        
        public virtual short readWebApplicationConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readWebApplicationConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readWebApplicationConfiguration();
        }
        
        public virtual short readBackgroundProgramConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readBackgroundProgramConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readBackgroundProgramConfiguration();
        }
        
        public virtual short readReceiptJSONConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readReceiptJSONConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readReceiptJSONConfiguration();
        }
        
        public virtual short readDeviceDataNotificationConfiguration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readDeviceDataNotificationConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readDeviceDataNotificationConfiguration();
        }
        
        /// <summary>
        /// Last of the parameterless reads. readNatura below is the first to take an index.
        /// </summary>
        public virtual short readDeferredVATTable() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readDeferredVATTable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readDeferredVATTable();
        }
        
        /// <summary>
        /// numNatura is passed through untouched, and no bounds are enforced here.
        /// </summary>
        public virtual short readNatura(short numNatura) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("readNatura", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.readNatura(numNatura);
        }
        
        /// <summary>
        /// The wrapper only forwards codPLU. It keeps no state, so calling it twice sends two
        /// separate requests to the control.
        /// </summary>
        public virtual short opResetTotItemAmountPLU(short codPLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opResetTotItemAmountPLU", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opResetTotItemAmountPLU(codPLU);
        }
        
        /// <summary>
        /// numPromotion alone selects the entry here, while the two amount methods below also take
        /// a promotion type.
        /// </summary>
        public virtual short opReadSalesPromotionTable(short numPromotion) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadSalesPromotionTable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadSalesPromotionTable(numPromotion);
        }
        
        /// <summary>
        /// typePromotion passes straight through as the interop enum. Any value cast to that enum
        /// type, including one outside its declared members, is sent without being rejected here.
        /// </summary>
        public virtual short opResetSalesPromotionTableAmount(MelreRa.enumEPS_PROMO_TYPE typePromotion, short numPromotion) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opResetSalesPromotionTableAmount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opResetSalesPromotionTableAmount(typePromotion, numPromotion);
        }
        
        /// <summary>
        /// Takes exactly the same pair of arguments as the reset method above, so one (type,
        /// number) pair can be used with both.
        /// </summary>
        public virtual short opReadSalesPromotionTableAmount(MelreRa.enumEPS_PROMO_TYPE typePromotion, short numPromotion) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadSalesPromotionTableAmount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadSalesPromotionTableAmount(typePromotion, numPromotion);
        }
        
        /// <summary>
        /// Takes the same single short as opReadContDesc below. The two differ only in which
        /// interface method receives it.
        /// </summary>
        public virtual short opReadContanteConDescrizionePredefinito(short nContante) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadContanteConDescrizionePredefinito", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadContanteConDescrizionePredefinito(nContante);
        }
        
        public virtual short opReadContDesc(short nContante) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadContDesc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadContDesc(nContante);
        }
        
        /// <summary>
        /// The read methods from here to opReadTipoRigaInt each take one short code or index and
        /// forward it unchanged. Validation happens only inside the control.
        /// </summary>
        public virtual short opReadReparto(short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadReparto", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadReparto(departmentCode);
        }
        
        public virtual short opReadTassa(short vatCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTassa", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadTassa(vatCode);
        }
        
        public virtual short opReadTicket(short nTipoTicket) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTicket", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadTicket(nTipoTicket);
        }
        
        public virtual short opReadValuta(short currencyCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadValuta", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadValuta(currencyCode);
        }
        
        public virtual short opReadTipoRigaInt(short headerRowIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReadTipoRigaInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReadTipoRigaInt(headerRowIndex);
        }
        
        /// <summary>
        /// Short form of opReparto. It fills the last two interface parameters with defaults and
        /// calls the interface method through reflection rather than directly. For example,
        /// opReparto(1, "A", 2.50m, 3) sends (1, "A", 2.50m, 3, 1, the forty-'0' string).
        /// </summary>
        public virtual short opReparto(short operatorCode, string description20, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReparto", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The slot count has to match the interface method's six parameters, and each slot's
            // position has to match that parameter's position, because Invoke binds the array
            // purely by index.
            object[] paramsArray = new object[6];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = price;
            paramsArray[3] = departmentCode;
            // The cast keeps the boxed value a short. The default binder used by Invoke does not
            // narrow a boxed int to short, so an uncast 1 would fail with an ArgumentException.
            paramsArray[4] = ((short)(1));
            // Fixed string of forty '0' characters passed as productCode whenever the caller uses
            // this short form.
            paramsArray[5] = "0000000000000000000000000000000000000000";
            // GetMethod(string) matches on the name alone. The lookup therefore depends on the
            // interface declaring exactly one public method called opReparto; with two, it throws
            // AmbiguousMatchException. The lookup runs on every call and is not cached.
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opReparto");
            // Invoke returns object, and the cast unboxes it to short. An exception thrown by the
            // control arrives wrapped in TargetInvocationException, not bare as in the direct-call
            // overloads.
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Full form of opReparto, called directly through the typed interface. Passing priceKind 1
        /// and the forty-'0' string here sends the same arguments as the short form above.
        /// </summary>
        public virtual short opReparto(short operatorCode, string description20, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opReparto", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opReparto(operatorCode, description20, price, departmentCode, priceKind, productCode);
        }
        
        /// <summary>
        /// There is no short form for this method, so the caller has to supply all six values,
        /// including adjustmentKind and textAlignment.
        /// </summary>
        public virtual short opValMinusLight(short operatorCode, string description, decimal adjustmentAmount, short adjustmentKind, short departmentCode, short textAlignment) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opValMinusLight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opValMinusLight(operatorCode, description, adjustmentAmount, adjustmentKind, departmentCode, textAlignment);
        }
        
        /// <summary>
        /// adjustmentAmount stays decimal all the way to the interface call, so the amount is not
        /// rounded through a floating-point type here.
        /// </summary>
        public virtual short opRepartoAbbuono(short operatorCode, decimal adjustmentAmount) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoAbbuono", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoAbbuono(operatorCode, adjustmentAmount);
        }
        
        /// <summary>
        /// percReparto is a float, so a value such as 10.1 reaches the control as the nearest
        /// float, not the exact decimal.
        /// </summary>
        public virtual short opRepartoPercPlus(short operatorCode, float percReparto) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoPercPlus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoPercPlus(operatorCode, percReparto);
        }
        
        /// <summary>
        /// Mirrors opRepartoPercPlus with the same operator and float percentage arguments,
        /// forwarded to the Minus interface method.
        /// </summary>
        public virtual short opRepartoPercMinus(short operatorCode, float percReparto) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoPercMinus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoPercMinus(operatorCode, percReparto);
        }
        
        /// <summary>
        /// Short form with a whole-number quantity. Because intQuantity takes slot 2, price and
        /// departmentCode move to slots 3 and 4, and the two defaults move to slots 5 and 6, giving
        /// seven slots in all.
        /// </summary>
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
            // Kept as a short for the same binder reason as the six-slot forms. The defaults sit
            // one slot later here because of the quantity argument.
            paramsArray[5] = ((short)(1));
            paramsArray[6] = "0000000000000000000000000000000000000000";
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opRepartoQInt");
            // Same name-only lookup as above. It depends on the interface having a single
            // opRepartoQInt.
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Direct typed call carrying the caller's own priceKind and productCode.
        /// </summary>
        public virtual short opRepartoQInt(short operatorCode, string description20, short intQuantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoQInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoQInt(operatorCode, description20, intQuantity, price, departmentCode, priceKind, productCode);
        }
        
        /// <summary>
        /// Same seven-slot layout as opRepartoQInt, except that slot 2 holds a float quantity. This
        /// allows fractional amounts such as 1.5.
        /// </summary>
        public virtual short opRepartoQDec(short operatorCode, string description20, float quantity, decimal price, short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[7];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            // quantity is boxed as float. Passing a double in this slot would not bind, because
            // Invoke's default binder does not narrow double to float.
            paramsArray[2] = quantity;
            paramsArray[3] = price;
            paramsArray[4] = departmentCode;
            paramsArray[5] = ((short)(1));
            paramsArray[6] = "0000000000000000000000000000000000000000";
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opRepartoQDec");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Full form of opRepartoQDec, with the quantity passed as a float.
        /// </summary>
        public virtual short opRepartoQDec(short operatorCode, string description20, float quantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoQDec(operatorCode, description20, quantity, price, departmentCode, priceKind, productCode);
        }
        
        /// <summary>
        /// Short form of opRepartoStorno. It has the same six-slot layout and defaults as the short
        /// opReparto and differs only in the interface method named in the lookup.
        /// </summary>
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
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opRepartoStorno");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Direct typed call with the caller's priceKind and productCode.
        /// </summary>
        public virtual short opRepartoStorno(short operatorCode, string description20, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStorno", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoStorno(operatorCode, description20, price, departmentCode, priceKind, productCode);
        }
        
        /// <summary>
        /// Takes description32, a float quantity and textAlignment. It has no short form, so no
        /// defaults are filled in.
        /// </summary>
        public virtual short opRepartoStornoLight(short operatorCode, string description32, float quantity, decimal price, short departmentCode, short textAlignment) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStornoLight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoStornoLight(operatorCode, description32, quantity, price, departmentCode, textAlignment);
        }
        
        /// <summary>
        /// Seven-slot reflective short form with a float quantity, the same layout as
        /// opRepartoQDec.
        /// </summary>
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
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opRepartoStornoQDec");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Full form, called directly.
        /// </summary>
        public virtual short opRepartoStornoQDec(short operatorCode, string description20, float quantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStornoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoStornoQDec(operatorCode, description20, quantity, price, departmentCode, priceKind, productCode);
        }
        
        /// <summary>
        /// Seven-slot reflective short form with a short quantity, the same layout as
        /// opRepartoQInt.
        /// </summary>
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
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opRepartoStornoQInt");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Full form, called directly.
        /// </summary>
        public virtual short opRepartoStornoQInt(short operatorCode, string description20, short intQuantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoStornoQInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoStornoQInt(operatorCode, description20, intQuantity, price, departmentCode, priceKind, productCode);
        }
        
        /// <summary>
        /// Short form of opRepartoReso, with the same six-slot layout and defaults as opReparto.
        /// Its text parameter is named description instead of description20 but occupies the same
        /// slot 1.
        /// </summary>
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
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opRepartoReso");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Direct typed call. Nothing limits the length of description here.
        /// </summary>
        public virtual short opRepartoReso(short operatorCode, string description, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoReso", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoReso(operatorCode, description, price, departmentCode, priceKind, productCode);
        }
        
        /// <summary>
        /// Like opRepartoStornoLight, it takes all six values itself and has no reflective short
        /// form.
        /// </summary>
        public virtual short opRepartoResoLight(short operatorCode, string description32, float quantity, decimal price, short departmentCode, short textAlignment) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoResoLight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoResoLight(operatorCode, description32, quantity, price, departmentCode, textAlignment);
        }
        
        /// <summary>
        /// Seven-slot reflective short form with an integer quantity in slot 2.
        /// </summary>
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
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opRepartoResoQInt");
            return ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
        }
        
        /// <summary>
        /// Full form, called directly.
        /// </summary>
        public virtual short opRepartoResoQInt(short operatorCode, string description20, short intQuantity, decimal price, short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoResoQInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoResoQInt(operatorCode, description20, intQuantity, price, departmentCode, priceKind, productCode);
        }
        
        /// <summary>
        /// departmentCode is passed by ref, so the control can change it. Reflection cannot pass a
        /// C# ref directly, so the value travels in slot 4 of the array and is read back after the
        /// call.
        /// </summary>
        public virtual short opRepartoResoQDec(short operatorCode, string description20, float quantity, decimal price, ref short departmentCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoResoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[7];
            paramsArray[0] = operatorCode;
            paramsArray[1] = description20;
            paramsArray[2] = quantity;
            paramsArray[3] = price;
            // The current value is boxed into the array. MethodInfo.Invoke writes by-ref results
            // back into the same array element, not into this parameter.
            paramsArray[4] = departmentCode;
            paramsArray[5] = ((short)(1));
            paramsArray[6] = "0000000000000000000000000000000000000000";
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opRepartoResoQDec");
            // The result is held in a local because departmentCode still has to be updated from
            // the array before returning.
            short retVal = ((short)(methodInfo.Invoke(this.ocx, paramsArray)));
            // Copies the possibly updated department code back to the caller. For example, if the
            // control sets the by-ref value to 5, the caller's variable holds 5 afterward. Without
            // this line, the change would be lost in the array.
            departmentCode = ((short)(paramsArray[4]));
            return retVal;
        }
        
        /// <summary>
        /// The full form passes departmentCode by ref directly, so any update reaches the caller
        /// without the array copy-back.
        /// </summary>
        public virtual short opRepartoResoQDec(short operatorCode, string description20, float quantity, decimal price, ref short departmentCode, short priceKind, string productCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRepartoResoQDec", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRepartoResoQDec(operatorCode, description20, quantity, price, ref departmentCode, priceKind, productCode);
        }
        
        /// <summary>
        /// The methods from here through opVoidTot take the operator code, plus at most a few
        /// values, and forward them unchanged.
        /// </summary>
        public virtual short opRiavvioStampaDaFineCarta(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRiavvioStampaDaFineCarta", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRiavvioStampaDaFineCarta(operatorCode);
        }
        
        /// <summary>
        /// opRigheAgg and opPromoAgg below have identical signatures (operator, row number, text)
        /// and differ only in the interface method they reach.
        /// </summary>
        public virtual short opRigheAgg(short operatorCode, short rowNumber, string description) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRigheAgg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRigheAgg(operatorCode, rowNumber, description);
        }
        
        public virtual short opPromoAgg(short operatorCode, short rowNumber, string description) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opPromoAgg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opPromoAgg(operatorCode, rowNumber, description);
        }
        
        public virtual short opRistampaScontr(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opRistampaScontr", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opRistampaScontr(operatorCode);
        }
        
        public virtual short opSBloccoTastiera(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSBloccoTastiera", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opSBloccoTastiera(operatorCode);
        }
        
        public virtual short opSubTot(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSubTot", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opSubTot(operatorCode);
        }
        
        /// <summary>
        /// Takes a decimal amount, like opRepartoAbbuono, but routes it to the subtotal method.
        /// </summary>
        public virtual short opSubTotAbbuono(short operatorCode, decimal adjustmentAmount) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSubTotAbbuono", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opSubTotAbbuono(operatorCode, adjustmentAmount);
        }
        
        /// <summary>
        /// The percentage is a float, with the same precision limits as the department percentage
        /// methods.
        /// </summary>
        public virtual short opSubTotPercPlus(short operatorCode, float percentage) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSubTotPercPlus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opSubTotPercPlus(operatorCode, percentage);
        }
        
        public virtual short opSubTotPercMinus(short operatorCode, float percentage) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opSubTotPercMinus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opSubTotPercMinus(operatorCode, percentage);
        }
        
        /// <summary>
        /// Pairs a ticket type index with a decimal value. Neither is checked here.
        /// </summary>
        public virtual short opTicket(short operatorCode, short nTipoTicket, decimal valoreTicket) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opTicket", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opTicket(operatorCode, nTipoTicket, valoreTicket);
        }
        
        public virtual short opVoidTot(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opVoidTot", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opVoidTot(operatorCode);
        }
        
        /// <summary>
        /// The opXTot methods from here to opXTotOprGior take the operator code, and some also take
        /// a PLU code or a second operator number, all forwarded as shorts.
        /// </summary>
        public virtual short opXTotFinGior(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotFinGior", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opXTotFinGior(operatorCode);
        }
        
        public virtual short opXTotPLUGior(short operatorCode, short codPLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotPLUGior", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opXTotPLUGior(operatorCode, codPLU);
        }
        
        public virtual short opXTotPLUPer(short operatorCode, short codPLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotPLUPer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opXTotPLUPer(operatorCode, codPLU);
        }
        
        public virtual short opXTotFinPer(short operatorCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotFinPer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opXTotFinPer(operatorCode);
        }
        
        /// <summary>
        /// requiredOperator is a separate argument from operatorCode, so one operator code can be
        /// sent together with a different operator number.
        /// </summary>
        public virtual short opXTotOprGior(short operatorCode, short requiredOperator) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opXTotOprGior", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opXTotOprGior(operatorCode, requiredOperator);
        }
        
        /// <summary>
        /// Forwards a key number and a PLU code as given, with no check that either exists on the
        /// control.
        /// </summary>
        public virtual short opProgDirectPLUKey(short nPluKey, short codPLU) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opProgDirectPLUKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opProgDirectPLUKey(nPluKey, codPLU);
        }
        
        public virtual short opProgPS2Key(short pS2Key, short pS2Function) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("opProgPS2Key", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.opProgPS2Key(pS2Key, pS2Function);
        }
        
        /// <summary>
        /// lanParameterValue is passed as a string, whatever the parameter kind or IP version. Any
        /// parsing or validation happens in the control.
        /// </summary>
        public virtual short progLanConfiguration(short lanParameter, short ipVersion, string lanParameterValue) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("progLanConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.progLanConfiguration(lanParameter, ipVersion, lanParameterValue);
        }
    }
}
