using System;
using System.Reflection;
using System.Windows.Forms;
using Microsoft.Win32;

namespace AxMelreRa
{
    public partial class AxMivolixFPControl : AxHost
    {
        public virtual short progEmailConfiguration(short emailParameter, string emailParameterValue) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progEmailConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progEmailConfiguration(emailParameter, emailParameterValue);
            return RetVal;
        }
        public virtual short progScontrinoSicuroConfiguration(short scoSicuroParameter, string scoSicuroValue) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progScontrinoSicuroConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progScontrinoSicuroConfiguration(scoSicuroParameter, scoSicuroValue);
            return RetVal;
        }
        public virtual short progReceiptImageConfiguration(short receiptImageParameter, string receiptImageParameterValue) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progReceiptImageConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progReceiptImageConfiguration(receiptImageParameter, receiptImageParameterValue);
            return RetVal;
        }
        public virtual short progIntelligentConfiguration(short intelligentCategory, short intelligentIndex, string intelligentParameterValue) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progIntelligentConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progIntelligentConfiguration(intelligentCategory, intelligentIndex, intelligentParameterValue);
            return RetVal;
        }
        public virtual short progWebServerConfiguration(string webServerUserID, string webServerPassword, bool webServerSSLEnabled, bool webSocketEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progWebServerConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progWebServerConfiguration(webServerUserID, webServerPassword, webServerSSLEnabled, webSocketEnabled);
            return RetVal;
        }
        public virtual short progPHPConfiguration(bool pHPEnabled, MelreRa.enum_EPS_PHP_SCRIPT_TYPE pHPScriptType, string pHPScriptName) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progPHPConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progPHPConfiguration(pHPEnabled, pHPScriptType, pHPScriptName);
            return RetVal;
        }
        public virtual short progSambaConfiguration(bool sambaEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progSambaConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progSambaConfiguration(sambaEnabled);
            return RetVal;
        }
        public virtual short progUSBPenDriveConfiguration(bool uSBPenDriveEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progUSBPenDriveConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progUSBPenDriveConfiguration(uSBPenDriveEnabled);
            return RetVal;
        }
        public virtual short progGraphicFileConfiguration(MelreRa.enum_EPS_GRAPHIC_FILE_MODE graphicFileMode, short logoIndex) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progGraphicFileConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progGraphicFileConfiguration(graphicFileMode, logoIndex);
            return RetVal;
        }
        public virtual short progFPMateUpdateConfiguration(bool fPMateUpdateEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progFPMateUpdateConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progFPMateUpdateConfiguration(fPMateUpdateEnabled);
            return RetVal;
        }
        public virtual short progWebApplicationConfiguration(bool webApplicationEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progWebApplicationConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progWebApplicationConfiguration(webApplicationEnabled);
            return RetVal;
        }
        public virtual short progBackgroundProgramConfiguration(bool backgroundProgramEnabled, string backgroundProgramScriptName) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progBackgroundProgramConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progBackgroundProgramConfiguration(backgroundProgramEnabled, backgroundProgramScriptName);
            return RetVal;
        }
        public virtual short progReceiptJSONConfiguration(bool receiptJSONEnabled) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progReceiptJSONConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progReceiptJSONConfiguration(receiptJSONEnabled);
            return RetVal;
        }
        public virtual short progDeviceDataNotificationConfiguration(string dDNProgramName, short dDNPrefix, short dDNSuffix, string dDNOptions) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progDeviceDataNotificationConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progDeviceDataNotificationConfiguration(dDNProgramName, dDNPrefix, dDNSuffix, dDNOptions);
            return RetVal;
        }
        public virtual short progDeferredVATTable(short dateDD, short dateMM, short dateYYYY, bool ventilazione, float vatPercentage1, float vatPercentage2, float vatPercentage3, float vatPercentage4, float vatPercentage5, float vatPercentage6, float vatPercentage7, float vatPercentage8, float vatPercentage9) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progDeferredVATTable", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progDeferredVATTable(dateDD, dateMM, dateYYYY, ventilazione, vatPercentage1, vatPercentage2, vatPercentage3, vatPercentage4, vatPercentage5, vatPercentage6, vatPercentage7, vatPercentage8, vatPercentage9);
            return RetVal;
        }
        public virtual short progNatura(short numNatura, string naturaPrintSymbol, string naturaDesc, ref string naturaTXSymbol) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("progNatura", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.progNatura(numNatura, naturaPrintSymbol, naturaDesc, ref naturaTXSymbol);
            return RetVal;
        }
        public virtual short opProgSalesPromotionTable(short numPromotion, MelreRa.enumEPS_PROMO_TYPE typePromotion, short keyboardCode, string barcode, string description20, decimal price, short departmentCode, short codPLU, string dummyBytes) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgSalesPromotionTable", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgSalesPromotionTable(numPromotion, typePromotion, keyboardCode, barcode, description20, price, departmentCode, codPLU, dummyBytes);
            return RetVal;
        }
        public virtual short opProgCredCC(short nCartaCC, string description20) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgCredCC", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgCredCC(nCartaCC, description20);
            return RetVal;
        }
        public virtual short SetCategory(short catNumber, string description20) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetCategory", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.SetCategory(catNumber, description20);
            return RetVal;
        }
        public virtual short opProgContanteConDesc(short nContante, string description20) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgContanteConDesc", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgContanteConDesc(nContante, description20);
            return RetVal;
        }
        public virtual short opProgContanteConDescPredefinito(short nContante, decimal importo) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgContanteConDescPredefinito", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgContanteConDescPredefinito(nContante, importo);
            return RetVal;
        }
        public virtual short opProgDataOra(short dateDD, short dateMM, short dateYYYY, short timeHH, short timeMM) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgDataOra", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgDataOra(dateDD, dateMM, dateYYYY, timeHH, timeMM);
            return RetVal;
        }
        public virtual short opProgDatePeriodicalCheck(short dateDD, short dateMM, short dateYYYY) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgDatePeriodicalCheck", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgDatePeriodicalCheck(dateDD, dateMM, dateYYYY);
            return RetVal;
        }
        public virtual short opProgFlag(short flagIdx, short flagValue) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgFlag", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgFlag(flagIdx, flagValue);
            return RetVal;
        }
        public virtual short opProgOpr(short operatorCode, string description20, short codOprSegr, float percentage) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgOpr", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgOpr(operatorCode, description20, codOprSegr, percentage);
            return RetVal;
        }
        public virtual short opProgReparto(short departmentCode, string description20, decimal price1, decimal price2, decimal price3, short singleItem, short vatCode, decimal priceLimit, short printoutGroup, short goodsTypologyCollection, string measureUnit) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgReparto", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgReparto(departmentCode, description20, price1, price2, price3, singleItem, vatCode, priceLimit, printoutGroup, goodsTypologyCollection, measureUnit);
            return RetVal;
        }
        public virtual short opProgRigaInt(short headerRowIndex, string rowText) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgRigaInt", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgRigaInt(headerRowIndex, rowText);
            return RetVal;
        }
        public virtual short opProgTassa(short vatCode, float vatPercentage) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgTassa", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgTassa(vatCode, vatPercentage);
            return RetVal;
        }
        public virtual short opProgTicket(short nTipoTicket, string description20, decimal valoreTicket) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgTicket", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgTicket(nTipoTicket, description20, valoreTicket);
            return RetVal;
        }
        public virtual short opProgValuta(short currencyCode, string descValuta, double currencyChangeRate) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgValuta", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgValuta(currencyCode, descValuta, currencyChangeRate);
            return RetVal;
        }
        public virtual short opProgTipoRigaInt(short headerRowIndex, short rowFont) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgTipoRigaInt", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgTipoRigaInt(headerRowIndex, rowFont);
            return RetVal;
        }
        public virtual short SetInvoiceParameters(short invoiceNumber, short totalNumberOfLines, short totalNumberOfHeaderLines, bool printHeader, string taxExemptionDescription) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.SetInvoiceParameters(invoiceNumber, totalNumberOfLines, totalNumberOfHeaderLines, printHeader, taxExemptionDescription);
            return RetVal;
        }
        public virtual short opProgParFatt(short invoiceNumber, short totalNumberOfLines, short totalNumberOfHeaderLines, bool printHeader, string taxExemptionDescription) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgParFatt", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgParFatt(invoiceNumber, totalNumberOfLines, totalNumberOfHeaderLines, printHeader, taxExemptionDescription);
            return RetVal;
        }
        public virtual short SetInvoiceParametersExt(short invoiceNumber, short totalNumberOfLines, short totalNumberOfHeaderLines, bool printHeader, string taxExemptionDescription, string invoiceNumberExtension, short invoiceNumberExtensionPosition) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceParametersExt", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.SetInvoiceParametersExt(invoiceNumber, totalNumberOfLines, totalNumberOfHeaderLines, printHeader, taxExemptionDescription, invoiceNumberExtension, invoiceNumberExtensionPosition);
            return RetVal;
        }
        public virtual short SetFiscalDocParameters(short fiscalDocumentNumber, short totalNumberOfLines, short totalNumberOfHeaderLines, bool printHeader, bool defaultPrintInvoiceOrFiscalDoc) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetFiscalDocParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.SetFiscalDocParameters(fiscalDocumentNumber, totalNumberOfLines, totalNumberOfHeaderLines, printHeader, defaultPrintInvoiceOrFiscalDoc);
            return RetVal;
        }
        public virtual short SetInvoiceManagement(short operatorCode, short invoiceType, short operationType, decimal operationAmount, short vatIndex, decimal vatAmount, string spare1, string spare2) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceManagement", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.SetInvoiceManagement(operatorCode, invoiceType, operationType, operationAmount, vatIndex, vatAmount, spare1, spare2);
            return RetVal;
        }
        public virtual short FiscalDocumentRecord(short operatorCode, short invoiceType, decimal amount1, decimal vatAmount1, decimal grosAmount2, decimal vatAmount2, decimal grosAmount3, decimal vatAmount3, decimal grosAmount4, decimal vatAmount4, decimal grosAmount5, decimal vatAmount5, decimal grosAmount6, decimal vatAmount6, decimal adjustmentAmount, short adjustmentType, string spare) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("FiscalDocumentRecord", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.FiscalDocumentRecord(operatorCode, invoiceType, amount1, vatAmount1, grosAmount2, vatAmount2, grosAmount3, vatAmount3, grosAmount4, vatAmount4, grosAmount5, vatAmount5, grosAmount6, vatAmount6, adjustmentAmount, adjustmentType, spare);
            return RetVal;
        }
        public virtual short UpdateTaxTotals(short operatorCode, decimal grosAmount1, decimal vatAmount1, decimal grosAmount2, decimal vatAmount2, decimal grosAmount3, decimal vatAmount3, decimal grosAmount4, decimal vatAmount4, decimal grosAmount5, decimal vatAmount5, decimal grosAmount6, decimal vatAmount6) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("UpdateTaxTotals", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.UpdateTaxTotals(operatorCode, grosAmount1, vatAmount1, grosAmount2, vatAmount2, grosAmount3, vatAmount3, grosAmount4, vatAmount4, grosAmount5, vatAmount5, grosAmount6, vatAmount6);
            return RetVal;
        }
        public virtual short SetInvoiceTrailerLine(short trailerLineNumber, string trailerLineDescription) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceTrailerLine", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.SetInvoiceTrailerLine(trailerLineNumber, trailerLineDescription);
            return RetVal;
        }
        public virtual short GetInvoiceTrailerLine(short trailerLineNumber) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetInvoiceTrailerLine", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.GetInvoiceTrailerLine(trailerLineNumber);
            return RetVal;
        }
        public virtual short SetInvoiceCustomerHeaderLine(short operatorCode, short rowIndex, short rowFont, string rowText) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceCustomerHeaderLine", AxHost.ActiveXInvokeKind.MethodInvoke);

            object[] args = new object[5];
            args[0] = operatorCode;
            args[1] = rowIndex;
            args[2] = rowFont;
            args[3] = rowText;
            args[4] = "";

            Type types = typeof(MelreRa._MivolixFPControl);
            MethodInfo InvMethod = types.GetMethod("SetInvoiceCustomerHeaderLine");
            
            short RetVal = (short)InvMethod.Invoke(ocx, args); 
            return RetVal;
        }
        public virtual short SetInvoiceCustomerHeaderLine(short operatorCode, short rowIndex, short rowFont, string rowText, string extra) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("SetInvoiceCustomerHeaderLine", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.SetInvoiceCustomerHeaderLine(operatorCode, rowIndex, rowFont, rowText, extra);
            return RetVal;
        }
        public virtual short AdditionalFiscalDocumentHeader(short operatorCode, MelreRa.enumEPS_ADDITIONAL_FISCAL_DOCUMENT_HEADER_LOCATION additionalHeaderLocation, short rowIndex, short rowFont, string rowText) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("AdditionalFiscalDocumentHeader", AxHost.ActiveXInvokeKind.MethodInvoke);

            object[] args = new object[6];
            args[0] = operatorCode;
            args[1] = additionalHeaderLocation;
            args[2] = rowIndex;
            args[3] = rowFont;
            args[4] = rowText;
            args[5] = "";

            Type types = typeof(MelreRa._MivolixFPControl);
            MethodInfo InvMethod = types.GetMethod("AdditionalFiscalDocumentHeader");
            
            short RetVal = (short)InvMethod.Invoke(ocx, args);
            return RetVal;
        }
        public virtual short AdditionalFiscalDocumentHeader(short operatorCode, MelreRa.enumEPS_ADDITIONAL_FISCAL_DOCUMENT_HEADER_LOCATION additionalHeaderLocation, short rowIndex, short rowFont, string rowText, string extra) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("AdditionalFiscalDocumentHeader", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.AdditionalFiscalDocumentHeader(operatorCode, additionalHeaderLocation, rowIndex, rowFont, rowText, extra);
            return RetVal;
        }
        public virtual short opProgMatricolaFiscale(short operatorCode, string matricolaFiscale) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opProgMatricolaFiscale", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opProgMatricolaFiscale(operatorCode, matricolaFiscale);
            return RetVal;
        }
        public virtual short opResetPrinter(short operatorCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opResetPrinter", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opResetPrinter(operatorCode);
            return RetVal;
        }
        public virtual short opReadRigaInt(short headerRowIndex) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadRigaInt", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadRigaInt(headerRowIndex);
            return RetVal;
        }
        public virtual short opReadConf(short confIdx) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadConf", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadConf(confIdx);
            return RetVal;
        }
        public virtual short opReadCredCC(short nCartaCC) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadCredCC", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadCredCC(nCartaCC);
            return RetVal;
        }
        public virtual short ReadCategory(short catNumber) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("ReadCategory", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.ReadCategory(catNumber);
            return RetVal;
        }
        public virtual short opReadDataOra() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadDataOra", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadDataOra();
            return RetVal;
        }
        public virtual short opReadDatePeriodicalCheck() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadDatePeriodicalCheck", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadDatePeriodicalCheck();
            return RetVal;
        }
        public virtual short opReadFlag(short flagIdx) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadFlag", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadFlag(flagIdx);
            return RetVal;
        }
        public virtual short opReadGranTotale() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadGranTotale", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadGranTotale();
            return RetVal;
        }
        public virtual short GetGrandTotal(short grandTotalCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetGrandTotal", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.GetGrandTotal(grandTotalCode, (short)0);
            return RetVal;
        }
        public virtual short GetGrandTotal(short grandTotalCode, short spare) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetGrandTotal", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.GetGrandTotal(grandTotalCode, spare);
            return RetVal;
        }
        public virtual short opReadMatrFisc(short operatorCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadMatrFisc", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadMatrFisc(operatorCode);
            return RetVal;
        }
        public virtual short opReadMaintenanceCounter(MelreRa.enum_EPS_MAINTENANCE_COUNTER counterType) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadMaintenanceCounter", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadMaintenanceCounter(counterType, false);
            return RetVal;
        }
        public virtual short opReadMaintenanceCounter(MelreRa.enum_EPS_MAINTENANCE_COUNTER counterType, bool resetCounter) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadMaintenanceCounter", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadMaintenanceCounter(counterType, resetCounter);
            return RetVal;
        }
        public virtual short opReadOpr(short operatorCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadOpr", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadOpr(operatorCode);
            return RetVal;
        }
        public virtual short GetInvoiceParameters() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetInvoiceParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.GetInvoiceParameters();
            return RetVal;
        }
        public virtual short opReadParFatt() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadParFatt", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadParFatt();
            return RetVal;
        }
        public virtual short GetFiscalDocParameters() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetFiscalDocParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.GetFiscalDocParameters();
            return RetVal;
        }
        public virtual short opReadPLUTable(short codPLU) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opReadPLUTable", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opReadPLUTable(codPLU);
            return RetVal;
        }
        public virtual string GetLastErrorDescription(short errorLevel, int errorCode) {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("GetLastErrorDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            string RetVal = ocx.GetLastErrorDescription(errorLevel, errorCode);
            return RetVal;
        }
        public virtual short opClientServerMode() {
            if( ocx == null )
                throw new AxHost.InvalidActiveXStateException("opClientServerMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            short RetVal = ocx.opClientServerMode();
            return RetVal;
        }
    }
}
