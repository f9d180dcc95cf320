/*
 * Exposes values held by a hosted ActiveX control as typed .NET properties, so a Windows Forms
 * application can read results the control last produced and change a few connection settings.
 * Every property follows one pattern: check that the ocx member is set, and if it is not, throw
 * InvalidActiveXStateException naming the property and whether a get or a set failed; otherwise
 * forward the call unchanged. No state is kept here, so each read goes straight to the control and
 * returns whatever it holds at that moment. Nothing works until ocx is non-null, and every access,
 * read or write, throws while it is null.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Security;
using System.Windows.Forms;
using System.Windows.Forms.Design;
namespace AxMelreRa
{
	public partial class AxMivolixFPControl : AxHost
	{
		/// <summary>
		/// Hidden stops the Windows Forms designer from serializing this value into generated form
		/// code, so the designer does not read it while ocx may still be null. DispId gives the
		/// property's COM dispatch number. The numbers fall by one per property, from 1745034342
		/// here down to 1745034289 at the end, and each must stay unique.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034342)]
		public virtual decimal LastImportoContanteDesc {
			get {
				// The guard runs before any access, so with ocx null the caller gets a descriptive
				// exception instead of a NullReferenceException.
				if (this.ocx == null) {
					// The exception reports this name string and the PropertyGet kind. When
					// copying this block for a new property, change both to match, or errors will
					// point at the wrong member.
					throw new AxHost.InvalidActiveXStateException("LastImportoContanteDesc", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				// The decimal is returned exactly as the control gives it, with no rounding or
				// scaling in this wrapper.
				return this.ocx.LastImportoContanteDesc;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034341)]
		public virtual decimal LastGranTotaleNoteDiCredito {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastGranTotaleNoteDiCredito", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastGranTotaleNoteDiCredito;
			}
		}

		/// <summary>
		/// A short code sits between two decimal totals. A caller that pairs it with LastGranTotale
		/// makes two separate calls to the control.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034340)]
		public virtual short LastGrandTotalCode {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastGrandTotalCode", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastGrandTotalCode;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034339)]
		public virtual decimal LastGranTotale {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastGranTotale", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastGranTotale;
			}
		}

		/// <summary>
		/// Typed int rather than short, so the wrapper does not cap this count at 32767; the int
		/// limit is 2147483647.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034338)]
		public virtual int LastNumAzzeramenti {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastNumAzzeramenti", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastNumAzzeramenti;
			}
		}

		/// <summary>
		/// LastDGFEState, LastDGFEUtil, LastDGFENum and LastDGFESize are four independent getters.
		/// Nothing here reads them as one snapshot, so each value comes from its own call.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034337)]
		public virtual short LastDGFEState {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastDGFEState", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastDGFEState;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034336)]
		public virtual short LastDGFEUtil {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastDGFEUtil", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastDGFEUtil;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034335)]
		public virtual short LastDGFENum {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastDGFENum", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastDGFENum;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034334)]
		public virtual short LastDGFESize {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastDGFESize", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastDGFESize;
			}
		}

		/// <summary>
		/// The bool comes back unchanged; no default or caching is applied here.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034333)]
		public virtual bool LastIsPaymentLightGlobal {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastIsPaymentLightGlobal", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastIsPaymentLightGlobal;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034332)]
		public virtual short LastCodPLU {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastCodPLU", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastCodPLU;
			}
		}

		/// <summary>
		/// Strings such as this one pass through without trimming and without a null check.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034331)]
		public virtual string LastDescPLU {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastDescPLU", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastDescPLU;
			}
		}

		/// <summary>
		/// LastPrice1PLU, LastPrice2PLU and LastPrice3PLU use Decimal, the same type as decimal.
		/// Each getter fetches one price per call.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034330)]
		public virtual Decimal LastPrice1PLU {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastPrice1PLU", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastPrice1PLU;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034329)]
		public virtual Decimal LastPrice2PLU {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastPrice2PLU", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastPrice2PLU;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034328)]
		public virtual Decimal LastPrice3PLU {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastPrice3PLU", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastPrice3PLU;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034327)]
		public virtual short LastNRepPLU {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastNRepPLU", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastNRepPLU;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034326)]
		public virtual string LastBarcodePLU {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastBarcodePLU", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastBarcodePLU;
			}
		}

		/// <summary>
		/// Read-only: there is no setter, so nothing in this wrapper can change LastNKey.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034325)]
		public virtual short LastNKey {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastNKey", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastNKey;
			}
		}

		/// <summary>
		/// The enum type comes from the MelreRa interop namespace. The value is returned without
		/// conversion or range check here.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034324)]
		public virtual MelreRa.enumSubRim LastTipoRichiestaSubTotal {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastTipoRichiestaSubTotal", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastTipoRichiestaSubTotal;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034323)]
		public virtual Decimal LastSubRim {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastSubRim", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastSubRim;
			}
		}

		/// <summary>
		/// LastTotItemPLU is a double while the neighbouring LastTotAmountPLU is decimal. Combining
		/// them needs an explicit cast, because C# has no implicit conversion between double and
		/// decimal.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034322)]
		public virtual double LastTotItemPLU {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastTotItemPLU", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastTotItemPLU;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034321)]
		public virtual Decimal LastTotAmountPLU {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastTotAmountPLU", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastTotAmountPLU;
			}
		}

		/// <summary>
		/// The promotion group, from LastNumPromo to LastCodPLUPromo, mirrors the PLU group above:
		/// each getter reads one field, and the calls are not linked.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034320)]
		public virtual short LastNumPromo {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastNumPromo", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastNumPromo;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034319)]
		public virtual MelreRa.enumEPS_PROMO_TYPE LastTypePromo {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastTypePromo", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastTypePromo;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034318)]
		public virtual short LastCodKeyPromo {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastCodKeyPromo", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastCodKeyPromo;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034317)]
		public virtual string LastBarcodePromo {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastBarcodePromo", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastBarcodePromo;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034316)]
		public virtual string LastDescPromo {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastDescPromo", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastDescPromo;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034315)]
		public virtual decimal LastPricePromo {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastPricePromo", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastPricePromo;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034314)]
		public virtual short LastNRepPromo {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastNRepPromo", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastNRepPromo;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034313)]
		public virtual short LastCodPLUPromo {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastCodPLUPromo", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastCodPLUPromo;
			}
		}

		/// <summary>
		/// This is the first read-write property. The getter and the setter each run their own null
		/// guard, so setting a value before ocx exists throws just as reading does.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034312)]
		public virtual MelreRa.enumEPS_OPERATING_MODE OPERATING_Mode {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("OPERATING_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.OPERATING_Mode;
			}
			set {
				if (this.ocx == null) {
					// The PropertySet kind marks the failure as a write, letting a handler tell it
					// apart from a failed read of the same property.
					throw new AxHost.InvalidActiveXStateException("OPERATING_Mode", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// The value goes to the control as given. This wrapper checks neither the enum
				// value nor the order in which settings are made.
				this.ocx.OPERATING_Mode = value;
			}
		}

		/// <summary>
		/// Read-write like OPERATING_Mode. A value set here is not stored in this class, so reading
		/// it back asks the control again.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034311)]
		public virtual MelreRa.enumEPS_COMM_MODALITY COMM_Modality {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("COMM_Modality", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.COMM_Modality;
			}
			set {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("COMM_Modality", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.COMM_Modality = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034310)]
		public virtual string RemotePrinterIPAddress {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("RemotePrinterIPAddress", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.RemotePrinterIPAddress;
			}
			set {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("RemotePrinterIPAddress", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// A null or empty address is passed on unchanged; this wrapper neither parses nor
				// checks it.
				this.ocx.RemotePrinterIPAddress = value;
			}
		}

		/// <summary>
		/// Typed short, so any port assigned here must fit in -32768 to 32767.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034309)]
		public virtual short RemotePrinterTCPPortNumber {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("RemotePrinterTCPPortNumber", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.RemotePrinterTCPPortNumber;
			}
			set {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("RemotePrinterTCPPortNumber", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.RemotePrinterTCPPortNumber = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034308)]
		public virtual short TCPConnTimeOut {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("TCPConnTimeOut", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.TCPConnTimeOut;
			}
			set {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("TCPConnTimeOut", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// The timeout is forwarded as a raw short, with no unit applied or converted here.
				this.ocx.TCPConnTimeOut = value;
			}
		}

		/// <summary>
		/// LastPS2Key and LastPS2Fun are separate short reads, and the wrapper does not tie one to
		/// the other.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034307)]
		public virtual short LastPS2Key {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastPS2Key", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastPS2Key;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034306)]
		public virtual short LastPS2Fun {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastPS2Fun", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastPS2Fun;
			}
		}

		/// <summary>
		/// The Op and Imp properties pair by suffix: LastTotOp1 with LastTotImp1, and LastTotOp2
		/// with LastTotImp2. Each pair is a short next to a Decimal, and each value is fetched by
		/// its own call.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034305)]
		public virtual short LastTotOp1 {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastTotOp1", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastTotOp1;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034304)]
		public virtual Decimal LastTotImp1 {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastTotImp1", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastTotImp1;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034303)]
		public virtual short LastTotOp2 {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastTotOp2", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastTotOp2;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034302)]
		public virtual Decimal LastTotImp2 {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastTotImp2", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastTotImp2;
			}
		}

		/// <summary>
		/// Returns the DateTime the control's property yields, with no time zone or kind adjustment
		/// made here.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034301)]
		public virtual DateTime LastDatePeriodicalCheck {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastDatePeriodicalCheck", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastDatePeriodicalCheck;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034300)]
		public virtual int INVALID_SOCKET {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("INVALID_SOCKET", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.INVALID_SOCKET;
			}
		}

		/// <summary>
		/// LastMaintenanceCounterReset, LastMaintenanceCounterType and LastMaintenanceCounterValue
		/// are three independent reads. The value is an int, so it is not limited to the short
		/// range.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034299)]
		public virtual bool LastMaintenanceCounterReset {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastMaintenanceCounterReset", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastMaintenanceCounterReset;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034298)]
		public virtual MelreRa.enum_EPS_MAINTENANCE_COUNTER LastMaintenanceCounterType {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastMaintenanceCounterType", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastMaintenanceCounterType;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034297)]
		public virtual int LastMaintenanceCounterValue {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastMaintenanceCounterValue", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastMaintenanceCounterValue;
			}
		}

		/// <summary>
		/// The memory dump group returns the dump type, the start address string and the byte count
		/// next to the dump itself. The address and the dump come back as strings and are not
		/// parsed here.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034296)]
		public virtual MelreRa.enum_EPS_MEMORY_DUMP LastMemoryDumpType {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastMemoryDumpType", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastMemoryDumpType;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034295)]
		public virtual string LastMemoryDumpHexInitAddressToRead {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastMemoryDumpHexInitAddressToRead", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastMemoryDumpHexInitAddressToRead;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034294)]
		public virtual short LastMemoryDumpBytesToRead {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastMemoryDumpBytesToRead", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastMemoryDumpBytesToRead;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034293)]
		public virtual string LastMemoryDump {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastMemoryDump", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastMemoryDump;
			}
		}

		/// <summary>
		/// The fiscal document group holds the number, the line count, the header line count and a
		/// header flag. All are short except the bool flag, and each is read on its own.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034292)]
		public virtual short LastFiscalDocNumber {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastFiscalDocNumber", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastFiscalDocNumber;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034291)]
		public virtual short LastFiscalDocNumberOfLines {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastFiscalDocNumberOfLines", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastFiscalDocNumberOfLines;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034290)]
		public virtual short LastFiscalDocNumberOfHeaderLines {
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastFiscalDocNumberOfHeaderLines", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastFiscalDocNumberOfHeaderLines;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1745034289)]
		public virtual bool LastFiscalDocPrintHeader {
			// This is the last member of the class, and the guarded pass-through above is the
			// pattern to follow when adding a property.
			get {
				if (this.ocx == null) {
					throw new AxHost.InvalidActiveXStateException("LastFiscalDocPrintHeader", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastFiscalDocPrintHeader;
			}
		}
	}
}
