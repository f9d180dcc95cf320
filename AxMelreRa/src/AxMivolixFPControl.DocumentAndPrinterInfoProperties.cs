/*
 * Exposes a block of status values held by the hosted ActiveX control as properties of the AxHost
 * wrapper, nearly all of them read-only. Every accessor follows the same pattern. It checks that
 * the ocx field is non-null and throws AxHost.InvalidActiveXStateException, naming the property
 * and whether a get or a set was tried, when it is null. Otherwise it forwards straight to the
 * same-named member of ocx. Nothing is cached or converted here, so each read returns whatever the
 * control reports at that moment, and every call depends on ocx having been assigned elsewhere in
 * the partial class. OEMStringConversion is the only member with a setter.
 */
using System;
using System.Windows.Forms;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace AxMelreRa
{
	public partial class AxMivolixFPControl : AxHost {
/// <summary>
/// The DispId is fixed for each member and not derived from its position. In this block the values
/// fall by one per property, from 1745034288 here down to 1745034232 at the end, so moving a
/// property in the file does not renumber it.
/// </summary>
[DispId(1745034288)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual bool LastFiscalDocDefaultPrintFiscalDoc {
get {
 // The string argument names the property in the exception, so it must be kept in step with the
 // property name if either is renamed; PropertyGet marks the failed access as a read.
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastFiscalDocDefaultPrintFiscalDoc", AxHost.ActiveXInvokeKind.PropertyGet);
// No copy is kept in the wrapper, so two reads in a row can return different values if the control
// changed the value between them.
return ocx.LastFiscalDocDefaultPrintFiscalDoc;
}
}
/// <summary>
/// DesignerSerializationVisibility.Hidden stops the Windows Forms designer from writing this
/// property into generated initialization code; for a getter-only property there would be nothing
/// to restore anyway.
/// </summary>
[DispId(1745034287)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastTrailerLineNumber {
// short is 16-bit, so values read through this and the other short properties lie between -32768
// and 32767; assigning one to an int needs no cast, but narrowing an int back to short needs an
// explicit one.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTrailerLineNumber", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTrailerLineNumber;
}
}
[DispId(1745034286)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastTrailerLineDescription {
// The string comes back exactly as the control returns it; no trimming, length check or null check
// on the result happens here, so callers must handle empty or null themselves.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTrailerLineDescription", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTrailerLineDescription;
}
}
[DispId(1745034285)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastFSN {
// Like the neighbouring string members, this returns the control's text unparsed; any layout
// inside the string is defined by the control, not by this wrapper.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastFSN", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastFSN;
}
}
[DispId(1745034284)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastAPPROVAL {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastAPPROVAL", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastAPPROVAL;
}
}
[DispId(1745034283)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastAREAID {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastAREAID", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastAREAID;
}
}
[DispId(1745034282)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastSec {
// Each property does its own null check on ocx, so if ocx becomes null between two reads, a later
// property can throw even though an earlier one just succeeded.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastSec", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastSec;
}
}
[DispId(1745034281)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastZReportNumber {
// Reading this and LastTicketNumber takes two separate calls into ocx, and nothing here guarantees
// that both values come from the same moment.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastZReportNumber", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastZReportNumber;
}
}
[DispId(1745034280)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastTicketNumber {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTicketNumber", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTicketNumber;
}
}
[DispId(1745034279)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastDocType {
// The result is a bare short code; any meaning given to particular values is defined by the
// control, and no enum or range check is applied in this wrapper.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastDocType", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastDocType;
}
}
[DispId(1745034278)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastRowFont {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastRowFont", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastRowFont;
}
}
[DispId(1745034277)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastOperationType {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastOperationType", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastOperationType;
}
}
[DispId(1745034276)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastEJRowNumber {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastEJRowNumber", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastEJRowNumber;
}
}
[DispId(1745034275)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual System.DateTime LastTimeStamp {
// The value is returned as System.DateTime with no time-zone conversion or range adjustment in
// this wrapper.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTimeStamp", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTimeStamp;
}
}
[DispId(1745034274)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastFMData {
// Like LastReportData below, this is a single raw string; splitting it into fields is left to the
// caller.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastFMData", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastFMData;
}
}
[DispId(1745034273)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastReportData {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastReportData", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastReportData;
}
}
/// <summary>
/// Unlike its neighbours, this flag can be written as well as read. Because of Hidden, a value
/// chosen in the designer's property grid is not saved into generated code, so it has to be set in
/// code at run time, once ocx exists.
/// </summary>
[DispId(1745034272)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual bool OEMStringConversion {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("OEMStringConversion", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.OEMStringConversion;
}
set {
 // PropertySet tells the exception that a write, not a read, failed. The new value is passed on
 // unchanged, so any check or rejection of it happens inside the control.
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("OEMStringConversion", AxHost.ActiveXInvokeKind.PropertySet);
ocx.OEMStringConversion = value;
}
}
[DispId(1745034271)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastForeignCurrencyCode {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastForeignCurrencyCode", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastForeignCurrencyCode;
}
}
[DispId(1745034270)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastForeignCurrencyDescription {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastForeignCurrencyDescription", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastForeignCurrencyDescription;
}
}
/// <summary>
/// This rate is a double, while the amounts further down are decimal; C# has no implicit conversion
/// between the two, so mixing them in arithmetic needs an explicit cast, for example (decimal)rate
/// * amount.
/// </summary>
[DispId(1745034269)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual double LastForeignCurrencyChangeRate {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastForeignCurrencyChangeRate", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastForeignCurrencyChangeRate;
}
}
[DispId(1745034268)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastNCategoryPLU {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastNCategoryPLU", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastNCategoryPLU;
}
}
[DispId(1745034267)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastRxDataInClientServerMode {
get {
 // Received data is handed back as one string without decoding; the same holds for
 // LastRxFrameInDirectIoMode further down.
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastRxDataInClientServerMode", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastRxDataInClientServerMode;
}
}
[DispId(1745034266)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual int LastInvoiceStartNumber {
// The invoice bounds are int (32-bit, up to 2147483647), wider than the short counters above, so
// they need no narrowing when stored in int variables.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastInvoiceStartNumber", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastInvoiceStartNumber;
}
}
[DispId(1745034265)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual int LastInvoiceEndNumber {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastInvoiceEndNumber", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastInvoiceEndNumber;
}
}
[DispId(1745034264)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual int LastTotalDocumentClassI {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTotalDocumentClassI", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTotalDocumentClassI;
}
}
[DispId(1745034263)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual int LastTotalDocumentClassIII {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTotalDocumentClassIII", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTotalDocumentClassIII;
}
}
[DispId(1745034262)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual decimal LastAmountFromScale {
// decimal is exact in base 10, so adding 0.10 and 0.20 gives exactly 0.30; keep amounts read here
// in decimal, not double, to avoid rounding drift.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastAmountFromScale", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastAmountFromScale;
}
}
[DispId(1745034261)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual int LastWeightFromScale {
// The weight is an int while the amount above is decimal; this wrapper applies no unit or scale
// conversion to either.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastWeightFromScale", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastWeightFromScale;
}
}
[DispId(1745034260)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual decimal LastTotalDiscountDep {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTotalDiscountDep", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTotalDiscountDep;
}
}
[DispId(1745034259)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual decimal LastTotalDiscountSubtotal {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTotalDiscountSubtotal", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTotalDiscountSubtotal;
}
}
[DispId(1745034258)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual int LastTotalItemRead {
// Like the totals around it, this count is read separately from each amount property, so totals
// read one after another are not taken as a single snapshot.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTotalItemRead", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTotalItemRead;
}
}
[DispId(1745034257)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual decimal LastTotalAmountRead {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTotalAmountRead", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTotalAmountRead;
}
}
[DispId(1745034256)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual decimal LastTotalGrossAmount {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTotalGrossAmount", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTotalGrossAmount;
}
}
[DispId(1745034255)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual decimal LastTotalVatAmount {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastTotalVatAmount", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastTotalVatAmount;
}
}
[DispId(1745034254)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastPrinterModel {
// The printer identity strings from here to LastCountryDependentField are read one by one, each
// with its own ocx check and its own call into the control.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastPrinterModel", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastPrinterModel;
}
}
[DispId(1745034253)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastPrinterVersion {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastPrinterVersion", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastPrinterVersion;
}
}
[DispId(1745034252)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastPrinterCountry {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastPrinterCountry", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastPrinterCountry;
}
}
[DispId(1745034251)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastPrFontCodePage {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastPrFontCodePage", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastPrFontCodePage;
}
}
[DispId(1745034250)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastEjFontCodePage {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastEjFontCodePage", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastEjFontCodePage;
}
}
[DispId(1745034249)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastKernelVersion {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastKernelVersion", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastKernelVersion;
}
}
[DispId(1745034248)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastFiscalEngineVersion {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastFiscalEngineVersion", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastFiscalEngineVersion;
}
}
[DispId(1745034247)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastConfigurationCode {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastConfigurationCode", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastConfigurationCode;
}
}
[DispId(1745034246)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastCustomizationCode {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastCustomizationCode", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastCustomizationCode;
}
}
[DispId(1745034245)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastCountryDependentField {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastCountryDependentField", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastCountryDependentField;
}
}
[DispId(1745034244)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastParameter {
// Returned as a string even where the content may look numeric; converting it, for example with
// int.Parse, is the caller's task, and such a conversion throws on text that is not a number.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastParameter", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastParameter;
}
}
[DispId(1745034243)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastIndex {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastIndex", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastIndex;
}
}
[DispId(1745034242)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastConfigAndStatus {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastConfigAndStatus", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastConfigAndStatus;
}
}
[DispId(1745034241)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastRxFrameInDirectIoMode {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastRxFrameInDirectIoMode", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastRxFrameInDirectIoMode;
}
}
[DispId(1745034240)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastLanParameter {
// This short and LastLanParameterValue below are separate reads; nothing in the wrapper ties a
// selector to its value or reads the pair together. The email, ScoSicuro and receipt image pairs
// that follow work the same way.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastLanParameter", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastLanParameter;
}
}
[DispId(1745034239)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastIpVersion {
// Returned as a short code like the other selectors; no mapping to System.Net address families is
// done here.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastIpVersion", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastIpVersion;
}
}
[DispId(1745034238)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastLanParameterValue {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastLanParameterValue", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastLanParameterValue;
}
}
[DispId(1745034237)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastEmailParameter {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastEmailParameter", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastEmailParameter;
}
}
[DispId(1745034236)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastEmailParameterValue {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastEmailParameterValue", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastEmailParameterValue;
}
}
[DispId(1745034235)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastScoSicuroParameter {
// The name is used as it stands in both the property and the exception argument, so a rename must
// change both.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastScoSicuroParameter", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastScoSicuroParameter;
}
}
[DispId(1745034234)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastScoSicuroParameterValue {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastScoSicuroParameterValue", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastScoSicuroParameterValue;
}
}
[DispId(1745034233)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual short LastReceiptImageParameter {
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastReceiptImageParameter", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastReceiptImageParameter;
}
}
[DispId(1745034232)]
[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
public virtual string LastReceiptImageParameterValue {
// This is the last member of the block and has the lowest DispId of the group; a property added
// after it needs its own DispId that the control recognises, plus the same null check and
// forwarding pattern.
get {
 if (this.ocx == null) throw new AxHost.InvalidActiveXStateException("LastReceiptImageParameterValue", AxHost.ActiveXInvokeKind.PropertyGet);
return ocx.LastReceiptImageParameterValue;
}
}
	}

}
