/*
 * Exposes a hosted ActiveX control's properties to .NET code as typed members of an AxHost
 * subclass. Every member follows the same path. It checks that the ocx reference exists. If ocx is
 * missing, it throws AxHost.InvalidActiveXStateException naming the member and whether a read or a
 * write was tried. Otherwise it forwards the call straight to ocx and returns or stores the value
 * unchanged. The wrapper keeps no state of its own, so every read reaches the control, and values
 * read one after another are not taken together as one snapshot.
 */
namespace AxMelreRa
{
	using System.Runtime.InteropServices;
	using System.ComponentModel;
	using System.Windows.Forms;
	using System.Drawing.Design;
	using IEnumVARIANT = System.Collections.IEnumerator;

	public partial class AxMivolixFPControl : AxHost
	{
		private MelreRa._MivolixFPControl ocx;

		private AxMivolixFPControlEventMulticaster eventMulticaster;

		private AxHost.ConnectionPointCookie cookie;

		private __MivolixFPControl_FPErrorEventHandler fpErrorHandlers;

		/// <summary>
		/// The control's class id is in no file of the project; this GUID is a new one that stands
		/// in for it.
		/// </summary>
		public AxMivolixFPControl() :
				base("3f6f0f4e-9a51-4c57-8d0e-5b2a7c1e94d3")
		{
		}

