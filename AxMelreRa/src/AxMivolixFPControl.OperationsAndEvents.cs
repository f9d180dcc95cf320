/*
 * Wraps a COM fiscal printer control so a Windows Forms host can send it commands and receive its
 * error events. Every public method follows one pattern: it throws if the control's interface in
 * ocx is missing, otherwise it forwards its arguments to the method of the same name and returns
 * the control's status value unchanged. AttachInterfaces stores that interface in ocx, and
 * CreateSink connects a multicaster object to the control's event interface. Error callbacks go
 * from the control to the multicaster's FPError, then to RaiseOnFPError, and then to the host's
 * handlers. Values that handlers change in the event object are written back to the control
 * through ref parameters.
 */
namespace AxMelreRa
{
	using System;
	using System.Diagnostics;
	using System.Windows.Forms;
	using System.Drawing.Design;
	using System.Runtime.InteropServices;

	public partial class AxMivolixFPControl:AxHost
	{
		
		/// <summary>
		/// Like every command wrapper here, this checks ocx first, then returns the control's short
		/// status as is. This class never interprets, checks or maps that status, so callers must
		/// test it themselves.
		/// </summary>
		public virtual short opProductData(string productCode, string description20, short priceKind, decimal price, short departmentCode)
		{
			// ocx stays null until AttachInterfaces has stored the control interface, and it stays
			// null if that cast failed. Every call in that state throws instead of doing nothing.
			if (ocx == null)
			{
				// The exception carries the method name and marks the failure as a method call, so
				// a caller can tell which command was attempted while the control was not usable.
				throw new AxHost.InvalidActiveXStateException("opProductData", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opProductData(productCode, description20, priceKind, price, departmentCode);
		}
		
		/// <summary>
		/// No arguments are passed, so the command acts on whatever state the control itself
		/// already holds.
		/// </summary>
		public virtual short opMissingProductData()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opMissingProductData", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opMissingProductData();
		}
		
		/// <summary>
		/// Unlike opProductData, this sends no product code or department code, only the text, the
		/// price kind and the price.
		/// </summary>
		public virtual short opProductDataForDisplay(string description20, short priceKind, decimal price)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opProductDataForDisplay", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opProductDataForDisplay(description20, priceKind, price);
		}
		
		/// <summary>
		/// The paper kind is passed as the control's own enum type, so only values of
		/// MelreRa.enumEPS_PAPER compile here.
		/// </summary>
		public virtual short opAlzoCarta(short operatorCode, MelreRa.enumEPS_PAPER tipoCarta)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAlzoCarta", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAlzoCarta(operatorCode, tipoCarta);
		}
		
