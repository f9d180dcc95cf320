using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using MelreRa;

namespace AxMelreRa
{
    /// <summary>
    /// This class contains all the ActiveX control members. It loads the control, retrieves its
    /// methods and properties accordingly.
    /// </summary>
    /// <remarks>It represents the ActiveX control itself, not the events that it raises.</remarks>
    public partial class AxMivolixFPControl : AxHost
    {
        /// <summary>
        /// This method is used to read/interrogate the status of a particular electronic
        /// fiscal/ mandatory printout/commercial document, sent with function DC07Sync (Se: External
        /// inventory documents - RT Type e-VAT Receipt) or DC08Sync (Se: Sales Documents, RT e-VAT
        /// Receipt Type). The document status can be read only within two days from the
        /// electronic fiscal document/mandatory printout/commercial doc sending, using the
        /// two-dates Z Report function.
        /// </summary>
        /// <param name="tillId">Type: string - Length 4 characters. [IN]. Printer ID (Se: Appendix
        /// A.2.4 - TillID in Excise Department Reference Table). The number of characters of
        /// this parameter must be equal to 4. If the retailer has welcome staring numbers less
        /// than 4, zero digits will be added on the left side.</param>
        /// <param name="zReportNumber">Type: short - [IN]. Progressive number of the printer
        /// Daily Z Report.</param>
        /// <param name="fiscalDocumentNumber">Type: short - [IN]. Fiscal document, mandatory
        /// printout or commercial document progressive number.</param>
        /// <param name="dateDD">Type: short - [IN]D. Fiscal document, mandatory printout or
        /// commercial document date</param>
        /// <param name="dateMM">Type: short - [IN]M. Fiscal document, mandatory printout or
        /// commercial document date.</param>
        /// <param name="dateYY">Type: short - [IN]Y. Fiscal document, mandatory printout or
        /// commercial document date.</param>
        /// <param name="documentType">Type: short - [IN].: 7 for Sales document/commercial
        /// document. 8 for External Inventory Documents / Mandatory Printouts.</param>
        /// <param name="spare">Type: string - Reserved for future use.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the function;
        /// 3 Missing data inside the request.</returns>
        public virtual short readEReceiptDocStatus(string tillId, System.Int16 zReportNumber, System.Int16 fiscalDocumentNumber, System.Int16 dateDD, System.Int16 dateMM, System.Int16 dateYY, System.Int16 documentType, string spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("readEReceiptDocStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.readEReceiptDocStatus(tillId, zReportNumber, fiscalDocumentNumber, dateDD, dateMM, dateYY, documentType, spare);
            }
        }

        /// <summary>
        /// This method is used to remove a sales or returns session warning.
        /// </summary>
        /// <returns>Type: Object. Function outcome: 0 Success; -1 Machine not ready for the
        /// function.</returns>
        public virtual System.Object resetUserControl()
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("resetUserControl", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.resetUserControl();
            }
        }

        /// <summary>
        /// This method is used to clear the alert requesting to take off the duplicate
        /// receipt.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. Operator code.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request.</returns>
        public virtual short printDuplicateReceipt(System.Int16 operatorCode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("printDuplicateReceipt", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.printDuplicateReceipt(operatorCode);
            }
        }

