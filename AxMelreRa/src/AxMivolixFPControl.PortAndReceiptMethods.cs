/*
 * Exposes the printer control's operations as public methods of a Windows Forms ActiveX host. Each
 * method forwards its arguments unchanged to the ocx interface reference and returns that call's
 * result unchanged. Every method first checks ocx; when it is null, it throws
 * InvalidActiveXStateException naming the method with ActiveXInvokeKind.MethodInvoke, so no call
 * reaches the control while ocx is null. Three shorter overloads, of SendDocumentByEmail,
 * PrintRecText and PrintRecMessage, fill their trailing string parameters with empty strings and
 * call the interface member through reflection instead of directly. The methods keep no state of
 * their own beyond reading ocx, and all are virtual, so a derived host can intercept any call.
 */
namespace AxMelreRa
{
  public partial class AxMivolixFPControl : System.Windows.Forms.AxHost
  {
    /// <summary>
    /// Forwards operatorCode and customerID; the Int16 result is whatever the control returns, with
    /// no check or translation here, so callers must interpret it themselves.
    /// </summary>
    public virtual System.Int16 sendReceiptImage(System.Int16 operatorCode, System.String customerID)
    {
      // The guard runs before any use of ocx; without it a null ocx would surface as a
      // NullReferenceException instead of the typed exception that names the method being invoked.
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("sendReceiptImage", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.sendReceiptImage(operatorCode, customerID);
    }

    /// <summary>
    /// The three beep values pass through as given; nothing here checks their range, so
    /// out-of-range values are left for the control to accept or reject.
    /// </summary>
    public virtual System.Int16 soundBuzzer(System.Int16 operatorCode, System.Int16 beepCycles, System.Int16 beepLength, System.Int16 beepFrequency)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("soundBuzzer", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.soundBuzzer(operatorCode, beepCycles, beepLength, beepFrequency);
    }

    /// <summary>
    /// Four-argument overload: it supplies empty strings for emailAddress and spareString, so it
    /// matches calling the six-argument overload with both set to empty, except that the call goes
    /// through reflection.
    /// </summary>
    public virtual System.Int16 SendDocumentByEmail(System.Int16 operatorCode, System.Int16 documentKind, System.Int16 enableDisable, System.Int16 destAddressSelection)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("SendDocumentByEmail", ActiveXInvokeKind.MethodInvoke);
      }
      // The array order must match the interface member's six parameters. The Int16 values are
      // boxed here and unboxed by Invoke, and an array of the wrong length would make Invoke throw
      // TargetParameterCountException.
      object[] arguments = new object[] { operatorCode, documentKind, enableDisable, destAddressSelection, "", "" };
      // The lookup is repeated on every call and is made on the interface type rather than on the
      // runtime type of ocx, so the invocation binds to the interface member.
      System.Reflection.MethodInfo method = typeof(global::MelreRa._MivolixFPControl).GetMethod("SendDocumentByEmail");
      // Invoke returns object, and the cast unboxes it, which only works because the member
      // returns Int16. An exception raised by the control arrives wrapped in
      // TargetInvocationException, unlike the direct call in the six-argument overload.
      return (System.Int16)method.Invoke(ocx, arguments);
    }

    /// <summary>
    /// Direct call passing all six values; emailAddress and spareString reach the control without
    /// any check, empty or not.
    /// </summary>
    public virtual System.Int16 SendDocumentByEmail(System.Int16 operatorCode, System.Int16 documentKind, System.Int16 enableDisable, System.Int16 destAddressSelection, System.String emailAddress, System.String spareString)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("SendDocumentByEmail", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.SendDocumentByEmail(operatorCode, documentKind, enableDisable, destAddressSelection, emailAddress, spareString);
    }