		/// <summary>
		/// All four arguments go through unchanged, including notUsed and the length value. No
		/// check ties lenCommands to the length of extra.
		/// </summary>
		public virtual short opActivateESCPOSCommand(short operatorCode, int lenCommands, bool notUsed, string extra)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opActivateESCPOSCommand", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opActivateESCPOSCommand(operatorCode, lenCommands, notUsed, extra);
		}
		
		/// <summary>
		/// This takes only an operator code and returns the control's status for that request.
		/// </summary>
		public virtual short opApriCassetto(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opApriCassetto", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opApriCassetto(operatorCode);
		}
		
		/// <summary>
		/// This overload has no extra argument. It reaches the same interface method as the
		/// six-argument overload below, but through reflection.
		/// </summary>
		public virtual short opAddRowDesc(short operatorCode, short rowType, short rowIndex, short rowFont, string rowText)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAddRowDesc", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The argument array follows the interface's parameter order. Its sixth slot is an
			// empty string, so this call matches the overload below called with extra set to "".
			object[] paramsArray = new object[]{operatorCode, rowType, rowIndex, rowFont, rowText, ""};
			// GetMethod finds the interface member by name. MethodInfo.Invoke wraps any exception
			// thrown inside the call in a TargetInvocationException, which the direct call below
			// does not do. The cast then unboxes the returned short.
			return (short)typeof(MelreRa._MivolixFPControl).GetMethod("opAddRowDesc").Invoke(ocx, paramsArray);
		}
		
		/// <summary>
		/// This is the direct form: extra goes straight to the interface method, so any exception
		/// from the control reaches the caller without being wrapped.
		/// </summary>
		public virtual short opAddRowDesc(short operatorCode, short rowType, short rowIndex, short rowFont, string rowText, string extra)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAddRowDesc", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAddRowDesc(operatorCode, rowType, rowIndex, rowFont, rowText, extra);
		}
		
		/// <summary>
		/// This overload has no extra argument and, like the short opAddRowDesc overload, calls
		/// through reflection with an empty string in the last slot.
		/// </summary>
		public virtual short ReadPrinterRecMessage(short operatorCode, short rowType, short rowIndex)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ReadPrinterRecMessage", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The fourth array slot holds "" for extra. Nothing from the array is read after the
			// call, so only the returned status reaches the caller.
			object[] paramsArray = new object[]{operatorCode, rowType, rowIndex, ""};
			return (short)typeof(MelreRa._MivolixFPControl).GetMethod("ReadPrinterRecMessage").Invoke(ocx, paramsArray);
		}
		
		/// <summary>
		/// The direct overload passes the caller's extra string as given.
		/// </summary>
		public virtual short ReadPrinterRecMessage(short operatorCode, short rowType, short rowIndex, string extra)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ReadPrinterRecMessage", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.ReadPrinterRecMessage(operatorCode, rowType, rowIndex, extra);
		}
		
		/// <summary>
		/// The invoice number is an int, so values beyond the short range used for operator codes
		/// pass through without narrowing.
		/// </summary>
		public virtual short opFattura(short operatorCode, int invoiceNumber)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opFattura", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opFattura(operatorCode, invoiceNumber);
		}
		
		public virtual short opRicFiscale(short operatorCode, int fiscalDocumentNumber)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opRicFiscale", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opRicFiscale(operatorCode, fiscalDocumentNumber);
		}
		
		/// <summary>
		/// This sends only the operator code. Any receipt content comes from other calls made
		/// before or after it.
		/// </summary>
		public virtual short opScontrino(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opScontrino", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opScontrino(operatorCode);
		}
		
		/// <summary>
		/// Cheque amounts are decimal, so the value goes to the control without floating-point
		/// rounding on the .NET side.
		/// </summary>
		public virtual short opAssegno(short operatorCode, decimal importoAssegno)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAssegno", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAssegno(operatorCode, importoAssegno);
		}
		
		public virtual short opAttivazioneEuro(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAttivazioneEuro", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAttivazioneEuro(operatorCode);
		}
		
		public virtual short opBloccoTastiera(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opBloccoTastiera", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opBloccoTastiera(operatorCode);
		}
		
		/// <summary>
		/// The start address is a string and the byte count a short. Both are forwarded unparsed,
		/// so any format rules belong to the control.
		/// </summary>
		public virtual short opMemoryDump(MelreRa.enum_EPS_MEMORY_DUMP memoryType, string initAddress, short bytesToRead)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opMemoryDump", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opMemoryDump(memoryType, initAddress, bytesToRead);
		}
		
		/// <summary>
		/// The cash and cheque variants below (RecCredito, Entrate, Uscite) share this shape: an
		/// operator code plus one decimal amount, forwarded unchanged.
		/// </summary>
		public virtual short opContanteRecCredito(short operatorCode, decimal importo)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContanteRecCredito", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opContanteRecCredito(operatorCode, importo);
		}
		
		public virtual short opContanteEntrate(short operatorCode, decimal importo)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContanteEntrate", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opContanteEntrate(operatorCode, importo);
		}
		
		public virtual short opContanteUscite(short operatorCode, decimal importo)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContanteUscite", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opContanteUscite(operatorCode, importo);
		}
		
		public virtual short opAssegnoRecCredito(short operatorCode, decimal importoAssegno)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAssegnoRecCredito", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAssegnoRecCredito(operatorCode, importoAssegno);
		}
		
		public virtual short opAssegnoEntrate(short operatorCode, decimal importoAssegno)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAssegnoEntrate", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAssegnoEntrate(operatorCode, importoAssegno);
		}
		
		public virtual short opAssegnoUscite(short operatorCode, decimal importoAssegno)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAssegnoUscite", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAssegnoUscite(operatorCode, importoAssegno);
		}
		
		/// <summary>
		/// The Val variants add a currency code before the amount. The same decimal amount is
		/// passed for whatever currency that code names, with no conversion here.
		/// </summary>
		public virtual short opAssegnoEntrateVal(short operatorCode, short currencyCode, decimal currencyAmount)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAssegnoEntrateVal", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAssegnoEntrateVal(operatorCode, currencyCode, currencyAmount);
		}
		
		public virtual short opAssegnoUsciteVal(short operatorCode, short currencyCode, decimal currencyAmount)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAssegnoUsciteVal", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAssegnoUsciteVal(operatorCode, currencyCode, currencyAmount);
		}
		
		/// <summary>
		/// This overload has no amount and, like opContanteVal below, calls through reflection.
		/// </summary>
		public virtual short opAssegnoVal(short operatorCode, short currencyCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAssegnoVal", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The third slot is the decimal 0m, so this call matches the overload below called
			// with currencyAmount set to zero.
			object[] paramsArray = new object[]{operatorCode, currencyCode, 0m};
			return (short)typeof(MelreRa._MivolixFPControl).GetMethod("opAssegnoVal").Invoke(ocx, paramsArray);
		}
		
		public virtual short opAssegnoVal(short operatorCode, short currencyCode, decimal currencyAmount)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opAssegnoVal", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opAssegnoVal(operatorCode, currencyCode, currencyAmount);
		}
		
		/// <summary>
		/// The open and close calls below are separate wrappers. This class keeps no open-receipt
		/// state and does not enforce that one follows the other.
		/// </summary>
		public virtual short opApriScontrinoFiscale(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opApriScontrinoFiscale", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opApriScontrinoFiscale(operatorCode);
		}
		
		public virtual short opChiudiScontrinoFiscale(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opChiudiScontrinoFiscale", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opChiudiScontrinoFiscale(operatorCode);
		}
		
		/// <summary>
		/// BeginFiscalDocument and opBeginFiscalDocument take identical parameters but call two
		/// distinctly named interface members. Neither wrapper calls the other.
		/// </summary>
		public virtual short BeginFiscalDocument(short operatorCode, decimal totalAmount, short invoiceType, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("BeginFiscalDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.BeginFiscalDocument(operatorCode, totalAmount, invoiceType, spare);
		}
		
		public virtual short opBeginFiscalDocument(short operatorCode, decimal totalAmount, short invoiceType, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opBeginFiscalDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opBeginFiscalDocument(operatorCode, totalAmount, invoiceType, spare);
		}
		
		/// <summary>
		/// The font and text go straight to the control. This class holds no document state, so it
		/// does not check that a document was begun.
		/// </summary>
		public virtual short PrintFiscalDocumentLine(short operatorCode, short rowFont, string rowText)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("PrintFiscalDocumentLine", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.PrintFiscalDocumentLine(operatorCode, rowFont, rowText);
		}
		
		/// <summary>
		/// As with the Begin pair, this and opPrintTotalAmountFiscalDocument forward to different
		/// interface members with the same arguments.
		/// </summary>
		public virtual short PrintTotalAmountFiscalDocument(short operatorCode, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("PrintTotalAmountFiscalDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.PrintTotalAmountFiscalDocument(operatorCode, spare);
		}
		
		public virtual short opPrintTotalAmountFiscalDocument(short operatorCode, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opPrintTotalAmountFiscalDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opPrintTotalAmountFiscalDocument(operatorCode, spare);
		}
		
		/// <summary>
		/// The confirmed flag is forwarded as a bool. Any effect of true versus false is decided by
		/// the control.
		/// </summary>
		public virtual short EndFiscalDocument(short operatorCode, bool confirmed, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("EndFiscalDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.EndFiscalDocument(operatorCode, confirmed, spare);
		}
		
		public virtual short opEndFiscalDocument(short operatorCode, bool confirmed, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opEndFiscalDocument", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opEndFiscalDocument(operatorCode, confirmed, spare);
		}
		
		/// <summary>
		/// The timeout is an int passed without checks. The insertion and removal pairs below
		/// follow the same Begin/End split with no tracked state here.
		/// </summary>
		public virtual short BeginInsertion(short operatorCode, int timeOut, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("BeginInsertion", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.BeginInsertion(operatorCode, timeOut, spare);
		}
		
		public virtual short EndInsertion(short operatorCode, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("EndInsertion", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.EndInsertion(operatorCode, spare);
		}
		
		public virtual short BeginRemoval(short operatorCode, int timeOut, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("BeginRemoval", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.BeginRemoval(operatorCode, timeOut, spare);
		}
		
		public virtual short EndRemoval(short operatorCode, string spare)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("EndRemoval", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.EndRemoval(operatorCode, spare);
		}
		
		/// <summary>
		/// The print type uses the control's enum, and spareWord is forwarded as given.
		/// </summary>
		public virtual short opStampaVisSubtotale(short operatorCode, MelreRa.enumTipoStampaVisSubTotale typePrint, string spareWord)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opStampaVisSubtotale", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opStampaVisSubtotale(operatorCode, typePrint, spareWord);
		}
		
		public virtual short opNonCalcola(short operatorCode, int numero)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opNonCalcola", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opNonCalcola(operatorCode, numero);
		}
		
		/// <summary>
		/// This amount-less overload calls through reflection with 0m in the amount slot, which
		/// gives the same interface call as opContante(operatorCode, 0m) below.
		/// </summary>
		public virtual short opContante(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContante", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The two-slot array matches the interface's two parameters: the operator code, then
			// the decimal amount set to zero.
			object[] paramsArray = new object[]{operatorCode, 0m};
			return (short)typeof(MelreRa._MivolixFPControl).GetMethod("opContante").Invoke(ocx, paramsArray);
		}
		
		public virtual short opContante(short operatorCode, decimal importo)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContante", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opContante(operatorCode, importo);
		}
		
		public virtual short opContanteEntrateVal(short operatorCode, short currencyCode, decimal currencyAmount)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContanteEntrateVal", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opContanteEntrateVal(operatorCode, currencyCode, currencyAmount);
		}
		
		public virtual short opContanteUsciteVal(short operatorCode, short currencyCode, decimal currencyAmount)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContanteUsciteVal", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opContanteUsciteVal(operatorCode, currencyCode, currencyAmount);
		}
		
		/// <summary>
		/// The third slot gets 0m, so this matches opContanteVal with currencyAmount set to zero.
		/// </summary>
		public virtual short opContanteVal(short operatorCode, short currencyCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContanteVal", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			object[] paramsArray = new object[]{operatorCode, currencyCode, 0m};
			return (short)typeof(MelreRa._MivolixFPControl).GetMethod("opContanteVal").Invoke(ocx, paramsArray);
		}
		
		public virtual short opContanteVal(short operatorCode, short currencyCode, decimal currencyAmount)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContanteVal", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opContanteVal(operatorCode, currencyCode, currencyAmount);
		}
		
		public virtual short opContanteConDesc(short operatorCode, short nContante, decimal importoContante)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opContanteConDesc", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opContanteConDesc(operatorCode, nContante, importoContante);
		}
		
		/// <summary>
		/// All six arguments go through unchanged. The description length, payment index and
		/// alignment values are not checked here.
		/// </summary>
		public virtual short opPaymentLight(short operatorCode, string description32, decimal amount, MelreRa.enumPAYMENT_TYPE typePayment, short indexPayment, short textAlignment)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opPaymentLight", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opPaymentLight(operatorCode, description32, amount, typePayment, indexPayment, textAlignment);
		}
		
		public virtual short opHeaderAggiuntivo(short operatorCode, string descHeader)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opHeaderAggiuntivo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opHeaderAggiuntivo(operatorCode, descHeader);
		}
		
		public virtual short opCorr(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opCorr", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opCorr(operatorCode);
		}
		
		/// <summary>
		/// The card number is a short index sent as is.
		/// </summary>
		public virtual short opCredCC(short operatorCode, short nCartaCC)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opCredCC", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opCredCC(operatorCode, nCartaCC);
		}
		
		public virtual short opDatiSNoFisc(short operatorCode, short rowFont, string rowText)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opDatiSNoFisc", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opDatiSNoFisc(operatorCode, rowFont, rowText);
		}
		
		public virtual short opDescAgg(short operatorCode, string descr)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opDescAgg", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opDescAgg(operatorCode, descr);
		}
		
		/// <summary>
		/// Unlike the other wrappers, this returns object, because the interface member returns
		/// one. The value is passed back without conversion, so callers must cast or inspect it
		/// themselves.
		/// </summary>
		public virtual object opEndSNoFisc(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opEndSNoFisc", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opEndSNoFisc(operatorCode);
		}
		
		/// <summary>
		/// This returns the usual short status, although its closing counterpart opEndSNoFisc
		/// returns object.
		/// </summary>
		public virtual short opIniSNoFisc(short operatorCode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opIniSNoFisc", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opIniSNoFisc(operatorCode);
		}
		
		public virtual short opMsgPromo(short operatorCode, string descrMsg)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opMsgPromo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opMsgPromo(operatorCode, descrMsg);
		}
		
		/// <summary>
		/// Tax identifiers are passed as raw strings. Nothing here checks their format or length.
		/// </summary>
		public virtual short opPartitaIVA(short operatorCode, string partitaIVA)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opPartitaIVA", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opPartitaIVA(operatorCode, partitaIVA);
		}
		
		public virtual short opCodFiscale(short operatorCode, string codiceFiscale)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opCodFiscale", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opCodFiscale(operatorCode, codiceFiscale);
		}
		
		/// <summary>
		/// This short overload calls the interface directly with 0 for displayType and 0 for
		/// cursorPosition, so, unlike the other short overloads, it does not use reflection.
		/// </summary>
		public virtual short opMsgVisoreCortesia(short operatorCode, string text)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opMsgVisoreCortesia", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opMsgVisoreCortesia(operatorCode, text, 0, 0);
		}
		
		/// <summary>
		/// The full overload lets the caller choose the display type and cursor position.
		/// </summary>
		public virtual short opMsgVisoreCortesia(short operatorCode, string text, short displayType, short cursorPosition)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opMsgVisoreCortesia", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opMsgVisoreCortesia(operatorCode, text, displayType, cursorPosition);
		}
		
		/// <summary>
		/// This takes no operator code: it passes an index and a value pair straight to the
		/// control.
		/// </summary>
		public virtual short opProgConf(short confIdx, short confValue)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opProgConf", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opProgConf(confIdx, confValue);
		}
		
		/// <summary>
		/// All three prices and the barcode go through unchanged. No check here requires them to
		/// differ or to be non-zero.
		/// </summary>
		public virtual short opProgPLUTable(short codPLU, string description20, decimal price1, decimal price2, decimal price3, short departmentCode, string barcode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("opProgPLUTable", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.opProgPLUTable(codPLU, description20, price1, price2, price3, departmentCode, barcode);
		}
		
		/// <summary>
		/// The extended product calls below (Set, EditPrice, Erase) identify an entry by codPLUExt
		/// together with ean13. Each forwards both values unchanged.
		/// </summary>
		public virtual short SetPluExt(short codPLUExt, string ean13, string description20, decimal price, short departmentCode, short catNumber)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetPluExt", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetPluExt(codPLUExt, ean13, description20, price, departmentCode, catNumber);
		}
		
		public virtual short EditPluPriceExt(short codPLUExt, string ean13, decimal price)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("EditPluPriceExt", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.EditPluPriceExt(codPLUExt, ean13, price);
		}
		
		/// <summary>
		/// This sends only the two identifiers, so it removes no more than the control matches for
		/// that pair.
		/// </summary>
		public virtual short ErasePluExt(short codPLUExt, string ean13)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ErasePluExt", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.ErasePluExt(codPLUExt, ean13);
		}
		
		
		/// <summary>
		/// CreateSink uses ocx, so it depends on AttachInterfaces having already stored the control
		/// interface.
		/// </summary>
		protected override void CreateSink()
		{
			// The cookie ties the control's connection point for the __MivolixFPControl event
			// interface to the multicaster. Without it, FPError is never called and RaiseOnFPError
			// never runs.
			try
			{
				// Create the Event Binder object
				eventMulticaster = new AxMivolixFPControlEventMulticaster(this);
				
				// Ask the ActiveX control to hook up its events
				cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(MelreRa.__MivolixFPControl));
			}
			catch (System.Exception ex)
			{
				// The failure only goes to debug output. The control keeps working for commands,
				// but its error events never reach the host.
				Debug.WriteLine("Unable to attach the event sink for control events, error = " + ex.Message);
			}
		}
		
		/// <summary>
		/// Disconnect releases the connection the cookie holds, so the control stops calling the
		/// multicaster.
		/// </summary>
		protected override void DetachSink()
		{
			try
			{
				// Detach the event sink
				cookie.Disconnect();
			}
			catch (System.Exception ex)
			{
				// If no connection was made, the Disconnect call fails. The exception is only
				// written to debug output, so teardown carries on.
				Debug.WriteLine("DetachSink exception : " + ex.Message);
			}
		}
		
		/// <summary>
		/// GetOcx returns the underlying control object, and the cast exposes its command interface
		/// to every wrapper above.
		/// </summary>
		protected override void AttachInterfaces()
		{
			try
			{
				// Attach to the ActiveX control's interfaces
				ocx =(MelreRa._MivolixFPControl) GetOcx();
			}
			catch (System.Exception ex)
			{
				// When the cast fails, ocx is left unset, so every later command throws
				// InvalidActiveXStateException instead of reaching the control.
				Debug.WriteLine("Unable to get control interfaces, error = " + ex.Message);
			}
		}
		
		/// <summary>
		/// The multicaster calls this on the UI-side wrapper object, passing the wrapper itself as
		/// the sender.
		/// </summary>
		internal void  RaiseOnFPError(object sender, AxMelreRa.__MivolixFPControl_FPErrorEvent e)
		{
			// When the checked delegate is null, no handler runs and e keeps the values the
			// control sent, which are then written back unchanged.
			if (fpErrorHandlers != null)
				fpErrorHandlers(sender, e);
		}
	}

	// Delegate declarations for events implemented by this control
	public delegate void __MivolixFPControl_FPErrorEventHandler(object sender, AxMelreRa.__MivolixFPControl_FPErrorEvent e);
	
	/// <summary>
	/// With ClassInterfaceType.None, COM sees only the implemented __MivolixFPControl interface,
	/// which is the interface the connection point was asked to bind.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxMivolixFPControlEventMulticaster:MelreRa.__MivolixFPControl
	{
		
		/// <summary>
		/// The parent is set once in the constructor and used on every event to reach
		/// RaiseOnFPError.
		/// </summary>
		private AxMivolixFPControl parent;
		
		/// <summary>
		/// CreateSink passes the owning wrapper here, so each multicaster serves exactly one
		/// control.
		/// </summary>
		public AxMivolixFPControlEventMulticaster(AxMivolixFPControl parent)
		{
			this.parent = parent;
		}
		
		/// <summary>
		/// The control calls this with both values by reference, so whatever the host's handlers
		/// leave in the event object is returned to the control.
		/// </summary>
		public virtual void FPError(ref short errorLevel, ref int errorCode)
		{
			// The incoming values are copied into a fresh event object, so handlers see and edit
			// that object, not the ref parameters themselves.
			__MivolixFPControl_FPErrorEvent e = new __MivolixFPControl_FPErrorEvent(errorLevel, errorCode);
			parent.RaiseOnFPError(parent, e);
			// The write-back must follow the handler call. For example, if the control sends
			// errorLevel 2 and a handler sets e.errorLevel to 0, the control then receives 0.
			errorLevel = e.errorLevel;
			errorCode = e.errorCode;
		}
	}
	
	// Event argument classes for events with named parameters
	public class __MivolixFPControl_FPErrorEvent
	{
		/// <summary>
		/// These are public mutable fields, not read-only properties, so handlers can overwrite
		/// them and FPError can copy the results back.
		/// </summary>
		public short errorLevel;
		public int errorCode;
		
		/// <summary>
		/// The constructor stores both values as received and performs no range checks.
		/// </summary>
		public __MivolixFPControl_FPErrorEvent(short errorLevel, int errorCode)
		{
			this.errorLevel = errorLevel;
			this.errorCode = errorCode;
		}
	}
}