		/// <summary>
		/// Hidden stops the Windows Forms designer from saving this property into generated form
		/// code, so the designer never needs to call the getter to persist it. DispId gives the
		/// member its dispatch identifier, and across this class the identifiers fall by one from
		/// each member to the next.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034398)]
		public virtual decimal LastValoreTicket
		{
			// Only a getter exists, so callers can read LastValoreTicket through the wrapper but
			// never assign it.
			get
			{
				// The guard runs before ocx is touched. A read while ocx is null therefore
				// surfaces as InvalidActiveXStateException carrying "LastValoreTicket" and
				// PropertyGet, not as a NullReferenceException.
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastValoreTicket", AxHost.ActiveXInvokeKind.PropertyGet);
				// The value comes back as a decimal with no rounding, caching or conversion in the
				// wrapper, and each read asks the control again.
				return ocx.LastValoreTicket;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034397)]
		public virtual string LastDescValuta
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDescValuta", AxHost.ActiveXInvokeKind.PropertyGet);
				// The string is passed through as the control returns it, with no null or empty
				// check here, so callers must handle both themselves.
				return ocx.LastDescValuta;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034396)]
		public virtual double LastValoreValuta
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastValoreValuta", AxHost.ActiveXInvokeKind.PropertyGet);
				// This reading is a double while LastValoreTicket is a decimal, and C# will not
				// mix the two implicitly. For example, (decimal)LastValoreValuta *
				// LastValoreTicket compiles, but LastValoreValuta * LastValoreTicket does not.
				return ocx.LastValoreValuta;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034395)]
		public virtual short LastNumeroOperatore
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNumeroOperatore", AxHost.ActiveXInvokeKind.PropertyGet);
				// The short type bounds the result to -32768..32767, and the wrapper adds no
				// further range check.
				return ocx.LastNumeroOperatore;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034394)]
		public virtual string LastDescOpr
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDescOpr", AxHost.ActiveXInvokeKind.PropertyGet);
				// Passed through unchanged; read it in the same place as LastNumeroOperatore if
				// both are needed, because the two come from separate calls.
				return ocx.LastDescOpr;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034393)]
		public virtual short LastCodOprSegr
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastCodOprSegr", AxHost.ActiveXInvokeKind.PropertyGet);
				// Another independent short reading; no code here relates it to
				// LastNumeroOperatore.
				return ocx.LastCodOprSegr;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034392)]
		public virtual float LastPerOpr
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastPerOpr", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastPerOpr is a float, the narrowest floating type in this class. Showing it
				// alongside the decimal readings needs an explicit cast such as
				// (decimal)LastPerOpr.
				return ocx.LastPerOpr;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034391)]
		public virtual short LastNumFlag
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNumFlag", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastNumFlag and LastFlag are fetched by two separate calls, so nothing here
				// guarantees they describe the same moment.
				return ocx.LastNumFlag;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034390)]
		public virtual short LastFlag
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastFlag", AxHost.ActiveXInvokeKind.PropertyGet);
				// The same guard-then-forward pattern; the name in the exception is the only thing
				// that differs from the neighbouring getters.
				return ocx.LastFlag;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034389)]
		public virtual short LastNumConf
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNumConf", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastNumConf and LastConf, like the flag pair above, are read independently with
				// nothing tying them together.
				return ocx.LastNumConf;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034388)]
		public virtual short LastConf
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastConf", AxHost.ActiveXInvokeKind.PropertyGet);
				// Returned as short, exactly as the control reports it.
				return ocx.LastConf;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034387)]
		public virtual short LastNumRiga
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNumRiga", AxHost.ActiveXInvokeKind.PropertyGet);
				// A short reading with no bounds check beyond the type itself.
				return ocx.LastNumRiga;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034386)]
		public virtual string LastDescrRigaIntestazione
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDescrRigaIntestazione", AxHost.ActiveXInvokeKind.PropertyGet);
				// The string is handed back untouched, with no trimming or length limit applied by
				// the wrapper.
				return ocx.LastDescrRigaIntestazione;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034385)]
		public virtual string LastDescrMessage
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDescrMessage", AxHost.ActiveXInvokeKind.PropertyGet);
				// Passed through as is; an empty or null result is not distinguished here.
				return ocx.LastDescrMessage;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034384)]
		public virtual short LastTipoStampa
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastTipoStampa", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastTipoStampa and LastTipoRiga are separate short readings with no combined
				// accessor.
				return ocx.LastTipoStampa;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034383)]
		public virtual short LastTipoRiga
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastTipoRiga", AxHost.ActiveXInvokeKind.PropertyGet);
				// Each read is a fresh call to the control.
				return ocx.LastTipoRiga;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034382)]
		public virtual int LastMatrFisc
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastMatrFisc", AxHost.ActiveXInvokeKind.PropertyGet);
				// This is an int form. LastMatrFiscExtended below offers a string form, and no
				// code here converts between them, so each is read on its own.
				return ocx.LastMatrFisc;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034381)]
		public virtual string LastModel
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastModel", AxHost.ActiveXInvokeKind.PropertyGet);
				// A string reading returned unchanged.
				return ocx.LastModel;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034380)]
		public virtual string LastOEM
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastOEM", AxHost.ActiveXInvokeKind.PropertyGet);
				// Returned as the control supplies it; the wrapper does no formatting.
				return ocx.LastOEM;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034379)]
		public virtual string LastMatrFiscExtended
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastMatrFiscExtended", AxHost.ActiveXInvokeKind.PropertyGet);
				// The string counterpart of LastMatrFisc, fetched by its own call.
				return ocx.LastMatrFiscExtended;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034378)]
		public virtual short LastNContanteDesc
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNContanteDesc", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastNContanteDesc and LastDescContante are read separately, so pairing a number
				// with its text is left to the caller.
				return ocx.LastNContanteDesc;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034377)]
		public virtual string LastDescContante
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDescContante", AxHost.ActiveXInvokeKind.PropertyGet);
				// The string is passed through unchanged.
				return ocx.LastDescContante;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034376)]
		public virtual short LastNumFatt
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNumFatt", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastNumFatt, LastNRigheFatt and LastNRigheBiancheFatt are three independent
				// short readings. Summing them uses int arithmetic in C#, so 300 + 200 gives 500
				// without overflowing short.
				return ocx.LastNumFatt;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034375)]
		public virtual short LastNRigheFatt
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNRigheFatt", AxHost.ActiveXInvokeKind.PropertyGet);
				// A short reading forwarded without checks.
				return ocx.LastNRigheFatt;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034374)]
		public virtual short LastNRigheBiancheFatt
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNRigheBiancheFatt", AxHost.ActiveXInvokeKind.PropertyGet);
				// Returned as a short straight from the control.
				return ocx.LastNRigheBiancheFatt;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034373)]
		public virtual bool LastStampaIntestazione
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastStampaIntestazione", AxHost.ActiveXInvokeKind.PropertyGet);
				// A bool reading; the wrapper adds no default when the control is active.
				return ocx.LastStampaIntestazione;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034372)]
		public virtual string LastDescEsenzione
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDescEsenzione", AxHost.ActiveXInvokeKind.PropertyGet);
				// The string is returned unchanged.
				return ocx.LastDescEsenzione;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034371)]
		public virtual string LastDescrSuffPrefNumFatture
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDescrSuffPrefNumFatture", AxHost.ActiveXInvokeKind.PropertyGet);
				// The text and its position come from two calls; LastDescrSuffPrefNumFatturePos
				// below is the matching short.
				return ocx.LastDescrSuffPrefNumFatture;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034370)]
		public virtual short LastDescrSuffPrefNumFatturePos
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDescrSuffPrefNumFatturePos", AxHost.ActiveXInvokeKind.PropertyGet);
				// Returned as a short; the wrapper does not check it against the length of the
				// text above.
				return ocx.LastDescrSuffPrefNumFatturePos;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034369)]
		public virtual int LastNum
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNum", AxHost.ActiveXInvokeKind.PropertyGet);
				// An int reading passed through unchanged.
				return ocx.LastNum;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034368)]
		public virtual short LastParametroDaLeggere
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastParametroDaLeggere", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastParametroDaLeggere and LastDatoLetto are read separately, with no link
				// enforced here.
				return ocx.LastParametroDaLeggere;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034367)]
		public virtual short LastDatoLetto
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDatoLetto", AxHost.ActiveXInvokeKind.PropertyGet);
				// Each read reaches the control again; nothing is cached.
				return ocx.LastDatoLetto;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034366)]
		public virtual int LastTotalePezziLetti
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastTotalePezziLetti", AxHost.ActiveXInvokeKind.PropertyGet);
				// The int count pairs with the decimal amount in LastTotaleImportiLetti, but each
				// comes from its own call.
				return ocx.LastTotalePezziLetti;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034365)]
		public virtual decimal LastTotaleImportiLetti
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastTotaleImportiLetti", AxHost.ActiveXInvokeKind.PropertyGet);
				// Amounts are decimal, so adding several of these readings keeps exact base-ten
				// values, with no binary rounding.
				return ocx.LastTotaleImportiLetti;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034364)]
		public virtual int LastTotaleConteggiLetti
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastTotaleConteggiLetti", AxHost.ActiveXInvokeKind.PropertyGet);
				// An int reading; the wrapper does no overflow handling beyond the type.
				return ocx.LastTotaleConteggiLetti;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034363)]
		public virtual decimal LastImponibileLetto
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastImponibileLetto", AxHost.ActiveXInvokeKind.PropertyGet);
				// A decimal reading returned without rounding.
				return ocx.LastImponibileLetto;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034362)]
		public virtual double LastTotalePezziRepartoLetti
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastTotalePezziRepartoLetti", AxHost.ActiveXInvokeKind.PropertyGet);
				// This is a double, while LastTotalePezziLetti is an int. Comparing them promotes
				// the int, so 3 equals 3.0, but fractional values such as 2.5 have no int
				// counterpart.
				return ocx.LastTotalePezziRepartoLetti;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034361)]
		public virtual bool LastTotAC
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastTotAC", AxHost.ActiveXInvokeKind.PropertyGet);
				// A bool passed straight through.
				return ocx.LastTotAC;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034360)]
		public virtual string LastCPUsw
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastCPUsw", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastCPUsw, LastMFsw and LastState are strings returned exactly as the control
				// gives them.
				return ocx.LastCPUsw;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034359)]
		public virtual string LastMFsw
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastMFsw", AxHost.ActiveXInvokeKind.PropertyGet);
				// The string is not parsed or validated here.
				return ocx.LastMFsw;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034358)]
		public virtual string LastState
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastState", AxHost.ActiveXInvokeKind.PropertyGet);
				// Returned unchanged; the wrapper keeps no copy.
				return ocx.LastState;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034357)]
		public virtual int LastNS
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNS", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastNS and LastNR are separate int readings, each fetched on demand.
				return ocx.LastNS;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034356)]
		public virtual int LastNR
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastNR", AxHost.ActiveXInvokeKind.PropertyGet);
				// An int forwarded from the control.
				return ocx.LastNR;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034355)]
		public virtual string LastDGFE
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastDGFE", AxHost.ActiveXInvokeKind.PropertyGet);
				// A string reading passed through without checks.
				return ocx.LastDGFE;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034354)]
		public virtual bool Retry
		{
			// Retry is one of the few members with both a getter and a setter.
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("Retry", AxHost.ActiveXInvokeKind.PropertyGet);
				return ocx.Retry;
			}
			set
			{
				// The write guard reports PropertySet, so the exception tells the caller that a
				// write, not a read, was tried while ocx was null.
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("Retry", AxHost.ActiveXInvokeKind.PropertySet);
				// The value is handed to the control as given. The wrapper does no validation and
				// raises no change notification.
				ocx.Retry = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034353)]
		public virtual short Major
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("Major", AxHost.ActiveXInvokeKind.PropertyGet);
				// Major, Minor and Revision are three separate reads. For example, values 2, 1 and
				// 5 can be joined as $"{Major}.{Minor}.{Revision}" to give "2.1.5", though each
				// part is fetched by its own call.
				return ocx.Major;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034352)]
		public virtual short Minor
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("Minor", AxHost.ActiveXInvokeKind.PropertyGet);
				// A short reading forwarded unchanged.
				return ocx.Minor;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034351)]
		public virtual short Revision
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("Revision", AxHost.ActiveXInvokeKind.PropertyGet);
				// A short reading forwarded unchanged.
				return ocx.Revision;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034350)]
		public virtual bool OCXBusy
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("OCXBusy", AxHost.ActiveXInvokeKind.PropertyGet);
				// The flag is returned as read, and the wrapper adds no waiting or locking around
				// it.
				return ocx.OCXBusy;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034349)]
		public virtual short TimeoutOP
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("TimeoutOP", AxHost.ActiveXInvokeKind.PropertyGet);
				// Reading returns whatever value the control currently holds, including one set
				// through this property.
				return ocx.TimeoutOP;
			}
			set
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("TimeoutOP", AxHost.ActiveXInvokeKind.PropertySet);
				// The short parameter keeps the value within -32768..32767. The wrapper checks
				// neither sign nor size, so zero or negative values reach the control as given.
				ocx.TimeoutOP = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034348)]
		public virtual short TimeoutACK
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("TimeoutACK", AxHost.ActiveXInvokeKind.PropertyGet);
				return ocx.TimeoutACK;
			}
			set
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("TimeoutACK", AxHost.ActiveXInvokeKind.PropertySet);
				// As with TimeoutOP, the value is passed down unchecked.
				ocx.TimeoutACK = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034347)]
		public virtual short LastTimeoutOP
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastTimeoutOP", AxHost.ActiveXInvokeKind.PropertyGet);
				// LastTimeoutOP is read-only and separate from TimeoutOP. Nothing in this wrapper
				// copies one into the other, so setting TimeoutOP does not by itself make the two
				// readings equal here.
				return ocx.LastTimeoutOP;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034346)]
		public virtual short LastTimeoutACK
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("LastTimeoutACK", AxHost.ActiveXInvokeKind.PropertyGet);
				// The read-only companion to TimeoutACK, fetched by its own call.
				return ocx.LastTimeoutACK;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034345)]
		public virtual string ExtendedLicenseGraphic
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("ExtendedLicenseGraphic", AxHost.ActiveXInvokeKind.PropertyGet);
				// The licence string is returned exactly as stored in the control.
				return ocx.ExtendedLicenseGraphic;
			}
			set
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("ExtendedLicenseGraphic", AxHost.ActiveXInvokeKind.PropertySet);
				// Null or empty assignments are not intercepted; the string goes to the control
				// unchanged.
				ocx.ExtendedLicenseGraphic = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034344)]
		public virtual string ExtendedLicenseTicketing
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("ExtendedLicenseTicketing", AxHost.ActiveXInvokeKind.PropertyGet);
				return ocx.ExtendedLicenseTicketing;
			}
			set
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("ExtendedLicenseTicketing", AxHost.ActiveXInvokeKind.PropertySet);
				// The same pass-through rule as ExtendedLicenseGraphic, with no checks in the
				// wrapper.
				ocx.ExtendedLicenseTicketing = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745034343)]
		public virtual string ExtendedLicenseProgramming
		{
			get
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("ExtendedLicenseProgramming", AxHost.ActiveXInvokeKind.PropertyGet);
				return ocx.ExtendedLicenseProgramming;
			}
			set
			{
				if( ocx == null )  throw new AxHost.InvalidActiveXStateException("ExtendedLicenseProgramming", AxHost.ActiveXInvokeKind.PropertySet);
				// The value goes straight to the control; any failure comes from the control, not
				// from this setter.
				ocx.ExtendedLicenseProgramming = value;
			}
		}
	}
}