    /// <summary>
    /// Only the operator code is passed; whatever the control produces beyond the Int16 result is
    /// not captured by this wrapper.
    /// </summary>
    public virtual System.Int16 GetPrinterInformation(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("GetPrinterInformation", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.GetPrinterInformation(operatorCode);
    }

    /// <summary>
    /// parameter and index are forwarded as given; how they select a value is decided entirely by
    /// the control.
    /// </summary>
    public virtual System.Int16 GetPrinterConfigAndStatus(System.Int16 operatorCode, System.Int16 parameter, System.Int16 index)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("GetPrinterConfigAndStatus", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.GetPrinterConfigAndStatus(operatorCode, parameter, index);
    }

    /// <summary>
    /// The path string is handed over unchecked; this wrapper performs no file access, so a missing
    /// file is only noticed, if at all, by the control.
    /// </summary>
    public virtual System.Int16 opProgLogoGrafico(System.String fullFilePath)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opProgLogoGrafico", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opProgLogoGrafico(fullFilePath);
    }

    /// <summary>
    /// The start date travels as three separate Int16 values plus a ticket range. None of them is
    /// combined or validated here, so an impossible day–month pair reaches the control as given.
    /// </summary>
    public virtual System.Int16 opZDGFENumPro(System.Int16 operatorCode, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 ticketStart, System.Int16 ticketEnd)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opZDGFENumPro", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opZDGFENumPro(operatorCode, dDStart, mMStart, yYYYStart, ticketStart, ticketEnd);
    }

    /// <summary>
    /// Both ends of the range are split into day, month and year values, forwarded in
    /// start-then-end order with no check that the start precedes the end.
    /// </summary>
    public virtual System.Int16 opZDGFEDate(System.Int16 operatorCode, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 dDEnd, System.Int16 mMEnd, System.Int16 yYYYEnd)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opZDGFEDate", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opZDGFEDate(operatorCode, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd);
    }

    /// <summary>
    /// Same date-range shape as opZDGFEDate, with receiptType inserted as the second argument,
    /// right after the operator code.
    /// </summary>
    public virtual System.Int16 opZDGFEDate2(System.Int16 operatorCode, global::MelreRa.enumTipologiaScontrinoDGFE receiptType, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 dDEnd, System.Int16 mMEnd, System.Int16 yYYYEnd)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opZDGFEDate2", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opZDGFEDate2(operatorCode, receiptType, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd);
    }

    /// <summary>
    /// Takes a single start date plus startNumber and endNumber instead of an end date; the number
    /// range is forwarded without checks.
    /// </summary>
    public virtual System.Int16 opZDGFEByNumbers(System.Int16 operatorCode, global::MelreRa.enumTipologiaScontrinoDGFE receiptType, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 startNumber, System.Int16 endNumber)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opZDGFEByNumbers", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opZDGFEByNumbers(operatorCode, receiptType, dDStart, mMStart, yYYYStart, startNumber, endNumber);
    }

    /// <summary>
    /// firstRead is passed straight through. Because the wrapper keeps nothing between calls, the
    /// caller must track whether a given read is the first in its sequence.
    /// </summary>
    public virtual System.Int16 opReadDGFENumPro(System.Int16 operatorCode, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 ticketStart, System.Int16 ticketEnd, System.Boolean firstRead)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opReadDGFENumPro", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opReadDGFENumPro(operatorCode, dDStart, mMStart, yYYYStart, ticketStart, ticketEnd, firstRead);
    }

    /// <summary>
    /// Date-range form of the read above; firstRead is again the caller's responsibility across
    /// repeated calls.
    /// </summary>
    public virtual System.Int16 opReadDGFEDate(System.Int16 operatorCode, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 dDEnd, System.Int16 mMEnd, System.Int16 yYYYEnd, System.Boolean firstRead)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opReadDGFEDate", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opReadDGFEDate(operatorCode, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd, firstRead);
    }

    /// <summary>
    /// Adds receiptType after the operator code; otherwise identical in shape and forwarding to
    /// opReadDGFEDate.
    /// </summary>
    public virtual System.Int16 opReadDGFEDate2(System.Int16 operatorCode, global::MelreRa.enumTipologiaScontrinoDGFE receiptType, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 dDEnd, System.Int16 mMEnd, System.Int16 yYYYEnd, System.Boolean firstRead)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opReadDGFEDate2", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opReadDGFEDate2(operatorCode, receiptType, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd, firstRead);
    }

    /// <summary>
    /// Number-range variant with receiptType; firstRead is the last argument, as in the other read
    /// methods.
    /// </summary>
    public virtual System.Int16 opReadDGFEByNumbers(System.Int16 operatorCode, global::MelreRa.enumTipologiaScontrinoDGFE receiptType, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 startNumber, System.Int16 endNumber, System.Boolean firstRead)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opReadDGFEByNumbers", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opReadDGFEByNumbers(operatorCode, receiptType, dDStart, mMStart, yYYYStart, startNumber, endNumber, firstRead);
    }

    /// <summary>
    /// ejContentFile is forwarded as a plain string; no file is opened or created by this wrapper.
    /// </summary>
    public virtual System.Int16 QueryContent(System.Int16 operatorCode, global::MelreRa.enumTipologiaScontrinoDGFE receiptType, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 dDEnd, System.Int16 mMEnd, System.Int16 yYYYEnd, System.String ejContentFile)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("QueryContent", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.QueryContent(operatorCode, receiptType, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd, ejContentFile);
    }

    /// <summary>
    /// Like QueryContent, but with a start date and a number range in place of an end date.
    /// </summary>
    public virtual System.Int16 QueryContentByNumbers(System.Int16 operatorCode, global::MelreRa.enumTipologiaScontrinoDGFE receiptType, System.Int16 dDStart, System.Int16 mMStart, System.Int16 yYYYStart, System.Int16 startNumber, System.Int16 endNumber, System.String ejContentFile)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("QueryContentByNumbers", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.QueryContentByNumbers(operatorCode, receiptType, dDStart, mMStart, yYYYStart, startNumber, endNumber, ejContentFile);
    }

    /// <summary>
    /// Only the operator code is forwarded; the wrapper asks for no confirmation before passing the
    /// call on.
    /// </summary>
    public virtual System.Int16 opDGFEFormat(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opDGFEFormat", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opDGFEFormat(operatorCode);
    }

    /// <summary>
    /// invoiceNumber is Int32, unlike most numeric parameters in this class, so values above the
    /// Int16 maximum of 32767 pass through unchanged.
    /// </summary>
    public virtual System.Int16 PrintInvoice(System.Int16 operatorCode, System.Int32 invoiceNumber)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintInvoice", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintInvoice(operatorCode, invoiceNumber);
    }

    /// <summary>
    /// fiscalDocumentNumber is also Int32 and is forwarded as is.
    /// </summary>
    public virtual System.Int16 PrintFiscalDocument(System.Int16 operatorCode, System.Int32 fiscalDocumentNumber)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintFiscalDocument", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintFiscalDocument(operatorCode, fiscalDocumentNumber);
    }

    /// <summary>
    /// Each of the six opT methods takes randomNumber and keyword and passes them on untouched. The
    /// wrapper neither generates nor checks them, and it does not enforce any order among the opT
    /// calls.
    /// </summary>
    public virtual System.Int16 opTActiveTicketMode(System.Int16 randomNumber, System.Int16 keyword)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opTActiveTicketMode", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opTActiveTicketMode(randomNumber, keyword);
    }

    /// <summary>
    /// Forwards the same two values as opTActiveTicketMode; any required sequencing is left to the
    /// caller and the control.
    /// </summary>
    public virtual System.Int16 opTOpenTicket(System.Int16 randomNumber, System.Int16 keyword)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opTOpenTicket", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opTOpenTicket(randomNumber, keyword);
    }

    /// <summary>
    /// Adds typePrint, fontRow and rowToPrint after the two shared values; the row text is sent as
    /// given.
    /// </summary>
    public virtual System.Int16 opTPrintTicket(System.Int16 randomNumber, System.Int16 keyword, System.Int16 typePrint, System.Int16 fontRow, System.String rowToPrint)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opTPrintTicket", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opTPrintTicket(randomNumber, keyword, typePrint, fontRow, rowToPrint);
    }

    /// <summary>
    /// Same two-value forward as the other opT methods.
    /// </summary>
    public virtual System.Int16 opTCloseTicket(System.Int16 randomNumber, System.Int16 keyword)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opTCloseTicket", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opTCloseTicket(randomNumber, keyword);
    }

    /// <summary>
    /// Same two-value forward; no state is cleared on this side.
    /// </summary>
    public virtual System.Int16 opTCancelTicket(System.Int16 randomNumber, System.Int16 keyword)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opTCancelTicket", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opTCancelTicket(randomNumber, keyword);
    }

    /// <summary>
    /// Same two-value forward.
    /// </summary>
    public virtual System.Int16 opTDeactiveTicketMode(System.Int16 randomNumber, System.Int16 keyword)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("opTDeactiveTicketMode", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.opTDeactiveTicketMode(randomNumber, keyword);
    }

    /// <summary>
    /// Returns nothing, so the wrapper offers no success value. A caller wanting to confirm the
    /// outcome can query PortIsOpen afterwards.
    /// </summary>
    public virtual void PortOpen()
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PortOpen", ActiveXInvokeKind.MethodInvoke);
      }
      ocx.PortOpen();
    }

    /// <summary>
    /// Void as well; any failure can only show up as an exception from the control.
    /// </summary>
    public virtual void CommunicationTest()
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("CommunicationTest", ActiveXInvokeKind.MethodInvoke);
      }
      ocx.CommunicationTest();
    }

    /// <summary>
    /// Void forward; it does not check whether a port is open before calling.
    /// </summary>
    public virtual void PortClose()
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PortClose", ActiveXInvokeKind.MethodInvoke);
      }
      ocx.PortClose();
    }

    /// <summary>
    /// Returns the control's Boolean directly.
    /// </summary>
    public virtual System.Boolean PortIsOpen()
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PortIsOpen", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PortIsOpen();
    }

    /// <summary>
    /// The socket and USB methods return Int32 rather than the Int16 used by the printing methods.
    /// </summary>
    public virtual System.Int32 socketOpen()
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("socketOpen", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.socketOpen();
    }

    /// <summary>
    /// handleSocket is passed by reference straight through, so any value the control writes back
    /// lands in the caller's variable.
    /// </summary>
    public virtual System.Boolean socketIsOpen(ref System.Int32 handleSocket)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("socketIsOpen", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.socketIsOpen(ref handleSocket);
    }

    /// <summary>
    /// Takes no handle; the Int32 result comes from the control unchanged.
    /// </summary>
    public virtual System.Int32 SocketClose()
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("SocketClose", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.SocketClose();
    }

    /// <summary>
    /// Int32 result forwarded as is.
    /// </summary>
    public virtual System.Int32 UsbOpen()
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("UsbOpen", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.UsbOpen();
    }

    /// <summary>
    /// Boolean result forwarded as is.
    /// </summary>
    public virtual System.Boolean UsbIsOpen()
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("UsbIsOpen", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.UsbIsOpen();
    }

    /// <summary>
    /// Int32 result forwarded as is.
    /// </summary>
    public virtual System.Int32 UsbClose()
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("UsbClose", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.UsbClose();
    }

    /// <summary>
    /// The string is sent as given, with no length check or encoding step here.
    /// </summary>
    public virtual System.Int16 OutputStr(System.String outputSt)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("OutputStr", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.OutputStr(outputSt);
    }

    /// <summary>
    /// The decimal amount is forwarded unchanged; no rounding or sign check happens in the wrapper.
    /// </summary>
    public virtual System.Int16 CashIncoming(System.Int16 operatorCode, System.Decimal amount)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("CashIncoming", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.CashIncoming(operatorCode, amount);
    }

    /// <summary>
    /// Mirrors CashIncoming with the same parameter types.
    /// </summary>
    public virtual System.Int16 CashOutcoming(System.Int16 operatorCode, System.Decimal amount)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("CashOutcoming", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.CashOutcoming(operatorCode, amount);
    }

    /// <summary>
    /// BeginFiscalReceipt, CloseFiscalReceipt and EndFiscalReceipt are independent forwards, and
    /// the wrapper enforces no order between them.
    /// </summary>
    public virtual System.Int16 BeginFiscalReceipt(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("BeginFiscalReceipt", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.BeginFiscalReceipt(operatorCode);
    }

    /// <summary>
    /// Separate member from EndFiscalReceipt, though both take only the operator code.
    /// </summary>
    public virtual System.Int16 CloseFiscalReceipt(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("CloseFiscalReceipt", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.CloseFiscalReceipt(operatorCode);
    }

    /// <summary>
    /// Forwards to its own interface member, distinct from CloseFiscalReceipt.
    /// </summary>
    public virtual System.Int16 EndFiscalReceipt(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("EndFiscalReceipt", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.EndFiscalReceipt(operatorCode);
    }

    /// <summary>
    /// Takes only the operator code, unlike PrintRecVoidItem and PrintRecItemVoid, which also take
    /// item details.
    /// </summary>
    public virtual System.Int16 PrintRecVoid(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecVoid", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecVoid(operatorCode);
    }

    /// <summary>
    /// Here quantity comes before description32, while the refund and void variants take
    /// description32 first. Because the two differ in type (Single and String), swapping them at a
    /// call site fails to compile rather than misbehaving.
    /// </summary>
    public virtual System.Int16 PrintRecItem(System.Int16 operatorCode, System.Single quantity, System.String description32, System.Decimal price, System.Int16 departmentCode, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecItem", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecItem(operatorCode, quantity, description32, price, departmentCode, textAlignment);
    }

    /// <summary>
    /// description32 precedes quantity; price stays Decimal and departmentCode Int16, all forwarded
    /// in declared order.
    /// </summary>
    public virtual System.Int16 PrintRecRefund(System.Int16 operatorCode, System.String description32, System.Single quantity, System.Decimal price, System.Int16 departmentCode, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecRefund", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecRefund(operatorCode, description32, quantity, price, departmentCode, textAlignment);
    }

    /// <summary>
    /// Same signature and order as PrintRecRefund, forwarded to its own member.
    /// </summary>
    public virtual System.Int16 PrintRecRefundVoid(System.Int16 operatorCode, System.String description32, System.Single quantity, System.Decimal price, System.Int16 departmentCode, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecRefundVoid", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecRefundVoid(operatorCode, description32, quantity, price, departmentCode, textAlignment);
    }

    /// <summary>
    /// PrintRecVoidItem and PrintRecItemVoid have identical signatures but forward to differently
    /// named interface members; neither calls the other.
    /// </summary>
    public virtual System.Int16 PrintRecVoidItem(System.Int16 operatorCode, System.String description32, System.Single quantity, System.Decimal price, System.Int16 departmentCode, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecVoidItem", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecVoidItem(operatorCode, description32, quantity, price, departmentCode, textAlignment);
    }

    /// <summary>
    /// Forwards to PrintRecItemVoid on ocx, separately from PrintRecVoidItem above.
    /// </summary>
    public virtual System.Int16 PrintRecItemVoid(System.Int16 operatorCode, System.String description32, System.Single quantity, System.Decimal price, System.Int16 departmentCode, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecItemVoid", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecItemVoid(operatorCode, description32, quantity, price, departmentCode, textAlignment);
    }

    /// <summary>
    /// codPLU is Int32 and ean13 a string; both are forwarded as given, along with the
    /// operationKind selector and a spare string.
    /// </summary>
    public virtual System.Int16 PrintRecPlu(System.Int16 operatorCode, System.Int16 operationKind, System.Int32 codPLU, System.String ean13, System.Single quantity, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment, System.String spare)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecPlu", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecPlu(operatorCode, operationKind, codPLU, ean13, quantity, textAlignment, spare);
    }

    /// <summary>
    /// PrintRecAdjustment and PrintRecAjustment each forward to their own like-named member of ocx;
    /// neither delegates to the other.
    /// </summary>
    public virtual System.Int16 PrintRecAdjustment(System.Int16 operatorCode, System.String description32, System.Decimal adjustmentAmount, System.Int16 adjustmentKind, System.Int16 departmentCode, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecAdjustment", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecAdjustment(operatorCode, description32, adjustmentAmount, adjustmentKind, departmentCode, textAlignment);
    }

    /// <summary>
    /// Same parameters as PrintRecAdjustment, sent to the interface member of this exact name.
    /// </summary>
    public virtual System.Int16 PrintRecAjustment(System.Int16 operatorCode, System.String description32, System.Decimal adjustmentAmount, System.Int16 adjustmentKind, System.Int16 departmentCode, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecAjustment", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecAjustment(operatorCode, description32, adjustmentAmount, adjustmentKind, departmentCode, textAlignment);
    }

    /// <summary>
    /// Same parameter list as the two adjustment methods above, sent to a third interface member.
    /// </summary>
    public virtual System.Int16 PrintRecItemAdjustment(System.Int16 operatorCode, System.String description32, System.Decimal adjustmentAmount, System.Int16 adjustmentKind, System.Int16 departmentCode, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecItemAdjustment", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecItemAdjustment(operatorCode, description32, adjustmentAmount, adjustmentKind, departmentCode, textAlignment);
    }

    /// <summary>
    /// typePayment and indexPayment are forwarded together; the wrapper does not check that they
    /// agree.
    /// </summary>
    public virtual System.Int16 PrintRecTotal(System.Int16 operatorCode, System.String description32, System.Decimal amount, global::MelreRa.enumPAYMENT_TYPE typePayment, System.Int16 indexPayment, global::MelreRa.enumEPS_ALIGNLIGHT textAlignment)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecTotal", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecTotal(operatorCode, description32, amount, typePayment, indexPayment, textAlignment);
    }

    /// <summary>
    /// typePrint is an enum value passed straight through together with spareWord.
    /// </summary>
    public virtual System.Int16 PrintRecSubtotal(System.Int16 operatorCode, global::MelreRa.enumTipoStampaVisSubTotale typePrint, System.String spareWord)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecSubtotal", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecSubtotal(operatorCode, typePrint, spareWord);
    }

    /// <summary>
    /// Five-argument overload: it appends an empty string for extra and calls through reflection,
    /// like the short SendDocumentByEmail.
    /// </summary>
    public virtual System.Int16 PrintRecText(System.Int16 operatorCode, System.Int16 rowType, System.Int16 rowIndex, System.Int16 rowFont, System.String rowText)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecText", ActiveXInvokeKind.MethodInvoke);
      }
      // The sixth element fills the extra parameter; the array must match the interface member's
      // parameter count or Invoke throws.
      object[] arguments = new object[] { operatorCode, rowType, rowIndex, rowFont, rowText, "" };
      System.Reflection.MethodInfo method = typeof(global::MelreRa._MivolixFPControl).GetMethod("PrintRecText");
      return (System.Int16)method.Invoke(ocx, arguments);
    }

    /// <summary>
    /// Direct call with extra supplied by the caller.
    /// </summary>
    public virtual System.Int16 PrintRecText(System.Int16 operatorCode, System.Int16 rowType, System.Int16 rowIndex, System.Int16 rowFont, System.String rowText, System.String extra)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecText", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecText(operatorCode, rowType, rowIndex, rowFont, rowText, extra);
    }

    /// <summary>
    /// Five-argument overload built like the short PrintRecText, with an empty string as extra.
    /// </summary>
    public virtual System.Int16 PrintRecMessage(System.Int16 operatorCode, System.Int16 rowType, System.Int16 rowIndex, System.Int16 rowFont, System.String rowText)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecMessage", ActiveXInvokeKind.MethodInvoke);
      }
      // Same array layout as PrintRecText; only the looked-up member name differs.
      object[] arguments = new object[] { operatorCode, rowType, rowIndex, rowFont, rowText, "" };
      System.Reflection.MethodInfo method = typeof(global::MelreRa._MivolixFPControl).GetMethod("PrintRecMessage");
      return (System.Int16)method.Invoke(ocx, arguments);
    }

    /// <summary>
    /// Direct call passing extra unchanged.
    /// </summary>
    public virtual System.Int16 PrintRecMessage(System.Int16 operatorCode, System.Int16 rowType, System.Int16 rowIndex, System.Int16 rowFont, System.String rowText, System.String extra)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecMessage", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecMessage(operatorCode, rowType, rowIndex, rowFont, rowText, extra);
    }

    /// <summary>
    /// Returns the control's Int16 directly; any number it reports is limited to that type's range.
    /// </summary>
    public virtual System.Int16 GetFiscalReceiptNumber(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("GetFiscalReceiptNumber", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.GetFiscalReceiptNumber(operatorCode);
    }

    /// <summary>
    /// BeginNoFiscalReceipt and BeginNonFiscal are separate interface members; this wrapper does
    /// not link either one to a particular end method.
    /// </summary>
    public virtual System.Int16 BeginNoFiscalReceipt(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("BeginNoFiscalReceipt", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.BeginNoFiscalReceipt(operatorCode);
    }

    /// <summary>
    /// Forwards to BeginNonFiscal on ocx.
    /// </summary>
    public virtual System.Int16 BeginNonFiscal(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("BeginNonFiscal", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.BeginNonFiscal(operatorCode);
    }

    /// <summary>
    /// Takes rowFont and rowText with the operator code, like PrintNormal, but forwards to a
    /// different member.
    /// </summary>
    public virtual System.Int16 PrintRecNormal(System.Int16 operatorCode, System.Int16 rowFont, System.String rowText)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintRecNormal", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintRecNormal(operatorCode, rowFont, rowText);
    }

    /// <summary>
    /// Same three parameters as PrintRecNormal.
    /// </summary>
    public virtual System.Int16 PrintNormal(System.Int16 operatorCode, System.Int16 rowFont, System.String rowText)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintNormal", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintNormal(operatorCode, rowFont, rowText);
    }

    /// <summary>
    /// Returns Object rather than the Int16 used by the Begin methods, so callers must cast or
    /// inspect the returned object themselves.
    /// </summary>
    public virtual System.Object EndNoFiscalReceipt(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("EndNoFiscalReceipt", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.EndNoFiscalReceipt(operatorCode);
    }

    /// <summary>
    /// Also returns Object, passed back exactly as the control supplies it.
    /// </summary>
    public virtual System.Object EndNonFiscal(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("EndNonFiscal", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.EndNonFiscal(operatorCode);
    }

    /// <summary>
    /// Ten arguments are forwarded in declared order. Because several adjacent parameters are
    /// Int16, swapping two of them compiles without error and silently sends the wrong values.
    /// </summary>
    public virtual System.Int16 PrintBarcode(System.Int16 operatorCode, System.Int16 position, System.Int16 width, System.Int16 height, System.Int16 hRI, System.Int16 hRIF, System.String extra1, System.String extra2, System.Int16 barcodeType, System.String barcode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrintBarcode", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrintBarcode(operatorCode, position, width, height, hRI, hRIF, extra1, extra2, barcodeType, barcode);
    }

    /// <summary>
    /// Returns the control's Int16 status result unchanged.
    /// </summary>
    public virtual System.Int16 PrinterStatus(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrinterStatus", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrinterStatus(operatorCode);
    }

    /// <summary>
    /// Separate member from PrinterStatus, with the same single parameter and Int16 result.
    /// </summary>
    public virtual System.Int16 PrinterRTStatus(System.Int16 operatorCode)
    {
      if (ocx == null)
      {
        throw new InvalidActiveXStateException("PrinterRTStatus", ActiveXInvokeKind.MethodInvoke);
      }
      return ocx.PrinterRTStatus(operatorCode);
    }
  }
}
