/*
 * Declares the managed view of a COM component, made of a dispatch-only source interface, a dual
 * interface with its coclass, and numeric enums. The component calls FPError on the source
 * interface. That call reaches .NET handlers through the __MivolixFPControl_Event interface and
 * the matching delegate. Creating an ejFileClass instantiates ejFileClassClass, and callers then
 * use Add and Reset on it, or the extra members of ejFileClass___v0 if the object supports that
 * interface. Every member binds by the Guid, DispId or vtable position it carries, so these must
 * stay equal to what the registered component exposes. The same holds for every enum number.
 */
namespace MelreRa
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    #region "__MivolixFPControl Interface"

    /// <summary>
    /// Because the interface is IDispatch-only, each call goes through IDispatch::Invoke with
    /// DispId 1. Member order has no effect here, but the DispId does. ComEventInterface names this
    /// type as the event source, so its Guid is the IID used to find the component's connection
    /// point.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("66C18A1E-2593-4440-9690-1D70CB5B5D76")]
    public interface __MivolixFPControl
    {
        /// <summary>
        /// PreserveSig keeps the signature as written, so the runtime does not turn a failing
        /// HRESULT into an exception. Both arguments travel by reference in and out. A sink can
        /// change ErrorLevel or ErrorCode, and the component sees the new values after the call
        /// returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void FPError([In, Out] ref short ErrorLevel, [In, Out] ref int ErrorCode);
    }

    #endregion

    #region "__MivolixFPControl_Event Interface"

    /// <summary>
    /// ComEventInterface links this interface to __MivolixFPControl as the source and to
    /// __MivolixFPControl_EventProvider as the type that implements it. Casting the component
    /// object to this interface makes the runtime create that provider, which then advises a sink
    /// on the connection point. ComVisible(false) keeps this interface and the delegate below out
    /// of any COM export of the assembly.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden), ComEventInterface(typeof(__MivolixFPControl), typeof(__MivolixFPControl_EventProvider))]
    public interface __MivolixFPControl_Event
    {
        /// <summary>
        /// These are ordinary methods, not a C# event. Callers subscribe by calling
        /// add_FPError(handler) directly, because += has no event member to bind to here.
        /// </summary>
        void add_FPError(__MivolixFPControl_FPErrorEventHandler handler);
        /// <summary>
        /// Removal matches by delegate equality. Pass a delegate that wraps the same method and
        /// target as the one given to add_FPError.
        /// </summary>
        void remove_FPError(__MivolixFPControl_FPErrorEventHandler handler);
    }

    #endregion

    #region "__MivolixFPControl Event Handlers"

    /// <summary>
    /// The parameter list mirrors FPError exactly, ref short then ref int, both in and out, because
    /// the event provider invokes this delegate for each FPError call. It must keep that shape. A
    /// handler that assigns to either argument changes the value the component reads back.
    /// </summary>
    [ComVisible(false)]
    public delegate void __MivolixFPControl_FPErrorEventHandler([In, Out] ref short ErrorLevel, [In, Out] ref int ErrorCode);

    #endregion


    #region "_ejFileClass Interface"

    /// <summary>
    /// No InterfaceType attribute is present, so the runtime treats this interface as dual. Calls
    /// go through vtable slots that follow IDispatch's seven, in declaration order: Add in slot 7,
    /// then Reset in slot 8. Reordering or inserting members changes which slot each call reaches.
    /// ejFileClass carries the same Guid, so both name the same IID.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("F39A7729-727A-4BF5-8E28-4200BCBE7FCF")]
    public interface _ejFileClass
    {
        /// <summary>
        /// strLine is marshaled as a BSTR in both directions. The caller must pass a string
        /// variable, and whatever the component writes back replaces that variable after the call.
        /// A null string is sent as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        void Add([In, Out, MarshalAs(UnmanagedType.BStr)] ref string strLine);

        /// <summary>
        /// Without PreserveSig, a failing HRESULT from Reset surfaces as an exception rather than a
        /// return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809355)]
        void Reset();
    }

    #endregion

    #region "ejFileClassClass Class"

    /// <summary>
    /// Because the class is ComImport, new calls CoCreateInstance with this Guid as the CLSID.
    /// Creation therefore throws a COMException when no class is registered under it.
    /// ClassInterfaceType.None means no class interface is generated, so callers work through
    /// _ejFileClass or ejFileClass.
    /// </summary>
    [ComImport]
    [Guid("E1EFC93E-753D-4124-9124-ECC4929DBF7F")]
    [ClassInterface(ClassInterfaceType.None)]
    public class ejFileClassClass : _ejFileClass, ejFileClass
    {
        /// <summary>
        /// The extern InternalCall members have no managed body, and the runtime forwards each call
        /// to the COM object. The DispIds repeat those on _ejFileClass.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Add([In, Out, MarshalAs(UnmanagedType.BStr)] ref string strLine);

        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Reset();
    }

    #endregion

    #region "ejFileClass Interface"

    /// <summary>
    /// The CoClass attribute lets C# code write new ejFileClass(). That expression creates an
    /// ejFileClassClass and hands it back typed as this interface. The interface adds no members
    /// and shares its IID with _ejFileClass.
    /// </summary>
    [ComImport, Guid("F39A7729-727A-4BF5-8E28-4200BCBE7FCF"), CoClass(typeof(ejFileClassClass))]
    public interface ejFileClass : _ejFileClass
    {
    }

    #endregion

    #region "ejFileClass___v0 Interface"

    /// <summary>
    /// This interface has its own IID and is dual by default. Its vtable runs from slot 7:
    /// get_EJFileName 7, put_EJFileName 8, Add 9, Reset 10, get_errorCondition 11,
    /// put_errorCondition 12. Casting an ejFileClass object to it performs a QueryInterface, which
    /// throws InvalidCastException if the component does not implement this IID.
    /// </summary>
    [ComImport, Guid("B545DABC-5FC3-46DB-BB7C-4724C0413968"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface ejFileClass___v0
    {
        /// <summary>
        /// The getter returns a BSTR the runtime converts to a string. The setter sends its value
        /// one way only, marked [In], so nothing is copied back.
        /// </summary>
        [DispId(1073938442)]
        string EJFileName { [DispId(1073938442), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(1073938442), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Add and Reset reuse the DispIds of _ejFileClass. Through this interface, though, they
        /// occupy their own vtable slots, 9 and 10, so their position between the two properties
        /// must not change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        void Add([In, Out, MarshalAs(UnmanagedType.BStr)] ref string strLine);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809355)]
        void Reset();

        /// <summary>
        /// A bool in a COM interface marshals by default as VARIANT_BOOL. The runtime maps -1 and 0
        /// to true and false in both directions.
        /// </summary>
        [DispId(1073938446)]
        bool errorCondition { [DispId(1073938446), System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1073938446), System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }

    #endregion

    #region "enum enumEPS_ADDITIONAL_FISCAL_DOCUMENT_HEADER_LOCATION"

    /// <summary>
    /// Like every enum below, this one crosses COM as its int value. Renaming members is harmless,
    /// but renumbering changes what the component receives. No member is 0, so default(T) for this
    /// type names no member.
    /// </summary>
    [Guid("BDD72C6A-3B58-4449-AA35-EF666063813E")]
    public enum enumEPS_ADDITIONAL_FISCAL_DOCUMENT_HEADER_LOCATION
    {
        EPS_BEFORE_LOGO = 5,
        EPS_AFTER_LOGO = 6
    }

    #endregion

    #region "enum enumEPS_ALIGNLIGHT"

    [Guid("84A42C6A-8731-4847-BADE-467A9A80F8C1")]
    public enum enumEPS_ALIGNLIGHT
    {
        EPS_ALIGN_SX = 1,
        EPS_ALIGN_DX = 2,
        EPS_WEIGHT_ALIGN_SX = 3,
        EPS_WEIGHT_ALIGN_DX = 4
    }

    #endregion

    #region "enum enumEPS_COMM_MODALITY"

    /// <summary>
    /// Values are implicit: SERIAL 0, TCP 1, USB 2. Inserting a member before EPS_USB_COMM would
    /// shift its value to 3.
    /// </summary>
    [Guid("23142FE3-5C00-42B8-A933-DAD4286C9248")]
    public enum enumEPS_COMM_MODALITY
    {
        EPS_SERIAL_COMM = 0,
        EPS_TCP_COMM,
        EPS_USB_COMM
    }

    #endregion

    #region "enum enumEPS_EUROSETTINGS"

    /// <summary>
    /// Only UNKNOWN has the value 0, so an unset field of this type reads as
    /// EPS_EUROSETTINGS_UNKNOWN.
    /// </summary>
    [Guid("4F7C54D2-C2DB-4486-87DC-2608E9EA5F08")]
    public enum enumEPS_EUROSETTINGS
    {
        EPS_EUROSETTINGS_UNKNOWN = 0,
        EPS_EUROSETTINGS_LIRE = 1,
        EPS_EUROSETTINGS_EURO = 2
    }

    #endregion

    #region "enum enumEPS_INT_ERR"

    /// <summary>
    /// Values run explicitly from 1 to 42 without gaps. A code of 0 converted to this enum has no
    /// name, and Enum.IsDefined returns false for it.
    /// </summary>
    [Guid("2CFF414F-260B-4198-B1BA-AF0B3D9A1119")]
    public enum enumEPS_INT_ERR
    {
        EERR_CARTA_GIORNALE = 1,
        EERR_CARTA_SCONTRINO = 2,
        EERR_OFFLINE = 3,
        EERR_ERR_04 = 4,
        EERR_ERR_05 = 5,
        EERR_ERR_06 = 6,
        EERR_SLIP_KO = 7,
        EERR_TASTO_ERRATO = 8,
        EERR_DATA_INFERIORE = 9,
        EERR_DATA_ERRATA = 10,
        EERR_SEQUENZA_ERRATA = 11,
        EERR_DATI_INESISTENTI = 12,
        EERR_VALORE_ERRATO = 13,
        EERR_PROG_MATRICOLA = 14,
        EERR_GIA_ESISTENTE = 15,
        EERR_NON_PREVISTO = 16,
        EERR_IMPOSSIBILE_ORA = 17,
        EERR_NON_POSSIBILE = 18,
        EERR_SCRITTA_INVALIDA = 19,
        EERR_SUPERA_VALORE = 20,
        EERR_SUPERA_LIMITE = 21,
        EERR_NON_PROGRAMMATO = 22,
        EERR_CHIUDI_SCONTRINO = 23,
        EERR_CHIUDI_PAGAMENTO = 24,
        EERR_MANCA_OPERATORE = 25,
        EERR_CASSA_INFERIORE = 26,
        EERR_OLTRE_PROGRAMMAZ = 27,
        EERR_PC_NON_COLLEGATO = 28,
        EERR_MANCA_MODULO = 29,
        EERR_CHECKSUM_ERRATO = 30,
        EERR_DATI_INESISTENTI_PC = 31,
        EERR_ERR_32 = 32,
        EERR_ERR_33 = 33,
        EERR_MANCA_ATTIVAZIONE = 34,
        EERR_SLIP_CONNESSIONE = 35,
        EERR_ERR_36 = 36,
        EERR_SLIP_RIMUOVERE_MODULO = 37,
        EERR_EFT_POS_IN_ERRORE = 38,
        EERR_DOC_GIA_ANNULLATO = 39,
        EERR_DOC_GIA_RESO = 40,
        EERR_DOC_RIF_DOC_ANNULLO = 41,
        EERR_DOC_RIF_DOC_RESO = 42
    }

    #endregion

    #region "enum enumEPS_OPCODE"

    /// <summary>
    /// Declaration order is not value order: OP_CODE_SUBT is 1051 but sits between 1180 and 1181.
    /// Enum.GetValues sorts by value, so it yields OP_CODE_SUBT first, then 1171 to 1183, then
    /// 2020, 3020 and 3100 upward.
    /// </summary>
    [Guid("6295385D-643F-4AE9-BAA9-4553B54352E2")]
    public enum enumEPS_OPCODE
    {
        OP_CODE_CONT_RIM = 1171,
        OP_CODE_CONT_REST = 1172,
        OP_CODE_CONTVAL_RIM = 1173,
        OP_CODE_CONTVAL_REST = 1174,
        OP_CODE_ASSEG_RIM = 1175,
        OP_CODE_ASSEG_REST = 1176,
        OP_CODE_ASSEGVAL_RIM = 1177,
        OP_CODE_ASSEGVAL_REST = 1178,
        OP_CODE_TICKET_RIM = 1179,
        OP_CODE_TICKET_REST = 1180,
        OP_CODE_SUBT = 1051,
        OP_CODE_SUBT_RIM = 1181,
        OP_CODE_CONTDESC_RIM = 1182,
        OP_CODE_CONTDESC_REST = 1183,
        OP_CODE_DGFENUMPRO_VAL = 3100,
        OP_CODE_DGFEDATE_VAL = 3101,
        OP_CODE_DGFE_END = 3102,
        OP_CODE_DGFEDATE2_VAL = 3103,
        OP_CODE_DGFENUMPRO2_VAL = 3104,
        OP_CODE_DGFE_VAL = 3105,
        OP_CODE_FM_PRINTED = 3020,
        OP_CODE_FM_VAL = 3021,
        OP_CODE_FM_END = 3022,
        OP_CODE_REPORT_VAL = 2020,
        OP_CODE_REPORT_END = 2021
    }

    #endregion

    #region "enum enumEPS_OPERATING_MODE"

    [Guid("B0FD2998-4305-4F9C-A01C-E94D9238E248")]
    public enum enumEPS_OPERATING_MODE
    {
        EPS_MASTER_SLAVE = 0,
        EPS_CLIENT_SERVER = 1
    }

    #endregion

    #region "enum enumEPS_OP_RETVALUE"

    /// <summary>
    /// Members after OP_OK count up implicitly: OP_ERR_NOCOLL 1, OP_ERR_OCXBUSY 9,
    /// OP_ERR_USBCONNFAILED 17, OP_ERR_EXTENDEDFWREGLICENSENOTFOUND 23. Inserting a member anywhere
    /// in that run shifts every later one.
    /// </summary>
    [Guid("32542FC9-741B-40B7-901C-E780E3F5ED84")]
    public enum enumEPS_OP_RETVALUE
    {
        OP_OK = 0,
        OP_ERR_NOCOLL,
        OP_ERR_PORTCLOSE,
        OP_ERR_TIMEOUT,
        OP_ERR_CHKS,
        OP_ERR_EUROLOCK,
        OP_ERR_FILENOTFOUND,
        OP_ERR_ACKTIMEOUT,
        OP_ERR_STXTIMEOUT,
        OP_ERR_OCXBUSY,
        OP_ERR_EXTENDEDGRAPHICLICENSENOTFOUND,
        OP_ERR_EXTENDEDTICKETINGLICENSENOTFOUND,
        OP_ERR_CREATESOCKETFAILED,
        OP_ERR_TCPCONNFAILED,
        OP_ERR_RECEIVE_TIMEOUT,
        OP_ERR_RECEIVE_NODATA,
        OP_ERR_EXTENDEDPROGRAMMINGLICENSENOTFOUND,
        OP_ERR_USBCONNFAILED,
        OP_ERR_MULTI_COMMAND_SEQUENCE_FAILURE,
        OP_ERR_EXTENDEDRTLICENSENOTFOUND,
        OP_ERR_DEPRECATED_METHOD,
        OP_ERR_INVALID_ARGUMENT_VALUE,
        OP_ERR_EJ_QUERY,
        OP_ERR_EXTENDEDFWREGLICENSENOTFOUND,
        /// <summary>
        /// EERR is explicit, so it stays -1 whatever is added above it. It is the only member below
        /// OP_OK's 0.
        /// </summary>
        EERR = -1
    }

    #endregion

    #region "enum enumEPS_PAPER"

    /// <summary>
    /// EPS_SCONTRINO_GIORNALE is 3, the bitwise OR of 1 and 2. The enum has no [Flags] attribute,
    /// so ToString prints 3 by its own name, and other combinations print as plain numbers.
    /// </summary>
    [Guid("258F14FD-7518-4A2E-8A45-E46D8E460FA1")]
    public enum enumEPS_PAPER
    {
        EPS_SCONTRINO = 1,
        EPS_GIORNALE = 2,
        EPS_SCONTRINO_GIORNALE = 3
    }

    #endregion

    #region "enum enumEPS_PERIODO"

    [Guid("BED7E8B5-4804-4988-BB74-7590C1802971")]
    public enum enumEPS_PERIODO
    {
        EPS_GIORNALIERO = 1,
        EPS_PERIODICO
    }

    #endregion

    #region "enum enumEPS_PROMO_TYPE"

    [Guid("C1B1D70C-D9E0-4F1C-8B17-6D276FB0B829")]
    public enum enumEPS_PROMO_TYPE
    {
        EPS_PROMO_EMPLOYEE = 1,
        EPS_PROMO_MENU = 2,
        EPS_PROMO_TICKET_SURPLUS = 3
    }

    #endregion

    #region "enum enumPAYMENT_TYPE"

    [Guid("51A753F7-0B6C-42F3-A8D0-FF90AEFF3FA4")]
    public enum enumPAYMENT_TYPE
    {
        PAY_CASH = 0,
        PAY_CHECK,
        PAY_CC,
        PAY_TICKET,
        PAY_MULTI_TICKET,
        PAY_CASH_FOREIGNCURRENCY,
        /// <summary>
        /// NOT_PAID is set to 5, the same value PAY_CASH_FOREIGNCURRENCY gets by counting up from
        /// PAY_CASH = 0. The two names compare equal, a switch cannot use both as case labels, and
        /// ToString on 5 returns just one of them. PAYMENT_DISCOUNT continues from NOT_PAID as 6.
        /// </summary>
        NOT_PAID = 5,
        PAYMENT_DISCOUNT
    }

    #endregion

    #region "enum enumSubRim"

    [Guid("059AE2A4-8C87-4939-8CED-086947D41245")]
    public enum enumSubRim
    {
        SUBTOTAL = 1,
        RIM
    }

    #endregion

    #region "enum enumTipoStampaVisSubTotale"

    /// <summary>
    /// Values are implicit from 0 to 3, and PRINT_AND_VIEW is the default.
    /// </summary>
    [Guid("49636160-35FD-4194-A3BF-AF0C78674577")]
    public enum enumTipoStampaVisSubTotale
    {
        PRINT_AND_VIEW = 0,
        PRINT_ONLY,
        VIEW_ONLY,
        GET_ONLY
    }

    #endregion

    #region "enum enumTipologiaRichiestaDGFE"

    [Guid("D89C97C1-A0C4-4B6C-B044-C244EA3B071E")]
    public enum enumTipologiaRichiestaDGFE
    {
        DGFE_PRINT = 0,
        DGFE_READ
    }

    #endregion

    #region "enum enumTipologiaScontrinoDGFE"

    [Guid("BDFF2FE3-65EA-4C83-B1B0-7646DFAC7A52")]
    public enum enumTipologiaScontrinoDGFE
    {
        DGFE_ALL = 0,
        DGFE_ONLY_FISCAL,
        DGFE_ONLY_INVOICES,
        DGFE_ONLY_ACCESS_TICKET,
        DGFE_ONLY_CREDIT_NOTE,
        DGFE_ONLY_Z_REPORT
    }

    #endregion

    #region "enum enumTypeTicket"

    [Guid("8DFCE47F-6444-4F3A-91BF-70EEF9BBB41B")]
    public enum enumTypeTicket
    {
        T_PAPER_AND_DGFE = 0,
        T_ONLYPAPER
    }

    #endregion

    #region "enum enum_EPS_ADJIUSTMENT_VOID_TYPE"

    /// <summary>
    /// Discounts take 0 to 3 and surcharges 5 to 8. Each surcharge is its discount counterpart plus
    /// 5, for example SURCHARGE_ON_DEPARTMENT 8 against DISCOUNT_ON_DEPARTMENT 3. No member has the
    /// value 4.
    /// </summary>
    [Guid("B6934150-CAED-454C-A237-70952B8B5652")]
    public enum enum_EPS_ADJIUSTMENT_VOID_TYPE
    {
        DISCOUNT_ON_LAST_SOLD_ITEM = 0,
        DISCOUNT_ON_SUBTOTAL_AND_PRINT_SUBTOTAL = 1,
        DISCOUNT_ON_SUBTOTAL_NO_PRINT_SUBTOTAL = 2,
        DISCOUNT_ON_DEPARTMENT = 3,
        SURCHARGE_ON_LAST_SOLD_ITEM = 5,
        SURCHARGE_ON_SUBTOTAL_AND_PRINT_SUBTOTAL = 6,
        SURCHARGE_ON_SUBTOTAL_NO_PRINT_SUBTOTAL = 7,
        SURCHARGE_ON_DEPARTMENT = 8
    }

    #endregion

    #region "enum enum_EPS_ARCHIVE_FOLDER"

    [Guid("B756320B-956C-4095-B2BA-36838D037A38")]
    public enum enum_EPS_ARCHIVE_FOLDER
    {
        ARCHIVE_Z_REPORTS = 0,
        ARCHIVE_LOTTERY_FILES = 1,
        ARCHIVE_E_RECEIPT_FILES = 2
    }

    #endregion

    #region "enum enum_EPS_CONNECTIVITY_TEST_REQUESTED"

    [Guid("03EE17A3-94DF-4D4A-8376-C230A3F7E2F3")]
    public enum enum_EPS_CONNECTIVITY_TEST_REQUESTED
    {
        DEFAULT_GATEWAY = 1,
        DNS_SERVER = 2,
        AGENZIA_ENTRATE_SERVER = 3
    }

    #endregion

    #region "enum enum_EPS_DEPT_MODE"

    [Guid("885650EB-6457-4517-A74E-8CD0B45F7E6C")]
    public enum enum_EPS_DEPT_MODE
    {
        DEP_NORMAL = 0,
        DEP_NO_DISCOUNT_SURCHARGE = 1
    }

    #endregion

    #region "enum enum_EPS_DGFE_REPORT"

    /// <summary>
    /// Implicit values pair up: even numbers 0, 2 and 4 are the *_PRINT members, and the odd number
    /// after each is the matching *_READ.
    /// </summary>
    [Guid("2675B17C-09FC-4DCB-B3B4-1FE77E223F11")]
    public enum enum_EPS_DGFE_REPORT
    {
        DGFE_REPORT_PRINT = 0,
        DGFE_REPORT_READ,
        DGFE_REPORT_PC_PRINT,
        DGFE_REPORT_PC_READ,
        DGFE_REPORT_KEY_PRINT,
        DGFE_REPORT_KEY_READ
    }

    #endregion

    #region "enum enum_EPS_DISPLAY_ALIGNMENT"

    /// <summary>
    /// Neither member is 0, so default(T) for this type has no name.
    /// </summary>
    [Guid("E702A778-4DBD-47AD-9E0F-7888D7B81FF2")]
    public enum enum_EPS_DISPLAY_ALIGNMENT
    {
        ALIGN_RIGHT = 1,
        ALIGH_LEFT = 2
    }

    #endregion

    #region "enum enum_EPS_DOC_EMISSION_TYPES"

    [Guid("3DD0DFE0-635D-464E-B388-4B288759C3F2")]
    public enum enum_EPS_DOC_EMISSION_TYPES
    {
        PAPER_ONLY = 0,
        DIGITAL_ONLY,
        PAPER_AND_DIGITAL
    }

    #endregion

    #region "enum enum_EPS_DOC_EMISSION_VALIDITY"

    /// <summary>
    /// NOT_SET is 0, so an unassigned field of this type reads as NOT_SET.
    /// </summary>
    [Guid("81D96FEE-6B23-4100-84CC-EAD6B3EB7D18")]
    public enum enum_EPS_DOC_EMISSION_VALIDITY
    {
        NOT_SET = 0,
        ALL_SUBSEQUENT_DOCS,
        NEXT_DOC_ONLY
    }

    #endregion

    #region "enum enum_EPS_EFTPOS_ACT_DEACT_MODE"

    [Guid("7CEFE204-DEA7-4FC9-A6B4-8F705AF4381D")]
    public enum enum_EPS_EFTPOS_ACT_DEACT_MODE
    {
        EFTPOS_OFF = 0,
        EFTPOS_ON_SETEFI,
        EFTPOS_ON_INGENICO
    }

    #endregion

    #region "enum enum_EPS_EREC_CUSTOMER_ID_TYPE"

    [Guid("8CAD9C7E-DF3F-4563-9C9A-31BD2A03AF50")]
    public enum enum_EPS_EREC_CUSTOMER_ID_TYPE
    {
        REGISTERED_ID = 0,
        EMAIL_ADDRESS,
        PHONE_NUMBER,
        ANONYMOUS_UUID,
        ANONYMOUS_PASSPHRASE,
    }

    #endregion

    #region "enum enum_EPS_EXPORT_DESTINATION"

    [Guid("1731DE68-0ABA-4F79-8FD9-C2F11D71356C")]
    public enum enum_EPS_EXPORT_DESTINATION
    {
        EXPORT_TO_USB_PEN_DRIVE = 0,
        EXPORT_TO_SD_CARD = 1
    }

    #endregion

    #region "enum enum_EPS_EXPORT_MODE"

    [Guid("C7B3A2F9-3E85-44B1-A84B-5FA343C009CF")]
    public enum enum_EPS_EXPORT_MODE
    {
        EXPORT_BY_Z_REPORT_NUMBER = 0,
        EXPORT_BY_DATE = 1
    }

    #endregion

    #region "enum enum_EPS_FIRMWARE_REPOSITORY_LOCATION"

    [Guid("C833E8E1-D0C2-4A4B-B8AC-8AC7B81D2C75")]
    public enum enum_EPS_FIRMWARE_REPOSITORY_LOCATION
    {
        FW_URL = 0,
        FW_USB_PEN_DRIVE = 1
    }

    #endregion

    #region "enum enum_EPS_FIRMWARE_UP_REGISTRATION_FUNCTION"

    [Guid("9791CC69-6CC0-4F9F-9C09-2D2C2A51AABB")]
    public enum enum_EPS_FIRMWARE_UP_REGISTRATION_FUNCTION
    {
        FLASH_FW = 0,
        REGISTER_FW = 1,
        FLASH_AUTH_FW_SD_CARD = 2,
        DOWNLOAD_SPECIFIED_FW_TO_SD_CARD = 3,
        DOWNLOAD_LATEST_FW_TO_SD_CARD_NO_AUTH = 4,
    }

    #endregion

    #region "enum enum_EPS_FM_REPORT"

    [Guid("2A1840A3-5E72-4C7F-9BC9-B06025984FDE")]
    public enum enum_EPS_FM_REPORT
    {
        FM_REPORT_PRINT = 0,
        FM_REPORT_READ
    }

    #endregion

    #region "enum enum_EPS_FREE_OF_CHARGE_COUNTER_DOC_TYPE"

    [Guid("C9D372F5-01B4-474F-B0AE-CFF3FB142440")]
    public enum enum_EPS_FREE_OF_CHARGE_COUNTER_DOC_TYPE
    {
        FREE_OF_CHARGE_SALES = 83,
        FREE_OF_CHARGE_REFUNDS = 84,
        FREE_OF_CHARGE_VOIDS = 85,
    }

    #endregion

    #region "enum enum_EPS_GRAPHIC_FILE_MODE"

    /// <summary>
    /// Values are explicit and widely spaced, so member order has no effect. NO_GRAPHIC_FILE is the
    /// only 0 and therefore the default.
    /// </summary>
    [Guid("AD4D722D-CF2E-4A6A-BA90-07C7302522F0")]
    public enum enum_EPS_GRAPHIC_FILE_MODE
    {
        NO_GRAPHIC_FILE = 0,
        NON_VOLATILE_GRAPHIC_FILE_COUPON = 100,
        VOLATILE_GRAPHIC_FILE_COUPON = 200,
        GRAPHIC_FILE_FOR_NVRAM = 210290
    }

    #endregion

    #region "enum enum_EPS_LOTTERY_MESSAGE_PRINTING"

    [Guid("059BEC28-652A-4045-9A18-27E3B7C02E24")]
    public enum enum_EPS_LOTTERY_MESSAGE_PRINTING
    {
        LOTTERY_MESSAGE_LINE_NOT_PRINTED = 0,
        LOTTERY_MESSAGE_LINE_PRINTED
    }

    #endregion

    #region "enum enum_EPS_LOTTERY_SEARCH_READ_DOCUMENT_TYPE"

    [Guid("1FC9F0AE-5CCE-47AD-BCE6-7BBB01A73DCC")]
    public enum enum_EPS_LOTTERY_SEARCH_READ_DOCUMENT_TYPE
    {
        LOTTERY_READ_ALL = 0,
        LOTTERY_SEARCH_ERRONEOUS
    }

    #endregion

    #region "enum enum_EPS_MAINTENANCE_COUNTER"

    /// <summary>
    /// The explicit run 1 to 4 is followed by PAPER_OR_PAPER_COVER_STATE at 10, and nothing lies in
    /// between.
    /// </summary>
    [Guid("2FCF788B-EAD8-4440-80B0-7DB7FDD57B3F")]
    public enum enum_EPS_MAINTENANCE_COUNTER
    {
        ROW = 1,
        THERMAL_HEAD = 2,
        NUMBER_OF_CUT = 3,
        PRINTING_TIME = 4,
        PAPER_OR_PAPER_COVER_STATE = 10
    }

    #endregion

    #region "enum enum_EPS_MEMORY_DUMP"

    [Guid("3E0CB6DA-D6B7-4CA1-998B-B18DBD3917E8")]
    public enum enum_EPS_MEMORY_DUMP
    {
        FLASH = 0,
        MF,
        RAM
    }

    #endregion

    #region "enum enum_EPS_MODIFIER_TYPE"

    [Guid("69541DD3-63EC-44BA-A1AE-E7745809C9D4")]
    public enum enum_EPS_MODIFIER_TYPE
    {
        MOD_ACCONTO = 0,
        MOD_OMAGGIO,
        MOD_BUONO_MONOUSO
    }

    #endregion

    #region "enum enum_EPS_MOVE_FILE_DIRECTION"

    [Guid("D25BA294-C4FD-45BD-9BBD-B2469983FF8E")]
    public enum enum_EPS_MOVE_FILE_DIRECTION
    {
        FROM_DA_INVIARE_TO_RIFIUTATI = 0,
        FROM_RIFIUTATI_TO_DA_INVIARE
    }

    #endregion

    #region "enum enum_EPS_NOT_PAID_COUNTER_TYPE"

    /// <summary>
    /// Values run explicitly from 73 to 78, and the trailing comma after the last member is legal
    /// C#.
    /// </summary>
    [Guid("A9E433A0-4299-423F-A955-5F87DC37E626")]
    public enum enum_EPS_NOT_PAID_COUNTER_TYPE
    {
        GOODS_AND_SERVICES = 73,
        GOODS_ONLY = 74,
        SERVICES_ONLY = 75,
        INVOICES_BASED_ON_DOC_COMM = 76,
        DIRECT_RT_INVOICES = 77,
        SSN_PHARMACY = 78,
    }

    #endregion

    #region "enum enum_EPS_PHP_SCRIPT_TYPE"

    [Guid("B6B5ED77-FFA9-4CC4-92D1-E0BBAD5090B1")]
    public enum enum_EPS_PHP_SCRIPT_TYPE
    {
        PHP_NO_SCRIPT = 0,
        PHP_AUTO_SCRIPT_AWAIT_COUPON_REPLY,
        PHP_AUTO_SCRIPT_NO_AWAIT_COUPON_REPLY,
        PHP_BACKGROUND_SCRIPT,
        PHP_AUTO_SCRIPT_AFTER_Z_REPORT
    }

    #endregion

    #region "enum enum_EPS_READ_ACCESS_CONTROL_FUNCTION"

    /// <summary>
    /// READ_SESSION_TIMEOUT_DURATION_MINS and READ_EMAIL_DEST_ADDRESS use 4 and 5. These are the
    /// same numbers as SET_SESSION_TIMEOUT_DURATION_MINS and SET_EMAIL_DEST_ADDRESS in
    /// enum_EPS_SET_MANAGE_ACCESS_CONTROL_FUNCTION.
    /// </summary>
    [Guid("16DA3ED7-B0D5-454B-ADBF-5D21EE2CC569")]
    public enum enum_EPS_READ_ACCESS_CONTROL_FUNCTION
    {
        READ_SESSION_TIMEOUT_DURATION_MINS = 4,
        READ_EMAIL_DEST_ADDRESS = 5,
        READ_SESSION_STATUS = 20,
        READ_SESSION_TIME_REMAINING = 21
    }

    #endregion

    #region "enum enum_EPS_REPORT"

    [Guid("FDAD3330-2F1D-4680-9180-BFB630272DE6")]
    public enum enum_EPS_REPORT
    {
        REPORT_PRINT = 0,
        REPORT_READ
    }

    #endregion

    #region "enum enum_EPS_SALES_TYPE"

    [Guid("B08316CC-2542-4EA5-9070-4B0E5A2FFA91")]
    public enum enum_EPS_SALES_TYPE
    {
        GOODS_BENI = 0,
        SERVICES_SERVIZI
    }

    #endregion

    #region "enum enum_EPS_SET_MANAGE_ACCESS_CONTROL_FUNCTION"

    /// <summary>
    /// SET_PASSWORD is 1, and LOGIN and LOGOUT follow implicitly as 2 and 3. The explicit 4
    /// therefore continues the run without a collision.
    /// </summary>
    [Guid("314FFD8E-7624-40C1-A68F-658D3A29423E")]
    public enum enum_EPS_SET_MANAGE_ACCESS_CONTROL_FUNCTION
    {
        SET_PASSWORD = 1,
        LOGIN,
        LOGOUT,
        SET_SESSION_TIMEOUT_DURATION_MINS = 4,
        SET_EMAIL_DEST_ADDRESS = 5,
        TEST_EMAIL = 6,
        ACTIVATE_PASSWORD_RECOVERY = 7
    }

    #endregion

    #region "enum enum_EPS_TAX_COUNTER_TYPE"

    /// <summary>
    /// CURRENT_OR_PREVIOUS_SALES_TABLE starts at 40, and the next four count up implicitly to
    /// CURRENT_OPEN_DOCUMENT at 44. INVOICES_ALT at 35 and INVOICES at 62 are set on their own.
    /// </summary>
    [Guid("AE65C175-1A04-4F99-B6C7-B55E564844A9")]
    public enum enum_EPS_TAX_COUNTER_TYPE
    {
        CURRENT_SALES_TABLE = 20,
        INVOICES_ALT = 35,
        CURRENT_OR_PREVIOUS_SALES_TABLE = 40,
        CURRENT_OR_PREVIOUS_REFUNDS_TABLE,
        CURRENT_OR_PREVIOUS_VOIDS_TABLE,
        CURRENT_OR_PREVIOUS_NET_TABLE,
        CURRENT_OPEN_DOCUMENT,
        INVOICES = 62
    }

    #endregion

    #region "enum enum_EPS_URL_AUTH_TYPE"

    /// <summary>
    /// Each member equals the member of enum_EPS_URL_TYPE with the same suffix plus 50. For
    /// example, AUTH_E_RECEIPT_SERVER 58 pairs with URL_E_RECEIPT_SERVER 8, so adding to one enum
    /// means keeping the other in step.
    /// </summary>
    [Guid("9B341E67-BBE3-4FAC-8E1F-9045105E895D")]
    public enum enum_EPS_URL_AUTH_TYPE
    {
        AUTH_CA_CERTIFICATE = 50,
        AUTH_FIRMWARE_MOT = 51,
        AUTH_FIRMWARE_SIG = 52,
        AUTH_CSR_CERTIFICATE = 53,
        AUTH_FIRMWARE_VERIFICATION = 54,
        AUTH_DST_DEFINITIONS = 55,
        AUTH_NTP_SERVER = 56,
        AUTH_ACCESS_CONTROL_PASSWORD_RECOVERY = 57,
        AUTH_E_RECEIPT_SERVER = 58
    }

    #endregion

    #region "enum enum_EPS_URL_TYPE"

    [Guid("A3A605D5-BF22-4B91-888E-55AC333DD2BE")]
    public enum enum_EPS_URL_TYPE
    {
        URL_CA_CERTIFICATE = 0,
        URL_FIRMWARE_MOT = 1,
        URL_FIRMWARE_SIG = 2,
        URL_CSR_CERTIFICATE = 3,
        URL_FIRMWARE_VERIFICATION = 4,
        URL_DST_DEFINITIONS = 5,
        URL_NTP_SERVER = 6,
        URL_ACCESS_CONTROL_PASSWORD_RECOVERY = 7,
        URL_E_RECEIPT_SERVER = 8
    }

    #endregion

    #region "enum enum_EPS_VENT_VAT_COLUMN_PRINT_MODE"

    [Guid("2C66F84F-D054-4EE4-919B-E70C55CBFACC")]
    public enum enum_EPS_VENT_VAT_COLUMN_PRINT_MODE
    {
        PRINT_PERCENTAGE = 0,
        PRINT_VI = 1
    }

    #endregion

    #region "enum enum_EPS_WEB_APP_MEM_TYPE"

    /// <summary>
    /// Values are explicit from 0 to 2, and FISCAL_BOARD_FLASH_MEMORY, as 0, is the default.
    /// </summary>
    [Guid("7045BE3F-EFEE-4F5B-8521-F5AF34B18007")]
    public enum enum_EPS_WEB_APP_MEM_TYPE
    {
        FISCAL_BOARD_FLASH_MEMORY = 0,
        USB_PEN_DRIVE = 1,
        SD_CARD = 2
    }

    #endregion
}