        /// <summary>
        /// This method is used to print/record the Business Entity's Fiscal Code in a sales or
        /// returns session.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to
        /// 999.</param>
        /// <param name="businessTaxCode">Type: string [In]. Length: 16 chars. Business's tax
        /// code. Can be an alphanumeric code. Corresponding to the Business Entity's Fiscal
        /// Code.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short PrintRecBusinessTaxCode(System.Int16 operatorCode, string businessTaxCode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecBusinessTaxCode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.PrintRecBusinessTaxCode(operatorCode, businessTaxCode);
            }
        }

        /// <summary>
        /// This method is used to print/record the tax identification number of the
        /// business/professional/partner, in a sales or returns session.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        /// </param>
        /// <param name="businessTaxId">Type: string [In]. Length: 16 chars. Business law code: it
        /// can be an alphanumunerical code. Corresponding to the party VAT number.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short PrintRecBusinessTaxId(System.Int16 operatorCode, string businessTaxId)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecBusinessTaxId", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.PrintRecBusinessTaxId(operatorCode, businessTaxId);
            }
        }

        /// <summary>
        /// This method is used to print/record the Client Entity Fiscal Code in a sales or
        /// returns session.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        /// </param>
        /// <param name="personalTaxCode">Type: string [In]. Length: 16 chars. Client entity
        /// fiscal code ; it can be an alphanumerical code. Corresponding to the client entity
        /// fiscal code.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short PrintRecPersonalTaxCode(System.Int16 operatorCode, string personalTaxCode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecPersonalTaxCode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.PrintRecPersonalTaxCode(operatorCode, personalTaxCode);
            }
        }

        /// <summary>
        /// This method is used to print/record the identification number in a sales or returns
        /// session.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        /// </param>
        /// <param name="personalTaxId">Type: string [In]. Length: 28 chars. Identification
        /// number.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short PrintRecPersonalTaxId(System.Int16 operatorCode, string personalTaxId)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecPersonalTaxId", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.PrintRecPersonalTaxId(operatorCode, personalTaxId);
            }
        }

        /// <summary>
        /// This method is used to add/subtract a percentage or an amount on the subtotal of the
        /// currently opened sales or returns session.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        /// </param>
        /// <param name="description32">Type: string [In]. Length: 32 chars. Item description. When
        /// you are doing a percentage adjustment, the description string can only be empty
        /// ;latin standard alfanumeric characters admitted.</param>
        /// <param name="adjustmentAmount">Type: double [In]. Adjustment amount, it can be
        /// negative.</param>
        /// <param name="adjustmentKind">Type: short [In]. Value: 1 (The sale is an adjustment at
        /// value); 2 (the sale is an adjustment at percentage).</param>
        /// <param name="textAlignment">Type: enumEPS_ALIGNLIGHT [In]. Values can be
        /// EPS_LEFTMIDDLE, EPS_CENTERMIDDLE or EPS_RIGHTMIDDLE:Mandatory if you are doing an
        /// adjustment at value ;if you are doing a percentage adjustment, it can be
        /// EPS_LEFTMIDDLE or not specified.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 15 amount over maximum capacity.</returns>
        public virtual short PrintRecSubtotalAdjustment(System.Int16 operatorCode, string description32, decimal adjustmentAmount, System.Int16 adjustmentKind, MelreRa.enumEPS_ALIGNLIGHT textAlignment)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecSubtotalAdjustment", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.PrintRecSubtotalAdjustment(operatorCode, description32, adjustmentAmount, adjustmentKind, textAlignment);
            }
        }

        /// <summary>
        /// [Overload 1 of 2]
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="description32">Type: string [In]. Length: 32 chars. It contains the
        /// description of a modifier, latin standard alphanumerics characters. The value of
        /// this parameter must not be empty/missing.</param>
        /// <param name="price">Type: decimal [In]. It can be negative.</param>
        /// <param name="modifierType">Type: enum_EPS_MODIFIER_TYPE [In].</param>
        /// <param name="departmentCode">Type: short [In]. 99 or less.</param>
        /// <param name="textAlignment">Type: enumEPS_ALIGNLIGHT [In]. Can assume one of the
        /// following values (EPS_LEFTMIDDLE, EPS_CENTERMIDDLE, EPS_RIGHTMIDDLE), Mandatory
        /// when (modifierType) is equal to EPS_VALUE_MOD_COST or EPS_VALUE_MOD_DISCOUNT.
        /// Optional when (modifierType) is equal to EPS_PERCENTAGE_MOD_COST,
        /// EPS_PERCENTAGE_MOD_DISCOUNT, EPS_ABOLISHMENT_TOTAL, EPS_ABOLISHMENT_PARTIAL,
        /// EPS_DUPLICATE_RECEIPT, EPS_DRAWER_OPENING and EPS_RECEIPT_TRAIL.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode) wrong; 15 The value of (price) is over the maximum
        /// capacity.</returns>
        public virtual short opRepartoModificatoreLight(System.Int16 operatorCode, string description32, decimal price, enum_EPS_MODIFIER_TYPE modifierType, System.Int16 departmentCode, enumEPS_ALIGNLIGHT textAlignment)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opRepartoModificatoreLight", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { operatorCode, description32, price, modifierType, departmentCode, textAlignment, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opRepartoModificatoreLight");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="description32">Type: string [In]. Length: 32 chars. It contains the
        /// description of a modifier, latin standard alphanumerics characters. The value of
        /// this parameter must not be empty/missing.</param>
        /// <param name="price">Type: decimal [In]. It can be negative.</param>
        /// <param name="modifierType">Type: enum_EPS_MODIFIER_TYPE [In].</param>
        /// <param name="departmentCode">Type: short [In]. 99 or less.</param>
        /// <param name="textAlignment">Type: enumEPS_ALIGNLIGHT [In]. Can assume one of the
        /// following values (EPS_LEFTMIDDLE, EPS_CENTERMIDDLE, EPS_RIGHTMIDDLE), Mandatory
        /// when (modifierType) is equal to EPS_VALUE_MOD_COST or EPS_VALUE_MOD_DISCOUNT.
        /// Optional when (modifierType) is equal to EPS_PERCENTAGE_MOD_COST,
        /// EPS_PERCENTAGE_MOD_DISCOUNT, EPS_ABOLISHMENT_TOTAL, EPS_ABOLISHMENT_PARTIAL,
        /// EPS_DUPLICATE_RECEIPT, EPS_DRAWER_OPENING and EPS_RECEIPT_TRAIL.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode) wrong; 15 The value of (price) is over the maximum
        /// capacity.</returns>
        public virtual short opRepartoModificatoreLight(System.Int16 operatorCode, string description32, decimal price, enum_EPS_MODIFIER_TYPE modifierType, System.Int16 departmentCode, enumEPS_ALIGNLIGHT textAlignment, string spare)
        {

            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opRepartoModificatoreLight", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opRepartoModificatoreLight(operatorCode, description32, price, modifierType, departmentCode, textAlignment, spare);
            }
        }

        /// <summary>
        /// This method is used to print/record a shop modifier's row in a sales or returns
        /// session.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="description32">Type: string [In]. Length: 32 chars. It contains the
        /// description of a modifier, latin standard alphanumerics characters. The value of
        /// this parameter must not be empty/missing.</param>
        /// <param name="price">Type: decimal [In]. It can be negative.</param>
        /// <param name="modifierType">Type: enum_EPS_MODIFIER_TYPE [In].</param>
        /// <param name="departmentCode">Type: short [In]. 99 or less.</param>
        /// <param name="textAlignment">Type: enumEPS_ALIGNLIGHT [In]. Can assume one of the
        /// following values (EPS_LEFTMIDDLE, EPS_CENTERMIDDLE, EPS_RIGHTMIDDLE), Mandatory
        /// when (modifierType) is equal to EPS_VALUE_MOD_COST or EPS_VALUE_MOD_DISCOUNT.
        /// Optional when (modifierType) is equal to EPS_PERCENTAGE_MOD_COST,
        /// EPS_PERCENTAGE_MOD_DISCOUNT, EPS_ABOLISHMENT_TOTAL, EPS_ABOLISHMENT_PARTIAL,
        /// EPS_DUPLICATE_RECEIPT, EPS_DRAWER_OPENING and EPS_RECEIPT_TRAIL.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode) wrong; 15 The value of (price) is over the maximum
        /// capacity.</returns>
        public virtual short PrintRecModifier(System.Int16 operatorCode, string description32, decimal price, enum_EPS_MODIFIER_TYPE modifierType, System.Int16 departmentCode, enumEPS_ALIGNLIGHT textAlignment)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecModifier", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { operatorCode, description32, price, modifierType, departmentCode, textAlignment, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("PrintRecModifier");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="description32">Type: string [In]. Length: 32 chars. It contains the
        /// description of a modifier, latin standard alphanumerics characters. The value of
        /// this parameter must not be empty/missing.</param>
        /// <param name="price">Type: decimal [In]. It can be negative.</param>
        /// <param name="modifierType">Type: enum_EPS_MODIFIER_TYPE [In].</param>
        /// <param name="departmentCode">Type: short [In]. 99 or less.</param>
        /// <param name="textAlignment">Type: enumEPS_ALIGNLIGHT [In]. Can assume one of the
        /// following values (EPS_LEFTMIDDLE, EPS_CENTERMIDDLE, EPS_RIGHTMIDDLE), Mandatory
        /// when (modifierType) is equal to EPS_VALUE_MOD_COST or EPS_VALUE_MOD_DISCOUNT.
        /// Optional when (modifierType) is equal to EPS_PERCENTAGE_MOD_COST,
        /// EPS_PERCENTAGE_MOD_DISCOUNT, EPS_ABOLISHMENT_TOTAL, EPS_ABOLISHMENT_PARTIAL,
        /// EPS_DUPLICATE_RECEIPT, EPS_DRAWER_OPENING and EPS_RECEIPT_TRAIL.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode) wrong; 15 The value of (price) is over the maximum
        /// capacity.</returns>
        public virtual short PrintRecModifier(System.Int16 operatorCode, string description32, decimal price, enum_EPS_MODIFIER_TYPE modifierType, System.Int16 departmentCode, enumEPS_ALIGNLIGHT textAlignment, string spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecModifier", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.PrintRecModifier(operatorCode, description32, price, modifierType, departmentCode, textAlignment, spare);
            }
        }

        /// <summary>
        /// This method is used to check the status of the queue of lottery receipts not yet sent to
        /// be approved by AdE and of the most recent batch sent to be approved by AdE.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="tillId">Type: string [In]. Length: 6 chars. Printer ID of the cash
        /// register.</param>
        /// <param name="zReportNumber">Type: short [In]. From 1 to 9999.</param>
        /// <param name="dateDD">Type: short [In].</param>
        /// <param name="dateMM">Type: short [In].</param>
        /// <param name="dateYY">Type: short [In].</param>
        /// <param name="requestType">Type: string [In]. Length: 1 char. Request type (Valid
        /// values: N Daily totals; after the Z closure C Current totals; before the Z closure).
        /// </param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value is invalid.</returns>
        public virtual short readLotteryQueueAndTransmissionStatus(System.Int16 operatorCode, string tillId, System.Int16 zReportNumber, System.Int16 dateDD, System.Int16 dateMM, System.Int16 dateYY, string requestType)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("readLotteryQueueAndTransmissionStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            object[] methodParams = new object[] { operatorCode, tillId, zReportNumber, dateDD, dateMM, dateYY, requestType, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("readLotteryQueueAndTransmissionStatus");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="tillId">Type: string [In]. Length: 6 chars. Printer ID of the cash
        /// register.</param>
        /// <param name="zReportNumber">Type: short [In]. From 1 to 9999.</param>
        /// <param name="dateDD">Type: short [In].</param>
        /// <param name="dateMM">Type: short [In].</param>
        /// <param name="dateYY">Type: short [In].</param>
        /// <param name="requestType">Type: string [In]. Length: 1 char. Request type (Valid
        /// values: N Daily totals; after the Z closure C Current totals; before the Z closure).
        /// </param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value is invalid.</returns>
        public virtual short readLotteryQueueAndTransmissionStatus(System.Int16 operatorCode, string tillId, System.Int16 zReportNumber, System.Int16 dateDD, System.Int16 dateMM, System.Int16 dateYY, string requestType, string spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("readLotteryQueueAndTransmissionStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.readLotteryQueueAndTransmissionStatus(operatorCode, tillId, zReportNumber, dateDD, dateMM, dateYY, requestType, spare);
            }
        }

        /// <summary>
        /// This method is used to retrieve the Lottery codes associated with the last finalized
        /// sale.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="codiceLotteria">Type: string [Out]. Length: 60 chars. Lottery code.
        /// Sequential list of ten 6-digit numbers.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 16 Last transaction not available.</returns>
        public virtual short opCodLotteria(System.Int16 operatorCode, string codiceLotteria)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opCodLotteria", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { operatorCode, codiceLotteria, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opCodLotteria");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="codiceLotteria">Type: string [Out]. Length: 60 chars. Lottery code.
        /// Sequential list of ten 6-digit numbers.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 16 Last transaction not available.</returns>
        public virtual short opCodLotteria(System.Int16 operatorCode, string codiceLotteria, string spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opCodLotteria", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opCodLotteria(operatorCode, codiceLotteria, spare);
            }
        }

        /// <summary>
        /// This method is used to print/record the lottery code (big client) in a sales or returns
        /// session.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="lotteryCode">Type: string [Out]. Length: 60 chars. This parameter is the
        /// comma-separated list of the large customer's lottery codes. For each lottery code,
        /// a line is added to the receipt. The function does not have lists with more than
        /// five elements.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short PrintRecLotteryCode(System.Int16 operatorCode, string lotteryCode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecLotteryCode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { operatorCode, lotteryCode, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("PrintRecLotteryCode");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="lotteryCode">Type: string [Out]. Length: 60 chars. This parameter is the
        /// comma-separated list of the large customer's lottery codes. For each lottery code,
        /// a line is added to the receipt. The function does not have lists with more than
        /// five elements.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short PrintRecLotteryCode(System.Int16 operatorCode, string lotteryCode, string spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecLotteryCode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.PrintRecLotteryCode(operatorCode, lotteryCode, spare);
            }
        }

        /// <summary>
        /// This method is used to print/record the lottery code.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="lotteryId">Type: string [In]. Length: 8 chars. Lottery ID code. Not
        /// existing account: id = not existing. Existing but not registered user: id = not
        /// validated. Not validatable user: id = not validatable.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short PrintRecLotteryId(System.Int16 operatorCode, string lotteryId)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecLotteryId", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { operatorCode, lotteryId, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("PrintRecLotteryId");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <param name="lotteryId">Type: string [In]. Length: 8 chars. Lottery ID code. Not
        /// existing account: id = not existing. Existing but not registered user: id = not
        /// validated. Not validatable user: id = not validatable.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short PrintRecLotteryId(System.Int16 operatorCode, string lotteryId, string spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PrintRecLotteryId", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.PrintRecLotteryId(operatorCode, lotteryId, spare);
            }
        }

        /// <summary>
        /// This method is used to read the daily or permanent Operator Financial Totals.
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="requiredOperator">Type: short [In-Out]. From 1 to 999 (0 = all operators or
        /// last operator accessed).</param>
        /// <returns>Type: Object. Function outcome: 0 Success; -1 Machine not ready for the function;
        /// 3 Missing data inside the request; 11 Parameter value not valid / Unmodifiable;
        /// 12(requiredOperator) not defined.</returns>
        public virtual System.Object opReadTotaleFinanziarioOperatori(enumEPS_PERIODO period, ref System.Int16 requiredOperator)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioOperatori", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioOperatori(period, ref requiredOperator);
            }
        }

        /// <summary>
        /// This method is used to read the current or permanent general daily totals in a group.
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="departmentCode">Type: short [In]. From 1 to 2.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode) not defined.</returns>
        public virtual short opReadTotaleFinanziarioRepartoAcconti(enumEPS_PERIODO period, System.Int16 departmentCode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioRepartoAcconti", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioRepartoAcconti(period, departmentCode);
            }
        }

        /// <summary>
        /// This method is used to read the current or permanent general daily totals in a group.
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="departmentCode">Type: short [In]. From 1 to 2.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode) not defined.</returns>
        public virtual short opReadTotaleFinanziarioRepartoOmaggi(enumEPS_PERIODO period, System.Int16 departmentCode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioRepartoOmaggi", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioRepartoOmaggi(period, departmentCode);
            }
        }

        /// <summary>
        /// This method is used to read the current or permanent general daily totals in a group.
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="departmentCode">Type: short [In]. From 69 to 70.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode) not defined.</returns>
        public virtual short opReadTotaleFinanziarioRepartoBuoniMonouso(enumEPS_PERIODO period, System.Int16 departmentCode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioRepartoBuoniMonouso", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioRepartoBuoniMonouso(period, departmentCode);
            }
        }

        /// <summary>
        /// This method is used to read the current or permanent general daily totals or not
        /// collected pending totals (deferred).
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="notPaidCounterType">Type: enum_EPS_NOT_PAID_COUNTER_TYPE [In].</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadTotaleFinanziarioNonRiscossiByType(enumEPS_PERIODO period, enum_EPS_NOT_PAID_COUNTER_TYPE notPaidCounterType)
        {
            // Reserved For Future.
            System.Int16 spare = 0;

            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioNonRiscossiByType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioNonRiscossiByType(period, notPaidCounterType, spare);
            }
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="notPaidCounterType">Type: enum_EPS_NOT_PAID_COUNTER_TYPE [In].</param>
        /// <param name="spare">Type: short [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadTotaleFinanziarioNonRiscossiByType(enumEPS_PERIODO period, enum_EPS_NOT_PAID_COUNTER_TYPE notPaidCounterType, System.Int16 spare)
        {

            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioNonRiscossiByType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioNonRiscossiByType(period, notPaidCounterType, spare);
            }
        }

        /// <summary>
        /// This method is used to read daily or permanent totals of payable generic discount.
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadTotaleFinanziarioScontiAPagareGenerici(enumEPS_PERIODO period)
        {
            // Reserved For Future.
            System.Int16 spare = 0;

            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioScontiAPagareGenerici", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioScontiAPagareGenerici(period, spare);
            }
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="spare">Type: short [In]. Reserved for future use.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadTotaleFinanziarioScontiAPagareGenerici(enumEPS_PERIODO period, System.Int16 spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioScontiAPagareGenerici", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioScontiAPagareGenerici(period, spare);
            }
        }

        /// <summary>
        /// This method is used to read daily or permanent totals of payable multi-use discounts.
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadTotaleFinanziarioScontiAPagareMultiuso(enumEPS_PERIODO period)
        {
            // Reserved For Future.
            System.Int16 spare = 0;

            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioScontiAPagareMultiuso", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioScontiAPagareMultiuso(period, spare);
            }
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="spare">Type: short [In]. Reserved for future use.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 12 (period) not defined.</returns>
        public virtual short opReadTotaleFinanziarioScontiAPagareMultiuso(enumEPS_PERIODO period, System.Int16 spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioScontiAPagareMultiuso", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioScontiAPagareMultiuso(period, spare);
            }
        }

        /// <summary>
        /// This command is used to read rounding totals to defects for the day or permanent.
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadTotaleFinanziarioArrotondamentiPerDifetto(MelreRa.enumEPS_PERIODO period)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioArrotondamentiPerDifetto", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { period, (short)0 };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opReadTotaleFinanziarioArrotondamentiPerDifetto");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="spare">Type: short [In]. Reserved for future use.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadTotaleFinanziarioArrotondamentiPerDifetto(MelreRa.enumEPS_PERIODO period, System.Int16 spare)
        {

            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioArrotondamentiPerDifetto", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioArrotondamentiPerDifetto(period, spare);
            }
        }

        /// <summary>
        /// This command is used to read rounding totals in excess for the day or permanent.
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadTotaleFinanziarioArrotondamentiPerEccesso(MelreRa.enumEPS_PERIODO period)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioArrotondamentiPerEccesso", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { period, (short)0 };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opReadTotaleFinanziarioArrotondamentiPerEccesso");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="period">Type: enumEPS_PERIODO [In]. Values can be EPS_DALL or EPS_PERM.
        ///</param>
        /// <param name="spare">Type: short [In]. Reserved for future use.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadTotaleFinanziarioArrotondamentiPerEccesso(MelreRa.enumEPS_PERIODO period, System.Int16 spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioArrotondamentiPerEccesso", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadTotaleFinanziarioArrotondamentiPerEccesso(period, spare);
            }
        }

        /// <summary>
        /// This method is used to read last total register fiscal memory serial printer. The
        /// calculation of the registers of the last total is performed only when the function
        /// is called.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short opReadRTMatrFisc(System.Int16 operatorCode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opReadRTMatrFisc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opReadRTMatrFisc(operatorCode);
            }
        }

        /// <summary>
        /// This method is used to read the manufacturing serial number of the printer fiscal
        /// memory.
        /// </summary>
        /// <param name="operatorCode">Type: short [In]. The current operator code. From 1 to 999.
        ///</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short GetFiscalManufacturingRTSerialNumber(System.Int16 operatorCode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetFiscalManufacturingRTSerialNumber", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.GetFiscalManufacturingRTSerialNumber(operatorCode);
            }
        }

        /// <summary>
        /// This method is used to program the extended parameters of the departments.
        /// </summary>
        /// <param name="departmentCode">Type: short [In]. From 1 to 99.</param>
        /// <param name="description20">Type: string [In]. Length: 20 chars. It contains the
        /// description of a department, extended alphanumerics characters ( latin software).
        /// The value of this parameter cannot be an empty string.</param>
        /// <param name="price1">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="price2">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="price3">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="singleItem">Type: short [In]. Value: 1 (Unique item) or 2 (Open
        /// department).</param>
        /// <param name="vatCode">Type: short [In]. From 1 to 4.</param>
        /// <param name="priceLimit">Type: decimal [In]. Limit to department sales per single item.
        /// Max 8 integers and 2 decimal digits.</param>
        /// <param name="printoutGroup">Type: short [In]. From 1 to 2.</param>
        /// <param name="goodsTypologyCollection">Type: short [In]. From 1 to 3.</param>
        /// <param name="measureUnit">Type: string [In]. Length: 6 chars. Merchandise unit of
        /// measure (See: Appendix A.2.18 - Measurement units).</param>
        /// <param name="salesType">Type: enum_EPS_SALES_TYPE [In]. Values can be
        /// EPS_RETAIL_SALE, EPS_PACKAGED_GOODS_SALE, EPS_FRESH_SALE, EPS_FRESH_SALE_3CHAR,
        /// EPS_OTHER_SALE, EPS_OTHER_SALE_3CHAR.</param>
        /// <param name="departmentMode">Type: enum_EPS_DEPT_MODE [In]. Values can be
        /// EPS_DEPARTMENT_MODE (Department mode) or EPS_DEPARTMENT_SAVED_MODE (Department
        /// Saved mode).</param>
        /// <param name="aTECOIndex">Type: short [In]. Number ranging 1 to 5 indicating the row
        /// of the Ateco vector associated with the department.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode), (vatCode) or (printoutGroup) wrong.</returns>
        public virtual short opProgRepartoEsteso(System.Int16 departmentCode, string description20, decimal price1, decimal price2, decimal price3, System.Int16 singleItem, System.Int16 vatCode, decimal priceLimit, System.Int16 printoutGroup, System.Int16 goodsTypologyCollection, string measureUnit, enum_EPS_SALES_TYPE salesType, enum_EPS_DEPT_MODE departmentMode, System.Int16 aTECOIndex)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opProgRepartoEsteso", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { departmentCode, description20, price1, price2, price3, singleItem, vatCode, priceLimit, printoutGroup, goodsTypologyCollection, measureUnit, salesType, departmentMode, aTECOIndex, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("opProgRepartoEsteso");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="departmentCode">Type: short [In]. From 1 to 99.</param>
        /// <param name="description20">Type: string [In]. Length: 20 chars. It contains the
        /// description of a department, extended alphanumerics characters ( latin software).
        /// The value of this parameter cannot be an empty string.</param>
        /// <param name="price1">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="price2">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="price3">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="singleItem">Type: short [In]. Value: 1 (Unique item) or 2 (Open
        /// department).</param>
        /// <param name="vatCode">Type: short [In]. From 1 to 4.</param>
        /// <param name="priceLimit">Type: decimal [In]. Limit to department sales per single item.
        /// Max 8 integers and 2 decimal digits.</param>
        /// <param name="printoutGroup">Type: short [In]. From 1 to 2.</param>
        /// <param name="goodsTypologyCollection">Type: short [In]. From 1 to 3.</param>
        /// <param name="measureUnit">Type: string [In]. Length: 6 chars. Merchandise unit of
        /// measure (See: Appendix A.2.18 - Measurement units).</param>
        /// <param name="salesType">Type: enum_EPS_SALES_TYPE [In]. Values can be
        /// EPS_RETAIL_SALE, EPS_PACKAGED_GOODS_SALE, EPS_FRESH_SALE, EPS_FRESH_SALE_3CHAR,
        /// EPS_OTHER_SALE, EPS_OTHER_SALE_3CHAR.</param>
        /// <param name="departmentMode">Type: enum_EPS_DEPT_MODE [In]. Values can be
        /// EPS_DEPARTMENT_MODE (Department mode) or EPS_DEPARTMENT_SAVED_MODE (Department
        /// Saved mode).</param>
        /// <param name="aTECOIndex">Type: short [In]. Number ranging 1 to 5 indicating the row
        /// of the Ateco vector associated with the department.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode), (vatCode) or (printoutGroup) wrong.</returns>
        public virtual short opProgRepartoEsteso(System.Int16 departmentCode, string description20, decimal price1, decimal price2, decimal price3, System.Int16 singleItem, System.Int16 vatCode, decimal priceLimit, System.Int16 printoutGroup, System.Int16 goodsTypologyCollection, string measureUnit, enum_EPS_SALES_TYPE salesType, enum_EPS_DEPT_MODE departmentMode, System.Int16 aTECOIndex, string spare)
        {

            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("opProgRepartoEsteso", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.opProgRepartoEsteso(departmentCode, description20, price1, price2, price3, singleItem, vatCode, priceLimit, printoutGroup, goodsTypologyCollection, measureUnit, salesType, departmentMode, aTECOIndex, spare);
            }
        }

        /// <summary>
        /// This method is used to program the extended parameters of the departments.
        /// </summary>
        /// <param name="departmentCode">Type: short [In]. From 1 to 99.</param>
        /// <param name="description20">Type: string [In]. Length: 20 chars. It contains the
        /// description of a department, extended alphanumerics characters ( latin software).
        /// The value of this parameter cannot be an empty string.</param>
        /// <param name="price1">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="price2">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="price3">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="singleItem">Type: short [In]. Value: 1 (Unique item) or 2 (Open
        /// department).</param>
        /// <param name="vatCode">Type: short [In]. From 1 to 4.</param>
        /// <param name="priceLimit">Type: decimal [In]. Limit to department sales per single item.
        /// Max 8 integers and 2 decimal digits.</param>
        /// <param name="printoutGroup">Type: short [In]. From 1 to 2.</param>
        /// <param name="goodsTypologyCollection">Type: short [In]. From 1 to 3.</param>
        /// <param name="measureUnit">Type: string [In]. Length: 6 chars. Merchandise unit of
        /// measure (See: Appendix A.2.18 - Measurement units).</param>
        /// <param name="salesType">Type: enum_EPS_SALES_TYPE [In]. Values can be
        /// EPS_RETAIL_SALE, EPS_PACKAGED_GOODS_SALE, EPS_FRESH_SALE, EPS_FRESH_SALE_3CHAR,
        /// EPS_OTHER_SALE, EPS_OTHER_SALE_3CHAR.</param>
        /// <param name="departmentMode">Type: enum_EPS_DEPT_MODE [In]. Values can be
        /// EPS_DEPARTMENT_MODE (Department mode) or EPS_DEPARTMENT_SAVED_MODE (Department
        /// Saved mode).</param>
        /// <param name="aTECOIndex">Type: short [In]. Number ranging 1 to 5 indicating the row
        /// of the Ateco vector associated with the department.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode), (vatCode) or (printoutGroup) wrong.</returns>
        public virtual short SetDepartmentExt(System.Int16 departmentCode, string description20, decimal price1, decimal price2, decimal price3, System.Int16 singleItem, System.Int16 vatCode, decimal priceLimit, System.Int16 printoutGroup, System.Int16 goodsTypologyCollection, string measureUnit, MelreRa.enum_EPS_SALES_TYPE salesType, MelreRa.enum_EPS_DEPT_MODE departmentMode, System.Int16 aTECOIndex)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDepartmentExt", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { departmentCode, description20, price1, price2, price3, singleItem, vatCode, priceLimit, printoutGroup, goodsTypologyCollection, measureUnit, salesType, departmentMode, aTECOIndex, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("SetDepartmentExt");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="departmentCode">Type: short [In]. From 1 to 99.</param>
        /// <param name="description20">Type: string [In]. Length: 20 chars. It contains the
        /// description of a department, extended alphanumerics characters ( latin software).
        /// The value of this parameter cannot be an empty string.</param>
        /// <param name="price1">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="price2">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="price3">Type: decimal [In]. Max 8 integers and 2 decimal digits.</param>
        /// <param name="singleItem">Type: short [In]. Value: 1 (Unique item) or 2 (Open
        /// department).</param>
        /// <param name="vatCode">Type: short [In]. From 1 to 4.</param>
        /// <param name="priceLimit">Type: decimal [In]. Limit to department sales per single item.
        /// Max 8 integers and 2 decimal digits.</param>
        /// <param name="printoutGroup">Type: short [In]. From 1 to 2.</param>
        /// <param name="goodsTypologyCollection">Type: short [In]. From 1 to 3.</param>
        /// <param name="measureUnit">Type: string [In]. Length: 6 chars. Merchandise unit of
        /// measure (See: Appendix A.2.18 - Measurement units).</param>
        /// <param name="salesType">Type: enum_EPS_SALES_TYPE [In]. Values can be
        /// EPS_RETAIL_SALE, EPS_PACKAGED_GOODS_SALE, EPS_FRESH_SALE, EPS_FRESH_SALE_3CHAR,
        /// EPS_OTHER_SALE, EPS_OTHER_SALE_3CHAR.</param>
        /// <param name="departmentMode">Type: enum_EPS_DEPT_MODE [In]. Values can be
        /// EPS_DEPARTMENT_MODE (Department mode) or EPS_DEPARTMENT_SAVED_MODE (Department
        /// Saved mode).</param>
        /// <param name="aTECOIndex">Type: short [In]. Number ranging 1 to 5 indicating the row
        /// of the Ateco vector associated with the department.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 (departmentCode), (vatCode) or (printoutGroup) wrong.</returns>
        public virtual short SetDepartmentExt(System.Int16 departmentCode, string description20, decimal price1, decimal price2, decimal price3, System.Int16 singleItem, System.Int16 vatCode, decimal priceLimit, System.Int16 printoutGroup, System.Int16 goodsTypologyCollection, string measureUnit, MelreRa.enum_EPS_SALES_TYPE salesType, MelreRa.enum_EPS_DEPT_MODE departmentMode, System.Int16 aTECOIndex, string spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDepartmentExt", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.SetDepartmentExt(departmentCode, description20, price1, price2, price3, singleItem, vatCode, priceLimit, printoutGroup, goodsTypologyCollection, measureUnit, salesType, departmentMode, aTECOIndex, spare);
            }
        }

        /// <summary>
        /// This method is used to program the POS dedicated to the EFTPOS payment system. The
        /// programmed data are permanently saved on fiscal memory.
        /// </summary>
        /// <param name="activationDeactivationMode">Type: enum_EPS_EFTPOS_ACT_DEACT_MODE [In].
        /// Values can be EPS_MANDATORY (activation in mandatory mode), EPS_AUTOMATIC
        /// (activation in not mandatory mode) or EPS_DEACTIVATION.</param>
        /// <param name="printDevice">Type: short [In]. Values can be 1 (Not is the provider
        /// printer) or 2 (Is the provider printer).</param>
        /// <param name="numberOfCopies">Type: short [In]. From 1 to 2.</param>
        /// <param name="pOS_TerminalID">Type: int [In]. Identification number of the POS.
        /// Mandatory parameter if activationDeactivationMode=EPS_MANDATORY or
        /// activationDeactivationMode=EPS_AUTOMATIC ; in both cases, values are from 0 to
        /// 2147483647.</param>
        /// <param name="communicationInterface">Type: short [In]. Identifies POS dedicated to
        /// electronic payment. Identification value 1 of the serial interface, 3 of the
        /// tcp/ip. Default 3. Mandatory parameter if activationDeactivationMode=EPS_MANDATORY
        /// or activationDeactivationMode=EPS_AUTOMATIC.</param>
        /// <param name="pOS_IPaddress">Type: string [In]. IP address of the POS dedicated to
        /// electronic payment. Mandatory parameter if activationDeactivationMode=EPS_MANDATORY
        /// or activationDeactivationMode=EPS_AUTOMATIC with
        /// communicationInterface=EPS_POS_INTERFACE_TCP.</param>
        /// <param name="pOS_TCPPortNumber">Type: int [In]. Port of the POS dedicated to electronic
        /// payment. Value 6001 Default. Mandatory parameter if activationDeactivationMode=
        /// EPS_MANDATORY or activationDeactivationMode=EPS_AUTOMATIC with
        /// communicationInterface=EPS_POS_INTERFACE_TCP.</param>
        /// <param name="timeOut">Type: short [In]. Values from 20 to 255 steps of 10 s (unit).
        /// Mandatory parameter if activationDeactivationMode=EPS_MANDATORY or
        /// activationDeactivationMode=EPS_AUTOMATIC.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short progEFTPOSConfiguration(enum_EPS_EFTPOS_ACT_DEACT_MODE activationDeactivationMode, System.Int16 printDevice, System.Int16 numberOfCopies, int pOS_TerminalID, System.Int16 communicationInterface, string pOS_IPaddress, int pOS_TCPPortNumber, System.Int16 timeOut)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("progEFTPOSConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { activationDeactivationMode, printDevice, numberOfCopies, pOS_TerminalID, communicationInterface, pOS_IPaddress, pOS_TCPPortNumber, timeOut, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("progEFTPOSConfiguration");
            return (short)methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="activationDeactivationMode">Type: enum_EPS_EFTPOS_ACT_DEACT_MODE [In].
        /// Values can be EPS_MANDATORY (activation in mandatory mode), EPS_AUTOMATIC
        /// (activation in not mandatory mode) or EPS_DEACTIVATION.</param>
        /// <param name="printDevice">Type: short [In]. Values can be 1 (Not is the provider
        /// printer) or 2 (Is the provider printer).</param>
        /// <param name="numberOfCopies">Type: short [In]. From 1 to 2.</param>
        /// <param name="pOS_TerminalID">Type: int [In]. Identification number of the POS.
        /// Mandatory parameter if activationDeactivationMode=EPS_MANDATORY or
        /// activationDeactivationMode=EPS_AUTOMATIC ; in both cases, values are from 0 to
        /// 2147483647.</param>
        /// <param name="communicationInterface">Type: short [In]. Identifies POS dedicated to
        /// electronic payment. Identification value 1 of the serial interface, 3 of the
        /// tcp/ip. Default 3. Mandatory parameter if activationDeactivationMode=EPS_MANDATORY
        /// or activationDeactivationMode=EPS_AUTOMATIC.</param>
        /// <param name="pOS_IPaddress">Type: string [In]. IP address of the POS dedicated to
        /// electronic payment. Mandatory parameter if activationDeactivationMode=EPS_MANDATORY
        /// or activationDeactivationMode=EPS_AUTOMATIC with
        /// communicationInterface=EPS_POS_INTERFACE_TCP.</param>
        /// <param name="pOS_TCPPortNumber">Type: int [In]. Port of the POS dedicated to electronic
        /// payment. Value 6001 Default. Mandatory parameter if activationDeactivationMode=
        /// EPS_MANDATORY or activationDeactivationMode=EPS_AUTOMATIC with
        /// communicationInterface=EPS_POS_INTERFACE_TCP.</param>
        /// <param name="timeOut">Type: short [In]. Values from 20 to 255 steps of 10 s (unit).
        /// Mandatory parameter if activationDeactivationMode=EPS_MANDATORY or
        /// activationDeactivationMode=EPS_AUTOMATIC.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable.</returns>
        public virtual short progEFTPOSConfiguration(enum_EPS_EFTPOS_ACT_DEACT_MODE activationDeactivationMode, System.Int16 printDevice, System.Int16 numberOfCopies, int pOS_TerminalID, System.Int16 communicationInterface, string pOS_IPaddress, int pOS_TCPPortNumber, System.Int16 timeOut, string spare)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("progEFTPOSConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.progEFTPOSConfiguration(activationDeactivationMode, printDevice, numberOfCopies, pOS_TerminalID, communicationInterface, pOS_IPaddress, pOS_TCPPortNumber, timeOut, spare);
            }
        }

        /// <summary>
        /// This method is used to program the local memory system for the dispatch of the
        /// electronic document.
        /// </summary>
        /// <param name="webAppMemType">Type: enum_EPS_WEB_APP_MEM_TYPE [In]. Values can be
        /// EPS_INTERNAL_MEMORY or EPS_EXTERNAL_MEMORY.</param>
        /// <returns>Type: short. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 invalid value.</returns>
        public virtual short progWebAppMemTypeConfiguration(enum_EPS_WEB_APP_MEM_TYPE webAppMemType)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("progWebAppMemTypeConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.progWebAppMemTypeConfiguration(webAppMemType);
            }
        }

        /// <summary>
        /// This method is used to save front-end settings related to customer data; this command
        /// should be sent after printer power-on and before performing the electronic
        /// documents dispatching.
        /// </summary>
        /// <param name="index">Type: short [In]. Index in the ATECO code list.</param>
        /// <param name="aTECO_Code">Type: string [In]. Length: 6 chars. ATECO numeric code.</param>
        /// <param name="ventilazione">Type: bool [In]. Enable/Disable Ventilazione.</param>
        /// <param name="ventilazionVATColumnPrintMode">Type:
        /// enum_EPS_VENT_VAT_COLUMN_PRINT_MODE [In]. VAT Column Value.</param>
        /// <returns>Type: Object. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 not valid ATECO_Code.</returns>
        public virtual System.Object progATECOConfiguration(System.Int16 index, string aTECO_Code, bool ventilazione, enum_EPS_VENT_VAT_COLUMN_PRINT_MODE ventilazionVATColumnPrintMode)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("progATECOConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { index, aTECO_Code, ventilazione, ventilazionVATColumnPrintMode, "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("progATECOConfiguration");
            return methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="index">Type: short [In]. Index in the ATECO code list.</param>
        /// <param name="aTECO_Code">Type: string [In]. Length: 6 chars. ATECO numeric code.</param>
        /// <param name="ventilazione">Type: bool [In]. Enable/Disable Ventilazione.</param>
        /// <param name="ventilazionVATColumnPrintMode">Type:
        /// enum_EPS_VENT_VAT_COLUMN_PRINT_MODE [In]. VAT Column Value.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: Object. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 not valid ATECO_Code.</returns>
        public virtual System.Object progATECOConfiguration(System.Int16 index, string aTECO_Code, bool ventilazione, enum_EPS_VENT_VAT_COLUMN_PRINT_MODE ventilazionVATColumnPrintMode, string spare)
        {

            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("progATECOConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.progATECOConfiguration(index, aTECO_Code, ventilazione, ventilazionVATColumnPrintMode, spare);
            }
        }

        /// <summary>
        /// This method is used to save front-end settings related requests by the Fiscalera; this
        /// command should be sent within the first 30 side after the installation/ activation
        /// of the device.
        /// </summary>
        /// <param name="index">Type: enum_EPS_SET_MANAGE_ACCESS_CONTROL_FUNCTION [In]. Values can
        /// be EPS_PARAM_SET_ALL_RESOURCES or EPS_PARAM_GET_ALL_RESOURCES.</param>
        /// <returns>Type: Object. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 index wrong; -17 Connection error; -18 Internal error; -19 Wrong
        /// password.</returns>
        public virtual System.Object progOrManageAccessControl(enum_EPS_SET_MANAGE_ACCESS_CONTROL_FUNCTION index)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("progOrManageAccessControl", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] methodParams = new object[] { index, "", "" };
            System.Reflection.MethodInfo methodInfo = typeof(MelreRa._MivolixFPControl).GetMethod("progOrManageAccessControl");
            return methodInfo.Invoke(ocx, methodParams);
        }

        /// <summary>
        /// [Overload 2 of 2]
        /// </summary>
        /// <param name="index">Type: enum_EPS_SET_MANAGE_ACCESS_CONTROL_FUNCTION [In]. Values can
        /// be EPS_PARAM_SET_ALL_RESOURCES or EPS_PARAM_GET_ALL_RESOURCES.</param>
        /// <param name="parameterValue">Type: string [In]. Length: 320 chars. Function parameter.
        /// Not provided for command code 0.</param>
        /// <param name="spare">Type: string [In]. Reserved For Future.</param>
        /// <returns>Type: Object. Function outcome: 0 Success; -1 Machine not ready for the
        /// function; 3 Missing data inside the request; 11 Parameter value not valid /
        /// Unmodifiable; 12 index wrong; -17 Connection error; -18 Internal error; -19 Wrong
        /// password.</returns>
        public virtual System.Object progOrManageAccessControl(enum_EPS_SET_MANAGE_ACCESS_CONTROL_FUNCTION index, string parameterValue, string spare)
        {

            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("progOrManageAccessControl", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            else
            {
                return ocx.progOrManageAccessControl(index, parameterValue, spare);
            }
        }
    }
}
