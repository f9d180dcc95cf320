/*
 * Declares a COM interface through which managed code calls an external component identified by
 * GUID. No member is implemented in managed code: the runtime sends every property and method to
 * the COM object behind it. Read-only properties expose values held inside the component, a
 * smaller set of read-write properties configure it, and most methods take plain values and return
 * a short status. Those short-returning methods have no out parameters, so any further data they
 * produce reaches the caller only through the get-only properties, the few ref parameters, or the
 * VARIANT results of the methods typed object. Strings cross as BSTR, Currency-marked decimals as
 * OLE CURRENCY, bools as VARIANT_BOOL and DateTime values as OLE DATE.
 */
namespace MelreRa
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The GUID is the interface identifier the runtime passes to QueryInterface when a COM object
    /// is cast to this type. It must equal the IID in the component's type library, or the cast
    /// fails. ComImport means the runtime supplies every member body, which is why each accessor
    /// and method carries MethodImplOptions.InternalCall. With no InterfaceType attribute the
    /// interface is treated as dual. Early-bound calls use vtable slots taken from declaration
    /// order and late-bound calls use the DispId values, so members must keep both their order and
    /// their numbers.
    /// </summary>
    [Guid("98A95C4B-EB62-41F8-AC68-982B68230ED0")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface _MivolixFPControl
    {
        /// <summary>
        /// Get-only: no setter is declared, so managed code can read this value but cannot change
        /// it through the property. The DispId appears on the property and again on its accessor
        /// with the same number. Late-bound IDispatch callers find the member by that number, so
        /// both copies must stay equal to the component's own.
        /// </summary>
        [DispId(1745034178)]
        string LastNaturaTXSymbol { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034178)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// A returned BSTR belongs to the caller. The interop marshaller copies it into a new
        /// managed string and frees the native one. A null BSTR arrives as null rather than as an
        /// empty string, so code that reads string properties should handle both.
        /// </summary>
        [DispId(1745034179)]
        string LastNaturaDesc { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034179)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034180)]
        string LastNaturaPrintSymbol { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034180)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// short is a signed 16-bit value, so anything reported here lies between -32,768 and
        /// 32,767. C# adds two shorts as int, so 30,000 + 5,000 gives 35,000; assigning that sum
        /// back to a short in an unchecked context wraps it to -30,536.
        /// </summary>
        [DispId(1745034181)]
        short LastNumNatura { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034181)] get; }
        /// <summary>
        /// Nine float properties are declared from 9 down to 1, and their DispIds rise in that
        /// declaration order. progDeferredVATTable and progDeferredVATTableExt take nine float
        /// percentages from 1 up to 9, so match the two by suffix, not by position. float keeps
        /// about seven significant digits: 10.1f widened to double reads 10.100000381469727.
        /// </summary>
        [DispId(1745034182)]
        float LastAliquota9 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034182)] get; }
        [DispId(1745034183)]
        float LastAliquota8 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034183)] get; }
        [DispId(1745034184)]
        float LastAliquota7 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034184)] get; }
        [DispId(1745034185)]
        float LastAliquota6 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034185)] get; }
        [DispId(1745034186)]
        float LastAliquota5 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034186)] get; }
        [DispId(1745034187)]
        float LastAliquota4 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034187)] get; }
        [DispId(1745034188)]
        float LastAliquota3 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034188)] get; }
        [DispId(1745034189)]
        float LastAliquota2 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034189)] get; }
        [DispId(1745034190)]
        float LastAliquota1 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034190)] get; }
        /// <summary>
        /// With no MarshalAs, a bool in a COM interface crosses as VARIANT_BOOL, where 0 is false
        /// and VARIANT_TRUE is -1. The marshaller turns any nonzero value into true, so the managed
        /// side always sees a plain true or false.
        /// </summary>
        [DispId(1745034191)]
        bool LastVentilazione { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034191)] get; }
        /// <summary>
        /// Unlike the Last... properties, this one has a setter. The [In] BStr copies the value
        /// into a fresh BSTR for the call only, so the component receives a snapshot and nothing
        /// flows back into the managed string. Assigning null sends a null BSTR rather than an
        /// empty one.
        /// </summary>
        [DispId(1745034192)]
        string FramePrefix { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034192)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034192)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1745034193)]
        string LastSpare { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034193)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// This property and the RT properties down to LastRTMainState are bare shorts and bools
        /// with no enum type. The interface gives no names to their values and accepts an unknown
        /// number as readily as a known one, so any meaning for a number has to come from the
        /// component.
        /// </summary>
        [DispId(1745034194)]
        short LastRTTrainingDemoSimulationMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034194)] get; }
        [DispId(1745034195)]
        short LastRTSDFileSystemVersionNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034195)] get; }
        [DispId(1745034196)]
        short LastRTFirmwareBuildNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034196)] get; }
        /// <summary>
        /// A DateTime with no MarshalAs crosses as an OLE Automation DATE. That is a double whose
        /// integer part counts days from a fixed epoch and whose fraction is the time of day, so a
        /// fraction of 0.25 is 06:00. The managed value has DateTimeKind.Unspecified and carries no
        /// time zone.
        /// </summary>
        [DispId(1745034197)]
        DateTime LastRTDateCAAECertificateExpiration { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034197)] get; }
        [DispId(1745034198)]
        DateTime LastRTDateDeviceCertificateExpiration { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034198)] get; }
        [DispId(1745034199)]
        short LastRTNumberOfRejectedFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034199)] get; }
        [DispId(1745034200)]
        short LastRTNumberOfOldFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034200)] get; }
        [DispId(1745034201)]
        short LastRTNumberOfCurrentFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034201)] get; }
        [DispId(1745034202)]
        bool LastRTNonWorkingPeriod { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034202)] get; }
        [DispId(1745034203)]
        bool LastRTDayOpened { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034203)] get; }
        [DispId(1745034204)]
        short LastRTSubState { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034204)] get; }
        [DispId(1745034205)]
        short LastRTMainState { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034205)] get; }
        [DispId(1745034206)]
        string LastRTDeviceType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034206)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// Read in reverse, LastDDNOptions, LastDDNSuffix, LastDDNPrefix and LastDDNProgramName
        /// have the types of the four parameters of progDeviceDataNotificationConfiguration:
        /// string, short, short, string. The same reversed order recurs in many groups below, such
        /// as the PHP, graphic file, web server, PLU and invoice ones. Match a property to a
        /// parameter by name and type, not by position.
        /// </summary>
        [DispId(1745034207)]
        string LastDDNOptions { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034207)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034208)]
        short LastDDNSuffix { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034208)] get; }
        [DispId(1745034209)]
        short LastDDNPrefix { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034209)] get; }
        [DispId(1745034210)]
        string LastDDNProgramName { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034210)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// readReceiptJSONConfiguration takes no parameters and returns only a short.
        /// progReceiptJSONConfiguration takes a single bool of this property's type. The read
        /// method's signature has no way to return that bool, so a bool result can only come from a
        /// property such as this one.
        /// </summary>
        [DispId(1745034211)]
        bool LastReceiptJSONEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034211)] get; }
        [DispId(1745034212)]
        string LastBackgroundProgramScriptName { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034212)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034213)]
        bool LastBackgroundProgramEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034213)] get; }
        [DispId(1745034214)]
        bool LastWebApplicationEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034214)] get; }
        [DispId(1745034215)]
        bool LastFPMateUpdateEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034215)] get; }
        /// <summary>
        /// The whole parameter set arrives as one string. Splitting it into fields is left to the
        /// caller, and this interface fixes no separator or layout.
        /// </summary>
        [DispId(1745034216)]
        string LastGraphicParametersAll { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034216)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034217)]
        short LastLogoIndex { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034217)] get; }
        /// <summary>
        /// An enum-typed property crosses as its underlying integer. A value with no named member
        /// in enum_EPS_GRAPHIC_FILE_MODE still arrives, as an unnamed enum value, so a switch over
        /// it needs a default branch. progGraphicFileConfiguration takes the same enum, so a value
        /// read here can be passed back without a cast.
        /// </summary>
        [DispId(1745034218)]
        MelreRa.enum_EPS_GRAPHIC_FILE_MODE LastGraphicFileMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034218)] get; }
        [DispId(1745034219)]
        bool LastUSBPenDriveEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034219)] get; }
        [DispId(1745034220)]
        bool LastSambaEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034220)] get; }
        /// <summary>
        /// progPHPConfiguration takes PHPEnabled, PHPScriptType and PHPScriptName. The three
        /// properties from here to LastPHPEnabled carry the same types in reverse order.
        /// LastPHPScriptType uses the same enum_EPS_PHP_SCRIPT_TYPE as that parameter.
        /// </summary>
        [DispId(1745034221)]
        string LastPHPScriptName { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034221)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034222)]
        MelreRa.enum_EPS_PHP_SCRIPT_TYPE LastPHPScriptType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034222)] get; }
        [DispId(1745034223)]
        bool LastPHPEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034223)] get; }
        /// <summary>
        /// LastWebSocketEnabled and LastWebServerSSLEnabled are strings, although
        /// progWebServerConfiguration takes those settings as bools. Comparing a value read here
        /// with the bool that was written needs a conversion whose text format this interface does
        /// not fix. LastWebSocketMode and LastWebServerSSLMode further down are shorts, matching
        /// progWebServerConfigurationExt.
        /// </summary>
        [DispId(1745034224)]
        string LastWebSocketEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034224)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034225)]
        string LastWebServerSSLEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034225)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034226)]
        string LastWebServerPassword { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034226)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034227)]
        string LastWebServerUserID { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034227)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// progIntelligentConfiguration is keyed by two shorts, a category and an index, rather
        /// than one. These three properties match its parameter types in reverse. The value is
        /// always a string here, so the caller does any numeric parsing.
        /// </summary>
        [DispId(1745034228)]
        string LastIntelligentParameterValue { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034228)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034229)]
        short LastIntelligentIndex { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034229)] get; }
        [DispId(1745034230)]
        short LastIntelligentCategory { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034230)] get; }
        [DispId(1745034231)]
        string callingProcessName { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034231)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034231)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// ReceiptImage, ScoSicuro and Email each come as a string value plus a short selecting the
        /// parameter, the same shape as their prog...Configuration methods. Their read...
        /// counterparts take only the short. Each value property here is a string, so numeric
        /// settings need converting by the caller.
        /// </summary>
        [DispId(1745034232)]
        string LastReceiptImageParameterValue { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034232)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034233)]
        short LastReceiptImageParameter { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034233)] get; }
        [DispId(1745034234)]
        string LastScoSicuroParameterValue { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034234)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034235)]
        short LastScoSicuroParameter { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034235)] get; }
        [DispId(1745034236)]
        string LastEmailParameterValue { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034236)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034237)]
        short LastEmailParameter { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034237)] get; }
        /// <summary>
        /// LastLanParameterValue, LastIpVersion and LastLanParameter share types with the
        /// lanParameterValue, IpVersion and lanParameter parameters of progLanConfiguration.
        /// readLanConfiguration takes only lanParameter and no IP version, so after a read
        /// LastIpVersion holds whatever the component sets, not a value supplied on that call.
        /// </summary>
        [DispId(1745034238)]
        string LastLanParameterValue { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034238)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034239)]
        short LastIpVersion { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034239)] get; }
        [DispId(1745034240)]
        short LastLanParameter { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034240)] get; }
        /// <summary>
        /// DirectIO takes one string and returns only a short, so any reply text reaches managed
        /// code only through string properties. This one and LastRxDataInDirectIoMode and
        /// LastRxCommandInDirectIoMode near the end of the property list are three separate
        /// members.
        /// </summary>
        [DispId(1745034241)]
        string LastRxFrameInDirectIoMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034241)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastIndex and LastParameter are strings, although GetPrinterConfigAndStatus takes
        /// parameter and Index as shorts. Comparing a property with the argument that was passed
        /// means converting one side, and the text format is not fixed here.
        /// </summary>
        [DispId(1745034242)]
        string LastConfigAndStatus { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034242)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034243)]
        string LastIndex { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034243)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034244)]
        string LastParameter { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034244)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034245)]
        string LastCountryDependentField { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034245)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034246)]
        string LastCustomizationCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034246)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034247)]
        string LastConfigurationCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034247)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// Version and model identifiers such as LastFiscalEngineVersion and LastKernelVersion are
        /// strings. Ordering them as versions needs parsing, because ordinal comparison puts "10"
        /// before "9".
        /// </summary>
        [DispId(1745034248)]
        string LastFiscalEngineVersion { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034248)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034249)]
        string LastKernelVersion { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034249)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastEjFontCodePage and LastPrFontCodePage are strings, not the int code-page number that
        /// System.Text.Encoding.GetEncoding takes. Using one to pick an encoding needs a parse
        /// first.
        /// </summary>
        [DispId(1745034250)]
        string LastEjFontCodePage { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034250)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034251)]
        string LastPrFontCodePage { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034251)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034252)]
        string LastPrinterCountry { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034252)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034253)]
        string LastPrinterVersion { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034253)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034254)]
        string LastPrinterModel { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034254)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// A decimal marshalled as Currency becomes an OLE CURRENCY: a 64-bit integer scaled by
        /// 10,000. For example, 12.5 is carried as 125000. Only four decimal places cross, and
        /// magnitudes stop near 922,337,203,685,477.5807.
        /// </summary>
        [DispId(1745034255)]
        decimal LastTotalVatAmount { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034255)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034256)]
        decimal LastTotalGrossAmount { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034256)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034257)]
        decimal LastTotalAmountRead { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034257)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        /// <summary>
        /// int is 32-bit signed, up to 2,147,483,647. This count is int while the money totals
        /// around it are Currency decimals, so mixing them in arithmetic promotes the int to
        /// decimal.
        /// </summary>
        [DispId(1745034258)]
        int LastTotalItemRead { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034258)] get; }
        [DispId(1745034259)]
        decimal LastTotalDiscountSubtotal { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034259)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034260)]
        decimal LastTotalDiscountDep { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034260)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        /// <summary>
        /// The weight is an int, so it carries no fractional part, and the interface states no
        /// unit. The matching amount is a Currency decimal.
        /// </summary>
        [DispId(1745034261)]
        int LastWeightFromScale { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034261)] get; }
        [DispId(1745034262)]
        decimal LastAmountFromScale { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034262)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        /// <summary>
        /// These document counts are int, whereas most per-document numbers elsewhere are short:
        /// LastTicketNumber, LastZReportNumber and LastFiscalDocumentNumber. Copying one of these
        /// into a short-typed parameter needs an explicit cast, and a value above 32,767 does not
        /// survive it.
        /// </summary>
        [DispId(1745034263)]
        int LastTotalDocumentClassIII { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034263)] get; }
        [DispId(1745034264)]
        int LastTotalDocumentClassI { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034264)] get; }
        [DispId(1745034265)]
        int LastInvoiceEndNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034265)] get; }
        [DispId(1745034266)]
        int LastInvoiceStartNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034266)] get; }
        /// <summary>
        /// opClientServerMode has no parameters and returns a short. This string property is the
        /// only other member whose name mentions that mode. The declaration ties the two together
        /// by nothing but their names.
        /// </summary>
        [DispId(1745034267)]
        string LastRxDataInClientServerMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034267)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034268)]
        short LastNCategoryPLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034268)] get; }
        /// <summary>
        /// double keeps about 15 to 16 significant digits, unlike the float percentages.
        /// SetForeignCurrency and opProgValuta also take the rate as double, so the declared types
        /// never narrow a rate between writing and reading.
        /// </summary>
        [DispId(1745034269)]
        double LastForeignCurrencyChangeRate { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034269)] get; }
        [DispId(1745034270)]
        string LastForeignCurrencyDescription { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034270)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034271)]
        short LastForeignCurrencyCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034271)] get; }
        /// <summary>
        /// Read-write bool. The setter's [param: In] means one value is sent per assignment and
        /// nothing is copied back into managed code by that call.
        /// </summary>
        [DispId(1745034272)]
        bool OEMStringConversion { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034272)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034272)] [param: In] set; }
        /// <summary>
        /// LastReportData and LastFMData are strings. Get_PrintReport and Get_PrintFMReport take a
        /// firstRead flag and return only a short, so within this interface any text those reads
        /// produce comes back only through string properties like these.
        /// </summary>
        [DispId(1745034273)]
        string LastReportData { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034273)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034274)]
        string LastFMData { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034274)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// System.DateTime is the same type as the DateTime used elsewhere here. The qualified
        /// spelling changes neither the marshalling (OLE DATE) nor the binding.
        /// </summary>
        [DispId(1745034275)]
        System.DateTime LastTimeStamp { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034275)] get; }
        [DispId(1745034276)]
        short LastEJRowNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034276)] get; }
        [DispId(1745034277)]
        short LastOperationType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034277)] get; }
        /// <summary>
        /// LastRowFont has the same short type as the RowFont parameters of PrintRecText,
        /// PrintNormal, PrintFiscalDocumentLine and others, so a value read here can be passed as a
        /// font argument directly.
        /// </summary>
        [DispId(1745034278)]
        short LastRowFont { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034278)] get; }
        [DispId(1745034279)]
        short LastDocType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034279)] get; }
        [DispId(1745034280)]
        short LastTicketNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034280)] get; }
        /// <summary>
        /// LastZReportNumber is a short, the same type as ZRepStart and ZRepEnd on opZFNumPro and
        /// PrintFMReportByNumber, so a number read here can serve as a range bound without
        /// conversion.
        /// </summary>
        [DispId(1745034281)]
        short LastZReportNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034281)] get; }
        [DispId(1745034282)]
        short LastSec { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034282)] get; }
        /// <summary>
        /// LastAREAID matches by type the string AreaID parameter of SetFiscalSerialNumber. LastFSN
        /// is a string while LastMatrFisc is an int, so those two cannot be compared without
        /// converting one of them.
        /// </summary>
        [DispId(1745034283)]
        string LastAREAID { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034283)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034284)]
        string LastAPPROVAL { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034284)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034285)]
        string LastFSN { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034285)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034286)]
        string LastTrailerLineDescription { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034286)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034287)]
        short LastTrailerLineNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034287)] get; }
        /// <summary>
        /// These five properties match the five parameters of SetFiscalDocParameters in reverse
        /// order: two bools, then three shorts. The parameter list starts with FiscalDocumentNumber
        /// and ends with DefaultPrintInvoiceOrFiscalDoc.
        /// </summary>
        [DispId(1745034288)]
        bool LastFiscalDocDefaultPrintFiscalDoc { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034288)] get; }
        [DispId(1745034289)]
        bool LastFiscalDocPrintHeader { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034289)] get; }
        [DispId(1745034290)]
        short LastFiscalDocNumberOfHeaderLines { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034290)] get; }
        [DispId(1745034291)]
        short LastFiscalDocNumberOfLines { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034291)] get; }
        [DispId(1745034292)]
        short LastFiscalDocNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034292)] get; }
        /// <summary>
        /// LastMemoryDumpBytesToRead, LastMemoryDumpHexInitAddressToRead and LastMemoryDumpType
        /// have the types of opMemoryDump's parameters, and LastMemoryDump is the string result.
        /// The start address travels as a string, so its format is interpreted by the component.
        /// BytesToRead is a short, so one request names at most 32,767 bytes.
        /// </summary>
        [DispId(1745034293)]
        string LastMemoryDump { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034293)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034294)]
        short LastMemoryDumpBytesToRead { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034294)] get; }
        [DispId(1745034295)]
        string LastMemoryDumpHexInitAddressToRead { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034295)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034296)]
        MelreRa.enum_EPS_MEMORY_DUMP LastMemoryDumpType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034296)] get; }
        /// <summary>
        /// opReadMaintenanceCounter takes the counter type and an optional bool that defaults to
        /// false. LastMaintenanceCounterReset has that bool's type and LastMaintenanceCounterType
        /// the enum's. LastMaintenanceCounterValue is an int, wider than the shorts used for most
        /// counts.
        /// </summary>
        [DispId(1745034297)]
        int LastMaintenanceCounterValue { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034297)] get; }
        [DispId(1745034298)]
        MelreRa.enum_EPS_MAINTENANCE_COUNTER LastMaintenanceCounterType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034298)] get; }
        [DispId(1745034299)]
        bool LastMaintenanceCounterReset { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034299)] get; }
        /// <summary>
        /// This is read as a property rather than declared as a constant, so its value comes from
        /// the component at run time. It is an int, the type socketOpen returns and socketIsOpen
        /// takes by reference, so a caller can compare them directly.
        /// </summary>
        [DispId(1745034300)]
        int INVALID_SOCKET { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034300)] get; }
        /// <summary>
        /// opProgDatePeriodicalCheck writes this date as three shorts (day, month, year), but it is
        /// read back as one DateTime. The DateTime also carries a time-of-day part that the write
        /// side never supplies.
        /// </summary>
        [DispId(1745034301)]
        DateTime LastDatePeriodicalCheck { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034301)] get; }
        /// <summary>
        /// LastTotImp2/LastTotOp2 and LastTotImp1/LastTotOp1 come as Currency-and-short pairs,
        /// declared 2 before 1. Each amount keeps at most four decimal places, and each count stops
        /// at 32,767.
        /// </summary>
        [DispId(1745034302)]
        decimal LastTotImp2 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034302)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034303)]
        short LastTotOp2 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034303)] get; }
        [DispId(1745034304)]
        decimal LastTotImp1 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034304)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034305)]
        short LastTotOp1 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034305)] get; }
        /// <summary>
        /// LastPS2Fun and LastPS2Key are shorts, matching the PS2Function and PS2Key parameters of
        /// opProgPS2Key and SetPS2Key. opReadPS2Key and ReadPS2Key take only the key, so within
        /// this interface the function assigned to it returns through a property.
        /// </summary>
        [DispId(1745034306)]
        short LastPS2Fun { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034306)] get; }
        [DispId(1745034307)]
        short LastPS2Key { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034307)] get; }
        /// <summary>
        /// Read-write short. The interface states no unit, and nothing on the managed side checks
        /// the range, so a negative value can be assigned as readily as a positive one. TimeoutACK
        /// and TimeoutOP below are further writable shorts with read-only LastTimeout... twins.
        /// </summary>
        [DispId(1745034308)]
        short TCPConnTimeOut { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034308)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034308)] [param: In] set; }
        [DispId(1745034309)]
        short RemotePrinterTCPPortNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034309)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034309)] [param: In] set; }
        /// <summary>
        /// Any string can be assigned here. Nothing on the managed side parses it as an address, so
        /// the component is the only place a malformed value can be noticed.
        /// </summary>
        [DispId(1745034310)]
        string RemotePrinterIPAddress { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034310)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034310)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// Writable enum properties. The setter sends the underlying integer, so a value cast from
        /// an arbitrary number passes through unchecked on this side. The same holds for
        /// OPERATING_Mode below.
        /// </summary>
        [DispId(1745034311)]
        MelreRa.enumEPS_COMM_MODALITY COMM_Modality { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034311)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034311)] [param: In] set; }
        [DispId(1745034312)]
        MelreRa.enumEPS_OPERATING_MODE OPERATING_Mode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034312)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034312)] [param: In] set; }
        /// <summary>
        /// These promotion properties match the parameters of opProgSalesPromotionTable in reverse.
        /// LastTypePromo uses the same enumEPS_PROMO_TYPE, and DummyBytes has no property
        /// counterpart. opReadSalesPromotionTable takes only NumPromotion, so its signature cannot
        /// return the other fields.
        /// </summary>
        [DispId(1745034313)]
        short LastCodPLUPromo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034313)] get; }
        [DispId(1745034314)]
        short LastNRepPromo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034314)] get; }
        [DispId(1745034315)]
        decimal LastPricePromo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034315)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034316)]
        string LastDescPromo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034316)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034317)]
        string LastBarcodePromo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034317)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034318)]
        short LastCodKeyPromo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034318)] get; }
        [DispId(1745034319)]
        MelreRa.enumEPS_PROMO_TYPE LastTypePromo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034319)] get; }
        [DispId(1745034320)]
        short LastNumPromo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034320)] get; }
        /// <summary>
        /// The PLU amount is Currency, but the item total is a double, so fractional quantities
        /// such as 1.5 can appear. LastTotalePezziLetti, by contrast, is an int.
        /// </summary>
        [DispId(1745034321)]
        decimal LastTotAmountPLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034321)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034322)]
        double LastTotItemPLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034322)] get; }
        /// <summary>
        /// LastSubRim is a Currency amount, and LastTipoRichiestaSubTotal uses enumSubRim. No
        /// method in this interface takes enumSubRim as a parameter.
        /// </summary>
        [DispId(1745034323)]
        decimal LastSubRim { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034323)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034324)]
        MelreRa.enumSubRim LastTipoRichiestaSubTotal { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034324)] get; }
        [DispId(1745034325)]
        short LastNKey { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034325)] get; }
        /// <summary>
        /// The PLU properties from here to LastCodPLU match opProgPLUTable's parameters (codPLU,
        /// Description20, Price1, Price2, Price3, DepartmentCode, Barcode) in reverse, with Price3
        /// declared before Price1. opReadPLUTable and GetPLU take only the code.
        /// </summary>
        [DispId(1745034326)]
        string LastBarcodePLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034326)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034327)]
        short LastNRepPLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034327)] get; }
        [DispId(1745034328)]
        decimal LastPrice3PLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034328)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034329)]
        decimal LastPrice2PLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034329)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034330)]
        decimal LastPrice1PLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034330)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034331)]
        string LastDescPLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034331)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034332)]
        short LastCodPLU { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034332)] get; }
        [DispId(1745034333)]
        bool LastIsPaymentLightGlobal { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034333)] get; }
        [DispId(1745034334)]
        short LastDGFESize { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034334)] get; }
        [DispId(1745034335)]
        short LastDGFENum { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034335)] get; }
        [DispId(1745034336)]
        short LastDGFEUtil { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034336)] get; }
        [DispId(1745034337)]
        short LastDGFEState { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034337)] get; }
        /// <summary>
        /// LastNumAzzeramenti is an int, while the Z report numbers taken as parameters elsewhere
        /// are shorts. A value above 32,767 here cannot be passed to those parameters.
        /// </summary>
        [DispId(1745034338)]
        int LastNumAzzeramenti { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034338)] get; }
        /// <summary>
        /// The grand totals are Currency. LastGrandTotalCode is a short matching GetGrandTotal's
        /// GrandTotalCode parameter. opReadGranTotale, opReadGranTotaleNdc, ReadGrandTotal and
        /// ReadGranTotal take no arguments at all.
        /// </summary>
        [DispId(1745034339)]
        decimal LastGranTotale { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034339)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034340)]
        short LastGrandTotalCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034340)] get; }
        [DispId(1745034341)]
        decimal LastGranTotaleNoteDiCredito { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034341)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034342)]
        decimal LastImportoContanteDesc { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034342)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        /// <summary>
        /// ExtendedLicenseProgramming, Ticketing, Graphic, RT and FWReg here, and
        /// ExtendedProgrammingLicense, TicketingLicense, GraphicLicense, RTLicense and FWRegLicense
        /// further down, are separate read-write string properties with their own DispIds and
        /// vtable slots. The declaration itself does not link any pair.
        /// </summary>
        [DispId(1745034343)]
        string ExtendedLicenseProgramming { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034343)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034343)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1745034344)]
        string ExtendedLicenseTicketing { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034344)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034344)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1745034345)]
        string ExtendedLicenseGraphic { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034345)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034345)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// The read-only LastTimeoutACK and LastTimeoutOP sit beside the writable TimeoutACK and
        /// TimeoutOP. All four are shorts, and nothing in the declaration says they hold equal
        /// values.
        /// </summary>
        [DispId(1745034346)]
        short LastTimeoutACK { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034346)] get; }
        [DispId(1745034347)]
        short LastTimeoutOP { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034347)] get; }
        [DispId(1745034348)]
        short TimeoutACK { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034348)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034348)] [param: In] set; }
        [DispId(1745034349)]
        short TimeoutOP { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034349)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034349)] [param: In] set; }
        /// <summary>
        /// Read-only bool. Reading it is itself a COM call, so the value reflects the component at
        /// the moment of that call and can change before the next method runs.
        /// </summary>
        [DispId(1745034350)]
        bool OCXBusy { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034350)] get; }
        /// <summary>
        /// Revision, Minor and Major are declared in that order, and their DispIds increase with
        /// declaration. Assembling a version from them means ordering the three parts by name, not
        /// by declaration.
        /// </summary>
        [DispId(1745034351)]
        short Revision { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034351)] get; }
        [DispId(1745034352)]
        short Minor { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034352)] get; }
        [DispId(1745034353)]
        short Major { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034353)] get; }
        /// <summary>
        /// Writable bool sent as VARIANT_BOOL. The declaration says nothing about which calls read
        /// it.
        /// </summary>
        [DispId(1745034354)]
        bool Retry { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034354)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034354)] [param: In] set; }
        [DispId(1745034355)]
        string LastDGFE { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034355)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastNR and LastNS are ints, wider than the shorts used for most counters, so they hold
        /// values up to 2,147,483,647.
        /// </summary>
        [DispId(1745034356)]
        int LastNR { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034356)] get; }
        [DispId(1745034357)]
        int LastNS { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034357)] get; }
        [DispId(1745034358)]
        string LastState { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034358)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034359)]
        string LastMFsw { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034359)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034360)]
        string LastCPUsw { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034360)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034361)]
        bool LastTotAC { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034361)] get; }
        /// <summary>
        /// LastTotalePezziRepartoLetti is a double, while LastTotalePezziLetti below is an int.
        /// Totals from the two are not interchangeable without a conversion, and a double total may
        /// carry a fractional part.
        /// </summary>
        [DispId(1745034362)]
        double LastTotalePezziRepartoLetti { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034362)] get; }
        [DispId(1745034363)]
        decimal LastImponibileLetto { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034363)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034364)]
        int LastTotaleConteggiLetti { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034364)] get; }
        [DispId(1745034365)]
        decimal LastTotaleImportiLetti { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034365)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745034366)]
        int LastTotalePezziLetti { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034366)] get; }
        [DispId(1745034367)]
        short LastDatoLetto { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034367)] get; }
        [DispId(1745034368)]
        short LastParametroDaLeggere { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034368)] get; }
        [DispId(1745034369)]
        int LastNum { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034369)] get; }
        /// <summary>
        /// LastDescrSuffPrefNumFatturePos is a short and LastDescrSuffPrefNumFatture a string. They
        /// match by type the invoiceNumberExtensionPosition and invoiceNumberExtension parameters
        /// of SetInvoiceParametersExt, read in reverse.
        /// </summary>
        [DispId(1745034370)]
        short LastDescrSuffPrefNumFatturePos { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034370)] get; }
        [DispId(1745034371)]
        string LastDescrSuffPrefNumFatture { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034371)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastDescEsenzione, LastStampaIntestazione, LastNRigheBiancheFatt, LastNRigheFatt and
        /// LastNumFatt match SetInvoiceParameters' parameters (invoiceNumber, TotalNumberOfLines,
        /// TotalNumberOfHeaderLines, PrintHeader, TaxExemptionDescription) in reverse. LastNumFatt
        /// is a short, like that invoiceNumber.
        /// </summary>
        [DispId(1745034372)]
        string LastDescEsenzione { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034372)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034373)]
        bool LastStampaIntestazione { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034373)] get; }
        [DispId(1745034374)]
        short LastNRigheBiancheFatt { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034374)] get; }
        [DispId(1745034375)]
        short LastNRigheFatt { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034375)] get; }
        [DispId(1745034376)]
        short LastNumFatt { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034376)] get; }
        /// <summary>
        /// LastDescContante and LastNContanteDesc mirror opProgContanteConDesc(NContante,
        /// Description20) in reverse. LastImportoContanteDesc above has the Currency type of
        /// opProgContanteConDescPredefinito's amount.
        /// </summary>
        [DispId(1745034377)]
        string LastDescContante { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034377)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034378)]
        short LastNContanteDesc { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034378)] get; }
        /// <summary>
        /// LastMatrFiscExtended, LastOEM and LastModel are strings, while LastMatrFisc is an int.
        /// An int cannot keep leading zeros, so 00123 and 123 read the same there.
        /// </summary>
        [DispId(1745034379)]
        string LastMatrFiscExtended { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034379)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034380)]
        string LastOEM { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034380)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034381)]
        string LastModel { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034381)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034382)]
        int LastMatrFisc { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034382)] get; }
        /// <summary>
        /// These properties share types with the RowType, RowIndex and RowText parameters of
        /// ReadPrinterRecMessage and the header-line methods. ReadPrinterRecMessage returns only a
        /// short, so any text it produces can only appear through a string property.
        /// </summary>
        [DispId(1745034383)]
        short LastTipoRiga { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034383)] get; }
        [DispId(1745034384)]
        short LastTipoStampa { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034384)] get; }
        [DispId(1745034385)]
        string LastDescrMessage { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034385)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034386)]
        string LastDescrRigaIntestazione { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034386)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034387)]
        short LastNumRiga { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034387)] get; }
        /// <summary>
        /// LastConf/LastNumConf and LastFlag/LastNumFlag are short pairs. opReadConf and opReadFlag
        /// take a single short index, the same type as the ConfIdx and FlagIdx of the write
        /// methods.
        /// </summary>
        [DispId(1745034388)]
        short LastConf { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034388)] get; }
        [DispId(1745034389)]
        short LastNumConf { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034389)] get; }
        [DispId(1745034390)]
        short LastFlag { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034390)] get; }
        [DispId(1745034391)]
        short LastNumFlag { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034391)] get; }
        /// <summary>
        /// LastPerOpr (float), LastCodOprSegr, LastDescOpr and LastNumeroOperatore mirror opProgOpr
        /// and SetOperatorParameters (OperatorCode, Description20, CodOprSegr, Percentage) in
        /// reverse. The percentage keeps float precision.
        /// </summary>
        [DispId(1745034392)]
        float LastPerOpr { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034392)] get; }
        [DispId(1745034393)]
        short LastCodOprSegr { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034393)] get; }
        [DispId(1745034394)]
        string LastDescOpr { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034394)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034395)]
        short LastNumeroOperatore { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034395)] get; }
        /// <summary>
        /// LastValoreValuta is a double and LastDescValuta a string, matching opProgValuta in
        /// reverse. LastValoreTicket is Currency, the type of opProgTicket's ValoreTicket.
        /// </summary>
        [DispId(1745034396)]
        double LastValoreValuta { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034396)] get; }
        [DispId(1745034397)]
        string LastDescValuta { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034397)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745034398)]
        decimal LastValoreTicket { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034398)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        /// <summary>
        /// From here the DispIds are no longer contiguous with the block above. Late binding needs
        /// each DispId only to be unique and to match the component, while vtable binding still
        /// follows declaration order regardless of the numbers.
        /// </summary>
        [DispId(1745034980)]
        string ExtendedLicenseRT { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034980)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745034980)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1745035123)]
        string LastCAAECertificateURL { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035123)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// These properties carry the types of setRTServiceEvent's arguments, whose date and time
        /// arrive as six separate shorts. readRTServiceEventRecord takes only a function index and
        /// a record number by reference, so a record's other fields cannot come back through its
        /// signature.
        /// </summary>
        [DispId(1745035124)]
        string LastInterventionDescription { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035124)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035125)]
        string LastTaxAuthorityServiceCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035125)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035126)]
        string LastRetailerTaxCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035126)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035127)]
        string LastLabTaxCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035127)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035128)]
        string LastAuthorisedTechCF { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035128)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035129)]
        bool LastInterventionOperationFlag { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035129)] get; }
        [DispId(1745035130)]
        short LastNumSequenceRecord { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035130)] get; }
        [DispId(1745035131)]
        short LastNumIndexInterventionFunction { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035131)] get; }
        /// <summary>
        /// The reply date and printer date are DateTime values (OLE DATE), while the operation ID
        /// and search result are strings. readZReportTaxAuthorityReply takes only a short Z report
        /// number.
        /// </summary>
        [DispId(1745035132)]
        System.DateTime LastZReportTaxAuthorityReplyDate { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035132)] get; }
        [DispId(1745035133)]
        string LastZReportTaxAuthorityOperationID { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035133)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035134)]
        System.DateTime LastZReportPrinterDate { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035134)] get; }
        [DispId(1745035135)]
        string LastZReportSearchResultCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035135)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// The latest Z report date is offered twice: as one DateTime here and as separate Min,
        /// Hour, Year, Month and Day shorts below, declared in that order. The separate shorts
        /// avoid the OLE DATE conversion.
        /// </summary>
        [DispId(1745035136)]
        System.DateTime LastLatestZReportDate { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035136)] get; }
        [DispId(1745035137)]
        short LastLatestZReportMin { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035137)] get; }
        [DispId(1745035138)]
        short LastLatestZReportHour { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035138)] get; }
        [DispId(1745035139)]
        short LastLatestZReportYear { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035139)] get; }
        [DispId(1745035140)]
        short LastLatestZReportMonth { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035140)] get; }
        [DispId(1745035141)]
        short LastLatestZReportDay { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035141)] get; }
        [DispId(1745035142)]
        short LastLatestZReportNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035142)] get; }
        /// <summary>
        /// These two bools match the first two parameters of progAutoZReportEmissionTime.
        /// progAutoZReportEmissionTimeExt replaces the enable bool with the short
        /// LastAutoZReportMode.
        /// </summary>
        [DispId(1745035143)]
        bool LastPrintX01FinancialReport { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035143)] get; }
        [DispId(1745035144)]
        bool LastAutoZReportEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035144)] get; }
        /// <summary>
        /// checkDocumentRefundVoidStatus returns only a short, and this string is the property
        /// whose name matches it.
        /// </summary>
        [DispId(1745035145)]
        string LastDocumentRefundVoidStatus { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035145)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// progForcedPaperWidth58 takes only a password string and no bool, while
        /// readForcedPaperWidth58 takes nothing. This bool is the typed value on the read side.
        /// </summary>
        [DispId(1745035146)]
        bool LastForcedPaperWidth58 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035146)] get; }
        [DispId(1745035147)]
        short LastRTNumberOfArchivedRejectedFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035147)] get; }
        [DispId(1745035148)]
        string LastRTFirmwareUpdateResult { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035148)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035313)]
        short LastAutoZReportMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035313)] get; }
        /// <summary>
        /// LastPersonalisedOffsetMultiple (short) and LastDepartmentOffsetMode (string) match the
        /// last two parameters of progHistoricalVATConfiguration in reverse.
        /// readHistoricalVATConfiguration takes only the index.
        /// </summary>
        [DispId(1745035314)]
        short LastPersonalisedOffsetMultiple { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035314)] get; }
        [DispId(1745035315)]
        string LastDepartmentOffsetMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035315)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastFirmwareURL and LastFirmwareURLFileType match
        /// setFirmwareUpgradeURL(firmwareURLFileType, firmwareURL) in reverse.
        /// readFirmwareUpgradeURL takes the file type as its key.
        /// </summary>
        [DispId(1745035316)]
        string LastFirmwareURL { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035316)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035317)]
        short LastFirmwareURLFileType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035317)] get; }
        [DispId(1745035318)]
        short LastWebSocketMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035318)] get; }
        [DispId(1745035319)]
        short LastWebServerSSLMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035319)] get; }
        /// <summary>
        /// Both grand totals are Currency. opReadGranTotaleDocDiReso and
        /// opReadGranTotaleDocDiAnnullo take no parameters and return a short.
        /// </summary>
        [DispId(1745035320)]
        decimal LastGranTotaleDocDiAnnullo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035320)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745035321)]
        decimal LastGranTotaleDocDiReso { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035321)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        /// <summary>
        /// These four are int, so a byte count above 2,147,483,647 cannot be represented. The
        /// properties with the same names plus a 2 suffix, further down, are Currency decimals,
        /// which hold whole numbers up to about 9.2 × 10^14.
        /// </summary>
        [DispId(1745035322)]
        int LastDiskPartitionINodesFree { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035322)] get; }
        [DispId(1745035323)]
        int LastDiskPartitionINodesUsed { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035323)] get; }
        [DispId(1745035324)]
        int LastDiskPartitionBytesFree { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035324)] get; }
        [DispId(1745035325)]
        int LastDiskPartitionBytesUsed { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035325)] get; }
        [DispId(1745035326)]
        string LastEFTPOSOutcome { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035326)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035327)]
        string LastNotUsed { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035327)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastRxDataInDirectIoMode and LastRxCommandInDirectIoMode are separate from
        /// LastRxFrameInDirectIoMode declared far above. DispIds are fixed per member, so their
        /// distance in the declaration has no effect on late binding.
        /// </summary>
        [DispId(1745035328)]
        string LastRxDataInDirectIoMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035328)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035329)]
        string LastRxCommandInDirectIoMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035329)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// progLotteryMessage takes PrintMode as enum_EPS_LOTTERY_MESSAGE_PRINTING, but
        /// LastPrintMode is a plain short. Comparing the two needs a cast to the enum or to short.
        /// </summary>
        [DispId(1745035662)]
        string LastDescLotteryMessageLine { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035662)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035663)]
        short LastPrintMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035663)] get; }
        /// <summary>
        /// LastTaxAuthorityReplyID and LastTaxAuthorityErrorCode are strings, not numbers, so an
        /// error code compares as text.
        /// </summary>
        [DispId(1745035664)]
        string LastTaxAuthorityReplyID { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035664)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035665)]
        string LastTaxAuthorityErrorCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035665)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035666)]
        string LastResult { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035666)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastFiscalDocumentNumber is a short. opRicFiscale and PrintFiscalDocument take
        /// FiscalDocumentNumber as int, while SetFiscalDocParameters and
        /// checkDocumentRefundVoidStatus take it as short.
        /// </summary>
        [DispId(1745035667)]
        short LastFiscalDocumentNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035667)] get; }
        [DispId(1745035668)]
        string ExtendedRTLicense { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035668)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035668)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1745035669)]
        string ExtendedTicketingLicense { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035669)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035669)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// LastVentilazione above is a bool and LastVentilazioneMode a short. progDeferredVATTable
        /// takes Ventilazione as bool, and progDeferredVATTableExt takes it as short.
        /// </summary>
        [DispId(1745035670)]
        short LastVentilazioneMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035670)] get; }
        /// <summary>
        /// LastAccessControlIndex is a short. progOrManageAccessControl and
        /// readAccessControlConfiguration type their Index as two different enums, so a value read
        /// here needs a cast to whichever enum the next call takes.
        /// </summary>
        [DispId(1745035671)]
        string LastAccessControlParameterValue { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035671)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035672)]
        short LastAccessControlIndex { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035672)] get; }
        /// <summary>
        /// progATECOConfiguration takes the column print mode as
        /// enum_EPS_VENT_VAT_COLUMN_PRINT_MODE, but LastVentVatColumnPrintMode is a short.
        /// LastATECOCode and LastATECOIndex match its ATECO_Code and Index.
        /// </summary>
        [DispId(1745035673)]
        short LastVentVatColumnPrintMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035673)] get; }
        [DispId(1745035674)]
        string LastATECOCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035674)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035675)]
        short LastATECOIndex { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035675)] get; }
        /// <summary>
        /// progWebAppMemTypeConfiguration takes enum_EPS_WEB_APP_MEM_TYPE, while this property
        /// returns a short.
        /// </summary>
        [DispId(1745035676)]
        short LastWebAppMemType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035676)] get; }
        /// <summary>
        /// LastTimeout down to LastActivationDeactivationMode mirror progEFTPOSConfiguration's
        /// parameters in reverse. The port and terminal ID are int as there, but the activation
        /// mode comes back as a short instead of the enum_EPS_EFTPOS_ACT_DEACT_MODE it was written
        /// with.
        /// </summary>
        [DispId(1745035677)]
        short LastTimeout { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035677)] get; }
        [DispId(1745035678)]
        int LastPOS_TCPPortNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035678)] get; }
        [DispId(1745035679)]
        string LastPOS_IPaddress { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035679)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035680)]
        short LastCommunicationInterface { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035680)] get; }
        [DispId(1745035681)]
        int LastPOS_TerminalID { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035681)] get; }
        [DispId(1745035682)]
        short LastNumberOfCopies { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035682)] get; }
        [DispId(1745035683)]
        short LastPrintDevice { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035683)] get; }
        [DispId(1745035684)]
        short LastActivationDeactivationMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035684)] get; }
        /// <summary>
        /// LastDepartmentMode and LastSalesType are shorts. opProgRepartoEsteso and
        /// SetDepartmentExt take them as enum_EPS_DEPT_MODE and enum_EPS_SALES_TYPE.
        /// </summary>
        [DispId(1745035685)]
        short LastDepartmentMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035685)] get; }
        [DispId(1745035686)]
        short LastSalesType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035686)] get; }
        /// <summary>
        /// LastRTMatrFisc is a string, while LastMatrFisc is an int. opReadRTMatrFisc and
        /// GetFiscalManufacturingRTSerialNumber take only an operator code.
        /// </summary>
        [DispId(1745035687)]
        string LastRTMatrFisc { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035687)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035688)]
        string ExtendedProgrammingLicense { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035688)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035688)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1745035689)]
        short LastRTRecoverCertificateCondition { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035689)] get; }
        [DispId(1745035690)]
        short LastRTOutOfServiceCondition { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035690)] get; }
        [DispId(1745035691)]
        string ExtendedGraphicLicense { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035691)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035691)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// The lottery document and file counts are shorts, separate from the LastRTNumberOf...
        /// file counts and the EReceipt file counts further down.
        /// </summary>
        [DispId(1745035692)]
        short LastNumberOfRejectedLotteryDocuments { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035692)] get; }
        [DispId(1745035693)]
        short LastNumberOfAcceptedLotteryDocuments { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035693)] get; }
        [DispId(1745035694)]
        short LastNumberOfCurrentLotteryDocuments { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035694)] get; }
        [DispId(1745035695)]
        short LastNumberOfQueuedLotteryDocuments { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035695)] get; }
        [DispId(1745035696)]
        short LastNumberOfRejectedLotteryFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035696)] get; }
        [DispId(1745035697)]
        short LastNumberOfOldLotteryFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035697)] get; }
        [DispId(1745035698)]
        short LastNumberOfCurrentLotteryFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035698)] get; }
        /// <summary>
        /// LastRequestType and LastTillId are strings of the same type as the RequestType and
        /// TillId parameters of readLotteryQueueAndTransmissionStatus and
        /// readEmissionModeAndEReceiptTransmissionStatus.
        /// </summary>
        [DispId(1745035699)]
        string LastRequestType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035699)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035700)]
        string LastTillId { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035700)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035909)]
        string LastUUIDOrPassphrase { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035909)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastResultCode is an int, unlike the short status every short-returning method gives
        /// back.
        /// </summary>
        [DispId(1745035910)]
        int LastResultCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035910)] get; }
        /// <summary>
        /// A firmware size as Currency holds whole byte counts beyond int's range. Any fractional
        /// part is limited to four places.
        /// </summary>
        [DispId(1745035911)]
        decimal LastSDFirmwareSize { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035911)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745035912)]
        string LastSDFirmwareFilename { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035912)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastCurrentFirmwareBuildNumber is a short and LastCurrentFirmwareVersion a string. These
        /// are the same types as RequestedFirmwareBuildNum and RequestedFirmwareVersion on
        /// activateManageFWUpdateAndRegistration.
        /// </summary>
        [DispId(1745035913)]
        short LastCurrentFirmwareBuildNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035913)] get; }
        [DispId(1745035914)]
        string LastCurrentFirmwareVersion { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035914)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// readFirmwareRegistrationStatus takes Index and SubIndex as shorts, and LastSubIndex has
        /// that type. readFirmwareRegistrationKey takes only Index, and the key comes back as the
        /// string LastFirmwareRegistrationKey.
        /// </summary>
        [DispId(1745035915)]
        short LastFirmwareRegistrationStatus { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035915)] get; }
        [DispId(1745035916)]
        short LastSubIndex { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035916)] get; }
        [DispId(1745035917)]
        string LastFirmwareRegistrationKey { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035917)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// LastURLPassword and LastURLUsername match progURLAuth's Username and Password strings,
        /// and LastURL matches progURL's URL. readURLAuth and readURL take only the enum index.
        /// </summary>
        [DispId(1745035918)]
        string LastURLPassword { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035918)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035919)]
        string LastURLUsername { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035919)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035920)]
        string LastURL { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035920)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035921)]
        string LastDeviceCertificateURL { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035921)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// Both properties use the same enum types as SetDocumentEmissionMode's
        /// DocumentEmissionValidity and DocumentEmissionTypes. A value read here can be passed back
        /// unchanged.
        /// </summary>
        [DispId(1745035922)]
        MelreRa.enum_EPS_DOC_EMISSION_VALIDITY LastDocumentEmissionValidity { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035922)] get; }
        [DispId(1745035923)]
        MelreRa.enum_EPS_DOC_EMISSION_TYPES LastDocumentEmissionTypes { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035923)] get; }
        /// <summary>
        /// LastCustomerID and LastCustomerIDType carry the types of SetEReceiptCustomerDetails'
        /// CustomerID and CustomerIDType. GetEReceiptCustomerDetails takes only an operator code
        /// and an optional Spare.
        /// </summary>
        [DispId(1745035924)]
        string LastCustomerID { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035924)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035925)]
        MelreRa.enum_EPS_EREC_CUSTOMER_ID_TYPE LastCustomerIDType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035925)] get; }
        /// <summary>
        /// The POS reply, failure description and message code are strings, the action code and
        /// transaction result are shorts, and the two daily totals are Currency.
        /// </summary>
        [DispId(1745035926)]
        string LastPOS_ReplyString { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035926)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035927)]
        short LastPOS_ActionCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035927)] get; }
        [DispId(1745035928)]
        string LastPOS_FailureDescription { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035928)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745035929)]
        decimal LastPOS_HostDailyTotal { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035929)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745035930)]
        decimal LastPOS_TerminalDailyTotal { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035930)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745035931)]
        short LastPOS_TransactionResult { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035931)] get; }
        [DispId(1745035932)]
        string LastPOS_MessageCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035932)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// These are the Currency counterparts of the int LastDiskPartition... properties above.
        /// readMPDFileSystemPartitionDetails takes an operator code and a short index.
        /// </summary>
        [DispId(1745035933)]
        decimal LastDiskPartitionINodesFree2 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035933)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745035934)]
        decimal LastDiskPartitionINodesUsed2 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035934)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745035935)]
        decimal LastDiskPartitionBytesFree2 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035935)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        [DispId(1745035936)]
        decimal LastDiskPartitionBytesUsed2 { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035936)] [return: MarshalAs(UnmanagedType.Currency)] get; }
        /// <summary>
        /// The EReceipt file counts are shorts, like the RT and lottery file counts. Each family is
        /// a distinct set of members.
        /// </summary>
        [DispId(1745035937)]
        short LastNumberOfRejectedEReceiptFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035937)] get; }
        [DispId(1745035938)]
        short LastNumberOfOldEReceiptFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035938)] get; }
        [DispId(1745035939)]
        short LastNumberOfCurrentEReceiptFiles { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035939)] get; }
        /// <summary>
        /// ExtendedFWRegLicense and ExtendedLicenseFWReg are two separate read-write strings with
        /// adjacent DispIds. Writing one does not, as far as this declaration shows, write the
        /// other.
        /// </summary>
        [DispId(1745035940)]
        string ExtendedFWRegLicense { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035940)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035940)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1745035941)]
        string ExtendedLicenseFWReg { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035941)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745035941)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// The only method here that returns a string. It takes a short level and an int code. A
        /// short status from another call converts to the int ErrorCode implicitly and without
        /// loss.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816866)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetLastErrorDescription([In] short ErrorLevel, [In] int ErrorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816867)]
        short opClientServerMode();
        /// <summary>
        /// PriceKind is a short and Price a Currency decimal. opProductDataForDisplay below takes
        /// the same description, kind and price without ProductCode and DepartmentCode.
        /// </summary>
        [DispId(1610816868), MethodImpl(MethodImplOptions.InternalCall)]
        short opProductData([In, MarshalAs(UnmanagedType.BStr)] string ProductCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In] short PriceKind, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816869)]
        short opMissingProductData();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816870)]
        short opProductDataForDisplay([In, MarshalAs(UnmanagedType.BStr)] string Description20, [In] short PriceKind, [In, MarshalAs(UnmanagedType.Currency)] decimal Price);
        /// <summary>
        /// TipoCarta is typed enumEPS_PAPER, so an int value needs an explicit cast to that enum
        /// before it can be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816871)]
        short opAlzoCarta([In] short OperatorCode, [In] enumEPS_PAPER TipoCarta);
        /// <summary>
        /// LenCommands is an int and Extra the only string. NotUsed has no default, so every caller
        /// must supply a bool, which still crosses as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816872)]
        short opActivateESCPOSCommand([In] short OperatorCode, [In] int LenCommands, [In] bool NotUsed, [In, MarshalAs(UnmanagedType.BStr)] string Extra);
        /// <summary>
        /// opApriCassetto and OpenDrawer have the same single short parameter but different
        /// DispIds, so each is its own COM member.
        /// </summary>
        [DispId(1610816873), MethodImpl(MethodImplOptions.InternalCall)]
        short opApriCassetto([In] short OperatorCode);
        /// <summary>
        /// Extra is optional with a default of "", so a C# caller that omits it sends an empty
        /// string, not null. C# inserts the default at each call site, so changing it here only
        /// reaches callers when they are rebuilt.
        /// </summary>
        [DispId(1610816874), MethodImpl(MethodImplOptions.InternalCall)]
        short opAddRowDesc([In] short OperatorCode, [In] short RowType, [In] short RowIndex, [In] short RowFont, [In, MarshalAs(UnmanagedType.BStr)] string RowText, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Extra);
        /// <summary>
        /// The same shape as PrintRecText minus RowFont and RowText. It returns only a short, so
        /// any text it reads must be taken from a string property.
        /// </summary>
        [DispId(1610816875), MethodImpl(MethodImplOptions.InternalCall)]
        short ReadPrinterRecMessage([In] short OperatorCode, [In] short RowType, [In] short RowIndex, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Extra);
        /// <summary>
        /// invoiceNumber is an int here, as on PrintInvoice and BeginDirectInvoice.
        /// SetInvoiceParameters, SetInvoiceParametersExt and opProgParFatt take it as short, so
        /// only numbers up to 32,767 fit both.
        /// </summary>
        [DispId(1610816876), MethodImpl(MethodImplOptions.InternalCall)]
        short opFattura([In] short OperatorCode, [In] int invoiceNumber);
        /// <summary>
        /// FiscalDocumentNumber is an int here and on PrintFiscalDocument, but a short on
        /// SetFiscalDocParameters and checkDocumentRefundVoidStatus.
        /// </summary>
        [DispId(1610816877), MethodImpl(MethodImplOptions.InternalCall)]
        short opRicFiscale([In] short OperatorCode, [In] int FiscalDocumentNumber);
        [DispId(1610816878), MethodImpl(MethodImplOptions.InternalCall)]
        short opScontrino([In] short OperatorCode);
        /// <summary>
        /// ImportoAssegno is converted from decimal to CURRENCY on the way in. A decimal with more
        /// than four places, such as 10.12345m, cannot be carried exactly, and only four places
        /// reach the component.
        /// </summary>
        [DispId(1610816879), MethodImpl(MethodImplOptions.InternalCall)]
        short opAssegno([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal ImportoAssegno);
        [DispId(1610816880), MethodImpl(MethodImplOptions.InternalCall)]
        short opAttivazioneEuro([In] short OperatorCode);
        /// <summary>
        /// opBloccoTastiera, opSBloccoTastiera, DisableKeyboard and EnableKeyboard each take one
        /// short operator code, so the compiler cannot catch a call to the wrong one.
        /// </summary>
        [DispId(1610816881), MethodImpl(MethodImplOptions.InternalCall)]
        short opBloccoTastiera([In] short OperatorCode);
        /// <summary>
        /// MemoryType is the same enum as LastMemoryDumpType, InitAddress a string and BytesToRead
        /// a short. The dump itself is not a return value, since the method gives back only a
        /// short.
        /// </summary>
        [DispId(1610816882), MethodImpl(MethodImplOptions.InternalCall)]
        short opMemoryDump([In] enum_EPS_MEMORY_DUMP MemoryType, [In, MarshalAs(UnmanagedType.BStr)] string InitAddress, [In] short BytesToRead);
        /// <summary>
        /// The cash and cheque movement methods from here to opAssegnoUscite share one shape: an
        /// operator code and one Currency amount. The ...Val variants insert a short CurrencyCode
        /// between those two, so an argument list is not reusable across the shapes.
        /// </summary>
        [DispId(1610816883), MethodImpl(MethodImplOptions.InternalCall)]
        short opContanteRecCredito([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal Importo);
        [DispId(1610816884), MethodImpl(MethodImplOptions.InternalCall)]
        short opContanteEntrate([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal Importo);
        [DispId(1610816885), MethodImpl(MethodImplOptions.InternalCall)]
        short opContanteUscite([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal Importo);
        [DispId(1610816886), MethodImpl(MethodImplOptions.InternalCall)]
        short opAssegnoRecCredito([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal ImportoAssegno);
        [DispId(1610816887), MethodImpl(MethodImplOptions.InternalCall)]
        short opAssegnoEntrate([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal ImportoAssegno);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816888)]
        short opAssegnoUscite([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal ImportoAssegno);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816889)]
        short opAssegnoEntrateVal([In] short OperatorCode, [In] short CurrencyCode, [In, MarshalAs(UnmanagedType.Currency)] decimal CurrencyAmount);
        [DispId(1610816890), MethodImpl(MethodImplOptions.InternalCall)]
        short opAssegnoUsciteVal([In] short OperatorCode, [In] short CurrencyCode, [In, MarshalAs(UnmanagedType.Currency)] decimal CurrencyAmount);
        /// <summary>
        /// CurrencyAmount uses a C# default of 0M, so callers may omit it and send zero. opContante
        /// and opContanteVal use the same default.
        /// </summary>
        [DispId(1610816891), MethodImpl(MethodImplOptions.InternalCall)]
        short opAssegnoVal([In] short OperatorCode, [In] short CurrencyCode, [In, MarshalAs(UnmanagedType.Currency)] decimal CurrencyAmount = 0M);
        /// <summary>
        /// opApriScontrinoFiscale and opChiudiScontrinoFiscale take one operator code, the same
        /// signature as BeginFiscalReceipt, CloseFiscalReceipt and EndFiscalReceipt. Each of these
        /// is a distinct COM member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816892)]
        short opApriScontrinoFiscale([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816893)]
        short opChiudiScontrinoFiscale([In] short OperatorCode);
        /// <summary>
        /// BeginFiscalDocument/opBeginFiscalDocument,
        /// PrintTotalAmountFiscalDocument/opPrintTotalAmountFiscalDocument and
        /// EndFiscalDocument/opEndFiscalDocument are pairs with identical parameter lists and
        /// different DispIds. Swapping one for its partner compiles, but it calls another COM
        /// member.
        /// </summary>
        [DispId(1610816894), MethodImpl(MethodImplOptions.InternalCall)]
        short BeginFiscalDocument([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal TotalAmount, [In] short InvoiceType, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610816895), MethodImpl(MethodImplOptions.InternalCall)]
        short opBeginFiscalDocument([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal TotalAmount, [In] short InvoiceType, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// PrintFiscalDocumentLine has the operator-code, short-font, string-text shape shared with
        /// opDatiSNoFisc, PrintRecNormal and PrintNormal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816896)]
        short PrintFiscalDocumentLine([In] short OperatorCode, [In] short RowFont, [In, MarshalAs(UnmanagedType.BStr)] string RowText);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816897)]
        short PrintTotalAmountFiscalDocument([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610816898), MethodImpl(MethodImplOptions.InternalCall)]
        short opPrintTotalAmountFiscalDocument([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Confirmed crosses as VARIANT_BOOL, and Spare is a required string with no default, so
        /// callers must pass one, even an empty string.
        /// </summary>
        [DispId(1610816899), MethodImpl(MethodImplOptions.InternalCall)]
        short EndFiscalDocument([In] short OperatorCode, [In] bool Confirmed, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816900)]
        short opEndFiscalDocument([In] short OperatorCode, [In] bool Confirmed, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// TimeOut is an int here and on BeginRemoval, while TimeoutACK, TimeoutOP and
        /// TCPConnTimeOut are shorts. EndInsertion and EndRemoval take only an operator code and
        /// Spare.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816901)]
        short BeginInsertion([In] short OperatorCode, [In] int TimeOut, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610816902), MethodImpl(MethodImplOptions.InternalCall)]
        short EndInsertion([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816903)]
        short BeginRemoval([In] short OperatorCode, [In] int TimeOut, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816904)]
        short EndRemoval([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// opStampaVisSubtotale and PrintRecSubtotal have identical parameters, including the
        /// enumTipoStampaVisSubTotale type, and different DispIds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816905)]
        short opStampaVisSubtotale([In] short OperatorCode, [In] enumTipoStampaVisSubTotale TypePrint, [In, MarshalAs(UnmanagedType.BStr)] string SpareWord);
        /// <summary>
        /// Numero is an int, one of the few 32-bit parameters among the receipt methods.
        /// </summary>
        [DispId(1610816906), MethodImpl(MethodImplOptions.InternalCall)]
        short opNonCalcola([In] short OperatorCode, [In] int Numero);
        /// <summary>
        /// Importo defaults to 0M. Calling with only the operator code therefore sends a zero
        /// amount, which the component receives just like an explicit zero.
        /// </summary>
        [DispId(1610816907), MethodImpl(MethodImplOptions.InternalCall)]
        short opContante([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal Importo = 0M);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816908)]
        short opContanteEntrateVal([In] short OperatorCode, [In] short CurrencyCode, [In, MarshalAs(UnmanagedType.Currency)] decimal CurrencyAmount);
        [DispId(1610816909), MethodImpl(MethodImplOptions.InternalCall)]
        short opContanteUsciteVal([In] short OperatorCode, [In] short CurrencyCode, [In, MarshalAs(UnmanagedType.Currency)] decimal CurrencyAmount);
        [DispId(1610816910), MethodImpl(MethodImplOptions.InternalCall)]
        short opContanteVal([In] short OperatorCode, [In] short CurrencyCode, [In, MarshalAs(UnmanagedType.Currency)] decimal CurrencyAmount = 0M);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816911)]
        short opContanteConDesc([In] short OperatorCode, [In] short NContante, [In, MarshalAs(UnmanagedType.Currency)] decimal ImportoContante);
        /// <summary>
        /// TextAlignment is a short here, while PrintRecTotal, which otherwise has the same
        /// parameters, types it as enumEPS_ALIGNLIGHT. Passing an enum value to this method needs a
        /// cast to short.
        /// </summary>
        [DispId(1610816912), MethodImpl(MethodImplOptions.InternalCall)]
        short opPaymentLight([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal Amount, [In] enumPAYMENT_TYPE TypePayment, [In] short IndexPayment, [In] short TextAlignment);
        [DispId(1610816913), MethodImpl(MethodImplOptions.InternalCall)]
        short opHeaderAggiuntivo([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string DescHeader);
        [DispId(1610816914), MethodImpl(MethodImplOptions.InternalCall)]
        short opCorr([In] short OperatorCode);
        /// <summary>
        /// NCartaCC is a short. opProgCredCC writes a description for that number, opReadCredCC
        /// reads it, and opReadTotaleFinanziarioCredCC takes it with a period.
        /// </summary>
        [DispId(1610816915), MethodImpl(MethodImplOptions.InternalCall)]
        short opCredCC([In] short OperatorCode, [In] short NCartaCC);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816916)]
        short opDatiSNoFisc([In] short OperatorCode, [In] short RowFont, [In, MarshalAs(UnmanagedType.BStr)] string RowText);
        [DispId(1610816917), MethodImpl(MethodImplOptions.InternalCall)]
        short opDescAgg([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Descr);
        /// <summary>
        /// UnmanagedType.Struct on an object return means a VARIANT. The runtime turns it into the
        /// matching managed value: VT_I2 becomes a boxed short and VT_EMPTY becomes null. Callers
        /// must check the runtime type before casting. EndNoFiscalReceipt and EndNonFiscal return
        /// the same way.
        /// </summary>
        [DispId(1610816918), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object opEndSNoFisc([In] short OperatorCode);
        /// <summary>
        /// opIniSNoFisc, BeginNoFiscalReceipt and BeginNonFiscal all take one operator code and
        /// return a short, while their End counterparts return object.
        /// </summary>
        [DispId(1610816919), MethodImpl(MethodImplOptions.InternalCall)]
        short opIniSNoFisc([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816920)]
        short opMsgPromo([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string DescrMsg);
        /// <summary>
        /// opPartitaIVA and opCodFiscale each take one string after the operator code, the same
        /// shape as the four PrintRec...TaxCode and ...TaxId methods declared near the end.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816921)]
        short opPartitaIVA([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string PartitaIVA);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816922)]
        short opCodFiscale([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string CodiceFiscale);
        /// <summary>
        /// DisplayType and CursorPosition default to (short)0, so passing only the operator code
        /// and text sends zeros for both. DisplayText has the same parameters and defaults.
        /// </summary>
        [DispId(1610816923), MethodImpl(MethodImplOptions.InternalCall)]
        short opMsgVisoreCortesia([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Text, [In, Optional, DefaultParameterValue((short)0)] short DisplayType, [In, Optional, DefaultParameterValue((short)0)] short CursorPosition);
        /// <summary>
        /// opProgConf, SetConfigurazion and SetConfiguration take the same two shorts, and
        /// opReadConf, GetConfigurazion and GetConfiguration take the same one. Each name has its
        /// own DispId.
        /// </summary>
        [DispId(1610816924), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgConf([In] short ConfIdx, [In] short ConfValue);
        /// <summary>
        /// codPLU is a short here and on opReadPLUTable, while PrintRecPlu takes codPLU as int. A
        /// code above 32,767 can be sent to PrintRecPlu but not programmed here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816925)]
        short opProgPLUTable([In] short codPLU, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price1, [In, MarshalAs(UnmanagedType.Currency)] decimal Price2, [In, MarshalAs(UnmanagedType.Currency)] decimal Price3, [In] short DepartmentCode, [In, MarshalAs(UnmanagedType.BStr)] string Barcode);
        /// <summary>
        /// SetPluExt, EditPluPriceExt and ErasePluExt identify a PLU by a short CodPLUExt together
        /// with an ean13 string. The string is passed as is, with no length or digit check on this
        /// side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816926)]
        short SetPluExt([In] short CodPLUExt, [In, MarshalAs(UnmanagedType.BStr)] string ean13, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] short CatNumber);
        [DispId(1610816927), MethodImpl(MethodImplOptions.InternalCall)]
        short EditPluPriceExt([In] short CodPLUExt, [In, MarshalAs(UnmanagedType.BStr)] string ean13, [In, MarshalAs(UnmanagedType.Currency)] decimal Price);
        [DispId(1610816928), MethodImpl(MethodImplOptions.InternalCall)]
        short ErasePluExt([In] short CodPLUExt, [In, MarshalAs(UnmanagedType.BStr)] string ean13);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816929)]
        short opProgDirectPLUKey([In] short NPluKey, [In] short codPLU);
        [DispId(1610816930), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgPS2Key([In] short PS2Key, [In] short PS2Function);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816931)]
        short progLanConfiguration([In] short lanParameter, [In] short IpVersion, [In, MarshalAs(UnmanagedType.BStr)] string lanParameterValue);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816932)]
        short progEmailConfiguration([In] short emailParameter, [In, MarshalAs(UnmanagedType.BStr)] string emailParameterValue);
        [DispId(1610816933), MethodImpl(MethodImplOptions.InternalCall)]
        short progScontrinoSicuroConfiguration([In] short scoSicuroParameter, [In, MarshalAs(UnmanagedType.BStr)] string scoSicuroValue);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816934)]
        short progReceiptImageConfiguration([In] short receiptImageParameter, [In, MarshalAs(UnmanagedType.BStr)] string receiptImageParameterValue);
        [DispId(1610816935), MethodImpl(MethodImplOptions.InternalCall)]
        short progIntelligentConfiguration([In] short intelligentCategory, [In] short intelligentIndex, [In, MarshalAs(UnmanagedType.BStr)] string intelligentParameterValue);
        /// <summary>
        /// webServerSSLEnabled and webSocketEnabled are bools here. progWebServerConfigurationExt
        /// replaces them with the shorts webServerSSLMode and webSocketMode, so it accepts more
        /// than two states.
        /// </summary>
        [DispId(1610816936), MethodImpl(MethodImplOptions.InternalCall)]
        short progWebServerConfiguration([In, MarshalAs(UnmanagedType.BStr)] string webServerUserID, [In, MarshalAs(UnmanagedType.BStr)] string webServerPassword, [In] bool webServerSSLEnabled, [In] bool webSocketEnabled);
        /// <summary>
        /// PHPScriptType is enum_EPS_PHP_SCRIPT_TYPE, the type of LastPHPScriptType. PHPEnabled
        /// comes first and PHPScriptName last.
        /// </summary>
        [DispId(1610816937), MethodImpl(MethodImplOptions.InternalCall)]
        short progPHPConfiguration([In] bool PHPEnabled, [In] enum_EPS_PHP_SCRIPT_TYPE PHPScriptType, [In, MarshalAs(UnmanagedType.BStr)] string PHPScriptName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816938)]
        short progSambaConfiguration([In] bool sambaEnabled);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816939)]
        short progUSBPenDriveConfiguration([In] bool USBPenDriveEnabled);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816940)]
        short progGraphicFileConfiguration([In] enum_EPS_GRAPHIC_FILE_MODE graphicFileMode, [In] short logoIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816941)]
        short progFPMateUpdateConfiguration([In] bool FPMateUpdateEnabled);
        [DispId(1610816942), MethodImpl(MethodImplOptions.InternalCall)]
        short progWebApplicationConfiguration([In] bool webApplicationEnabled);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816943)]
        short progBackgroundProgramConfiguration([In] bool backgroundProgramEnabled, [In, MarshalAs(UnmanagedType.BStr)] string backgroundProgramScriptName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816944)]
        short progReceiptJSONConfiguration([In] bool receiptJSONEnabled);
        [DispId(1610816945), MethodImpl(MethodImplOptions.InternalCall)]
        short progDeviceDataNotificationConfiguration([In, MarshalAs(UnmanagedType.BStr)] string DDNProgramName, [In] short DDNPrefix, [In] short DDNSuffix, [In, MarshalAs(UnmanagedType.BStr)] string DDNOptions);
        /// <summary>
        /// The date arrives as three shorts: day, month, year. The nine percentages follow in
        /// ascending order after the bool Ventilazione. Each float keeps about seven significant
        /// digits, so 22.0 is exact but 10.1 is not.
        /// </summary>
        [DispId(1610816946), MethodImpl(MethodImplOptions.InternalCall)]
        short progDeferredVATTable([In] short dateDD, [In] short dateMM, [In] short dateYYYY, [In] bool Ventilazione, [In] float VatPercentage1, [In] float VatPercentage2, [In] float VatPercentage3, [In] float VatPercentage4, [In] float VatPercentage5, [In] float VatPercentage6, [In] float VatPercentage7, [In] float VatPercentage8, [In] float VatPercentage9);
        /// <summary>
        /// NaturaTXSymbol is [In, Out] by reference. The caller's string is sent, and on return the
        /// variable holds a new managed string copied from whatever BSTR the component left. Pass a
        /// variable rather than a literal, and don't rely on it keeping its old value.
        /// </summary>
        [DispId(1610816947), MethodImpl(MethodImplOptions.InternalCall)]
        short progNatura([In] short NumNatura, [In, MarshalAs(UnmanagedType.BStr)] string NaturaPrintSymbol, [In, MarshalAs(UnmanagedType.BStr)] string NaturaDesc, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NaturaTXSymbol);
        /// <summary>
        /// Nine parameters, ending in DummyBytes, a required string with no default. TypePromotion
        /// uses enumEPS_PROMO_TYPE, as do opResetSalesPromotionTableAmount and
        /// opReadSalesPromotionTableAmount.
        /// </summary>
        [DispId(1610816948), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgSalesPromotionTable([In] short NumPromotion, [In] enumEPS_PROMO_TYPE TypePromotion, [In] short KeyboardCode, [In, MarshalAs(UnmanagedType.BStr)] string Barcode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] short codPLU, [In, MarshalAs(UnmanagedType.BStr)] string DummyBytes);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816949)]
        short opProgCredCC([In] short NCartaCC, [In, MarshalAs(UnmanagedType.BStr)] string Description20);
        /// <summary>
        /// SetCategory takes a short CatNumber and a description. ReadCategory takes only the
        /// number, and SetPluExt links a PLU to a category through its CatNumber argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816950)]
        short SetCategory([In] short CatNumber, [In, MarshalAs(UnmanagedType.BStr)] string Description20);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816951)]
        short opProgContanteConDesc([In] short NContante, [In, MarshalAs(UnmanagedType.BStr)] string Description20);
        /// <summary>
        /// This sets a Currency amount against an NContante number.
        /// opReadContanteConDescrizionePredefinito reads it back by the same short key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816952)]
        short opProgContanteConDescPredefinito([In] short NContante, [In, MarshalAs(UnmanagedType.Currency)] decimal Importo);
        /// <summary>
        /// opProgDataOra and SetDate both take day, month, year, hour and minute as five shorts,
        /// with no seconds. The read side is opReadDataOra and GetDate, both parameterless.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816953)]
        short opProgDataOra([In] short dateDD, [In] short dateMM, [In] short dateYYYY, [In] short timeHH, [In] short timeMM);
        [DispId(1610816954), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgDatePeriodicalCheck([In] short dateDD, [In] short dateMM, [In] short dateYYYY);
        /// <summary>
        /// opProgFlag and SetFlags take (index, value) as two shorts, and opReadFlag and GetFlags
        /// take the index alone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816955)]
        short opProgFlag([In] short FlagIdx, [In] short FlagValue);
        /// <summary>
        /// Percentage is a float. opProgOpr and SetOperatorParameters share this signature, and
        /// opReadOpr and ReadOperatorParameters take only the operator code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816956)]
        short opProgOpr([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In] short CodOprSegr, [In] float Percentage);
        /// <summary>
        /// Eleven parameters, shared exactly by SetDepartment. opProgRepartoEsteso and
        /// SetDepartmentExt add SalesType, DepartmentMode, ATECOIndex and an optional Spare, so
        /// calls using the Ext versions must supply those enums.
        /// </summary>
        [DispId(1610816957), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgReparto([In] short DepartmentCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price1, [In, MarshalAs(UnmanagedType.Currency)] decimal Price2, [In, MarshalAs(UnmanagedType.Currency)] decimal Price3, [In] short SingleItem, [In] short VatCode, [In, MarshalAs(UnmanagedType.Currency)] decimal PriceLimit, [In] short PrintoutGroup, [In] short GoodsTypologyCollection, [In, MarshalAs(UnmanagedType.BStr)] string MeasureUnit);
        /// <summary>
        /// opProgRigaInt and SetHeaderLine take a short header index and the row text.
        /// opProgTipoRigaInt and SetHeaderFont set a font for the same index.
        /// </summary>
        [DispId(1610816958), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgRigaInt([In] short HeaderRowIndex, [In, MarshalAs(UnmanagedType.BStr)] string RowText);
        /// <summary>
        /// VatPercentage is a float, the type the LastAliquota properties return. opReadTassa and
        /// GetVatTable take only the VAT code.
        /// </summary>
        [DispId(1610816959), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgTassa([In] short VatCode, [In] float VatPercentage);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816960)]
        short opProgTicket([In] short NTipoTicket, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal ValoreTicket);
        /// <summary>
        /// opProgValuta has three parameters. SetForeignCurrency adds a trailing required Spare
        /// string, so the two cannot share an argument list.
        /// </summary>
        [DispId(1610816961), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgValuta([In] short CurrencyCode, [In, MarshalAs(UnmanagedType.BStr)] string DescValuta, [In] double CurrencyChangeRate);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816962)]
        short opProgTipoRigaInt([In] short HeaderRowIndex, [In] short RowFont);
        /// <summary>
        /// SetInvoiceParameters and opProgParFatt have the same five parameters.
        /// SetInvoiceParametersExt adds the extension string and a short position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816963)]
        short SetInvoiceParameters([In] short invoiceNumber, [In] short TotalNumberOfLines, [In] short TotalNumberOfHeaderLines, [In] bool PrintHeader, [In, MarshalAs(UnmanagedType.BStr)] string TaxExemptionDescription);
        [DispId(1610816964), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgParFatt([In] short invoiceNumber, [In] short TotalNumberOfLines, [In] short TotalNumberOfHeaderLines, [In] bool PrintHeader, [In, MarshalAs(UnmanagedType.BStr)] string TaxExemptionDescription);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816965)]
        short SetInvoiceParametersExt([In] short invoiceNumber, [In] short TotalNumberOfLines, [In] short TotalNumberOfHeaderLines, [In] bool PrintHeader, [In, MarshalAs(UnmanagedType.BStr)] string TaxExemptionDescription, [In, MarshalAs(UnmanagedType.BStr)] string invoiceNumberExtension, [In] short invoiceNumberExtensionPosition);
        /// <summary>
        /// SetFiscalDocParameters has the layout of SetInvoiceParameters, except that its last
        /// parameter is a second bool where SetInvoiceParameters has a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816966)]
        short SetFiscalDocParameters([In] short FiscalDocumentNumber, [In] short TotalNumberOfLines, [In] short TotalNumberOfHeaderLines, [In] bool PrintHeader, [In] bool DefaultPrintInvoiceOrFiscalDoc);
        /// <summary>
        /// The operation and VAT amounts are Currency. Spare1 and Spare2 are required strings, so
        /// callers must pass a value for each, even an empty one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816967)]
        short SetInvoiceManagement([In] short OperatorCode, [In] short InvoiceType, [In] short OperationType, [In, MarshalAs(UnmanagedType.Currency)] decimal OperationAmount, [In] short VatIndex, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount, [In, MarshalAs(UnmanagedType.BStr)] string Spare1, [In, MarshalAs(UnmanagedType.BStr)] string Spare2);
        /// <summary>
        /// After OperatorCode and InvoiceType, twelve Currency parameters alternate gross and VAT
        /// amounts for indexes 1 to 6, followed by an adjustment amount and its short type. All are
        /// positional. Index 1's gross amount is named Amount1, unlike the GrosAmount names for
        /// indexes 2 to 6, so named arguments must use that spelling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816968)]
        short FiscalDocumentRecord([In] short OperatorCode, [In] short InvoiceType, [In, MarshalAs(UnmanagedType.Currency)] decimal Amount1, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount1, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount2, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount2, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount3, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount3, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount4, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount4, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount5, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount5, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount6, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount6, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount, [In] short AdjustmentType, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// The same twelve alternating gross/VAT Currency amounts as FiscalDocumentRecord, without
        /// the invoice type, the adjustment or Spare.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816969)]
        short UpdateTaxTotals([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount1, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount1, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount2, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount2, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount3, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount3, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount4, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount4, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount5, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount5, [In, MarshalAs(UnmanagedType.Currency)] decimal GrosAmount6, [In, MarshalAs(UnmanagedType.Currency)] decimal VatAmount6);
        /// <summary>
        /// The trailer line is written with a short number and a string. GetInvoiceTrailerLine
        /// takes only the number and returns a short, so its text has the type of
        /// LastTrailerLineDescription.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816970)]
        short SetInvoiceTrailerLine([In] short TrailerLineNumber, [In, MarshalAs(UnmanagedType.BStr)] string TrailerLineDescription);
        [DispId(1610816971), MethodImpl(MethodImplOptions.InternalCall)]
        short GetInvoiceTrailerLine([In] short TrailerLineNumber);
        /// <summary>
        /// Extra defaults to "". Compared with opAddRowDesc, there is no RowType parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816972)]
        short SetInvoiceCustomerHeaderLine([In] short OperatorCode, [In] short RowIndex, [In] short RowFont, [In, MarshalAs(UnmanagedType.BStr)] string RowText, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Extra);
        /// <summary>
        /// AdditionalHeaderLocation is an enum, so a raw short needs a cast. The rest matches
        /// SetInvoiceCustomerHeaderLine.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816973)]
        short AdditionalFiscalDocumentHeader([In] short OperatorCode, [In] enumEPS_ADDITIONAL_FISCAL_DOCUMENT_HEADER_LOCATION AdditionalHeaderLocation, [In] short RowIndex, [In] short RowFont, [In, MarshalAs(UnmanagedType.BStr)] string RowText, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Extra);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816974)]
        short opProgMatricolaFiscale([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string MatricolaFiscale);
        /// <summary>
        /// opResetPrinter, ResetPrinter and PrinterReset each take one operator code and are
        /// distinct COM members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816975)]
        short opResetPrinter([In] short OperatorCode);
        /// <summary>
        /// opReadRigaInt and GetHeaderLine take only the header index and return a short. The row
        /// text has the type of LastDescrRigaIntestazione.
        /// </summary>
        [DispId(1610816976), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadRigaInt([In] short HeaderRowIndex);
        [DispId(1610816977), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadConf([In] short ConfIdx);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816978)]
        short opReadCredCC([In] short NCartaCC);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816979)]
        short ReadCategory([In] short CatNumber);
        [DispId(1610816980), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadDataOra();
        [DispId(1610816981), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadDatePeriodicalCheck();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816982)]
        short opReadFlag([In] short FlagIdx);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816983)]
        short opReadGranTotale();
        /// <summary>
        /// Spare is optional, with a default of (short)0.
        /// </summary>
        [DispId(1610816984), MethodImpl(MethodImplOptions.InternalCall)]
        short GetGrandTotal([In] short GrandTotalCode, [In, Optional, DefaultParameterValue((short)0)] short Spare);
        [DispId(1610816985), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadMatrFisc([In] short OperatorCode);
        /// <summary>
        /// ResetCounter defaults to false, so omitting it sends false. Passing true is a separate
        /// choice the caller must make explicitly.
        /// </summary>
        [DispId(1610816986), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadMaintenanceCounter([In] enum_EPS_MAINTENANCE_COUNTER CounterType, [In, Optional, DefaultParameterValue(false)] bool ResetCounter);
        [DispId(1610816987), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadOpr([In] short OperatorCode);
        /// <summary>
        /// GetInvoiceParameters, opReadParFatt and GetFiscalDocParameters take no arguments.
        /// Whatever they read returns only through properties.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816988)]
        short GetInvoiceParameters();
        [DispId(1610816989), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadParFatt();
        [DispId(1610816990), MethodImpl(MethodImplOptions.InternalCall)]
        short GetFiscalDocParameters();
        /// <summary>
        /// opReadPLUTable and GetPLU take a short code. opReadPLUTableByBarcode and GetPLUByBarcode
        /// take a barcode string with an optional Spare instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816991)]
        short opReadPLUTable([In] short codPLU);
        /// <summary>
        /// GetPLUExt and GetPLUPriceExt take the same (short, string) key as SetPluExt.
        /// </summary>
        [DispId(1610816992), MethodImpl(MethodImplOptions.InternalCall)]
        short GetPLUExt([In] short CodPLUExt, [In, MarshalAs(UnmanagedType.BStr)] string ean13);
        [DispId(1610816993), MethodImpl(MethodImplOptions.InternalCall)]
        short GetPLUPriceExt([In] short CodPLUExt, [In, MarshalAs(UnmanagedType.BStr)] string ean13);
        [DispId(1610816994), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadDirectPLUKey([In] short NPluKey);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816995)]
        short opReadPS2Key([In] short PS2Key);
        /// <summary>
        /// The read... configuration methods from here to readDeviceDataNotificationConfiguration
        /// take at most the keys of their prog... counterparts and return a short. The values come
        /// back with the types of the matching Last... properties.
        /// </summary>
        [DispId(1610816996), MethodImpl(MethodImplOptions.InternalCall)]
        short readLanConfiguration([In] short lanParameter);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816997)]
        short readEmailConfiguration([In] short emailParameter);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816998)]
        short readScontrinoSicuroConfiguration([In] short scoSicuroParameter);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610816999)]
        short readReceiptImageConfiguration([In] short receiptImageParameter);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817000)]
        short readIntelligentConfiguration([In] short intelligentCategory, [In] short intelligentIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817001)]
        short readWebServerConfiguration();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817002)]
        short readPHPConfiguration();
        [DispId(1610817003), MethodImpl(MethodImplOptions.InternalCall)]
        short readSambaConfiguration();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817004)]
        short readUSBPenDriveConfiguration();
        [DispId(1610817005), MethodImpl(MethodImplOptions.InternalCall)]
        short readGraphicFileConfiguration();
        [DispId(1610817006), MethodImpl(MethodImplOptions.InternalCall)]
        short readFPMateUpdateConfiguration();
        [DispId(1610817007), MethodImpl(MethodImplOptions.InternalCall)]
        short readWebApplicationConfiguration();
        [DispId(1610817008), MethodImpl(MethodImplOptions.InternalCall)]
        short readBackgroundProgramConfiguration();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817009)]
        short readReceiptJSONConfiguration();
        [DispId(1610817010), MethodImpl(MethodImplOptions.InternalCall)]
        short readDeviceDataNotificationConfiguration();
        /// <summary>
        /// readDeferredVATTable takes no arguments, so it cannot select by date, although
        /// progDeferredVATTable writes with one.
        /// </summary>
        [DispId(1610817011), MethodImpl(MethodImplOptions.InternalCall)]
        short readDeferredVATTable();
        /// <summary>
        /// readNatura takes only NumNatura. progNatura's ref NaturaTXSymbol has a read-side
        /// counterpart only in the string property LastNaturaTXSymbol.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817012)]
        short readNatura([In] short NumNatura);
        [DispId(1610817013), MethodImpl(MethodImplOptions.InternalCall)]
        short opResetTotItemAmountPLU([In] short codPLU);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817014)]
        short opReadSalesPromotionTable([In] short NumPromotion);
        /// <summary>
        /// The enum comes before the number here, the reverse of opProgSalesPromotionTable, where
        /// NumPromotion comes first.
        /// </summary>
        [DispId(1610817015), MethodImpl(MethodImplOptions.InternalCall)]
        short opResetSalesPromotionTableAmount([In] enumEPS_PROMO_TYPE TypePromotion, [In] short NumPromotion);
        [DispId(1610817016), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadSalesPromotionTableAmount([In] enumEPS_PROMO_TYPE TypePromotion, [In] short NumPromotion);
        [DispId(1610817017), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadContanteConDescrizionePredefinito([In] short NContante);
        [DispId(1610817018), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadContDesc([In] short NContante);
        /// <summary>
        /// opReadReparto and GetDepartment take only the department code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817019)]
        short opReadReparto([In] short DepartmentCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817020)]
        short opReadTassa([In] short VatCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817021)]
        short opReadTicket([In] short NTipoTicket);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817022)]
        short opReadValuta([In] short CurrencyCode);
        [DispId(1610817023), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTipoRigaInt([In] short HeaderRowIndex);
        /// <summary>
        /// PriceKind defaults to 1, and ProductCode defaults to a string of zero characters. The
        /// QInt, QDec, Storno and Reso variants below use the same two defaults.
        /// </summary>
        [DispId(1610817024), MethodImpl(MethodImplOptions.InternalCall)]
        short opReparto([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In, Optional, DefaultParameterValue((short)1)] short PriceKind, [In, Optional, DefaultParameterValue("0000000000000000000000000000000000000000"), MarshalAs(UnmanagedType.BStr)] string ProductCode);
        /// <summary>
        /// AdjustmentKind, DepartmentCode and TextAlignment are all shorts here, so passing them
        /// out of order still compiles.
        /// </summary>
        [DispId(1610817025), MethodImpl(MethodImplOptions.InternalCall)]
        short opValMinusLight([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount, [In] short AdjustmentKind, [In] short DepartmentCode, [In] short TextAlignment);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817026)]
        short opRepartoAbbuono([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount);
        /// <summary>
        /// PercReparto is a float, so a percentage such as 12.5 is exact but 0.1 is carried as
        /// 0.100000001490116.
        /// </summary>
        [DispId(1610817027), MethodImpl(MethodImplOptions.InternalCall)]
        short opRepartoPercPlus([In] short OperatorCode, [In] float PercReparto);
        [DispId(1610817028), MethodImpl(MethodImplOptions.InternalCall)]
        short opRepartoPercMinus([In] short OperatorCode, [In] float PercReparto);
        /// <summary>
        /// IntQuantity is a short, so whole quantities only, up to 32,767. opRepartoQDec below
        /// takes the quantity as a float.
        /// </summary>
        [DispId(1610817029), MethodImpl(MethodImplOptions.InternalCall)]
        short opRepartoQInt([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In] short IntQuantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In, Optional, DefaultParameterValue((short)1)] short PriceKind, [In, Optional, DefaultParameterValue("0000000000000000000000000000000000000000"), MarshalAs(UnmanagedType.BStr)] string ProductCode);
        /// <summary>
        /// Quantity is a float between the description and the price. The attribute order
        /// [MarshalAs, In] on Description20 has no effect on marshalling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817030)]
        short opRepartoQDec([In] short OperatorCode, [MarshalAs(UnmanagedType.BStr), In] string Description20, [In] float Quantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In, Optional, DefaultParameterValue((short)1)] short PriceKind, [Optional, DefaultParameterValue("0000000000000000000000000000000000000000"), In, MarshalAs(UnmanagedType.BStr)] string ProductCode);
        [DispId(1610817031), MethodImpl(MethodImplOptions.InternalCall)]
        short opRepartoStorno([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In, Optional, DefaultParameterValue((short)1)] short PriceKind, [In, Optional, DefaultParameterValue("0000000000000000000000000000000000000000"), MarshalAs(UnmanagedType.BStr)] string ProductCode);
        /// <summary>
        /// opRepartoStornoLight and opRepartoResoLight take Description32 before Quantity.
        /// opRepartoLight puts Quantity first. Both are a float followed by a string, so a swap
        /// fails to compile rather than passing silently.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817032)]
        short opRepartoStornoLight([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In] float Quantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] short TextAlignment);
        [DispId(1610817033), MethodImpl(MethodImplOptions.InternalCall)]
        short opRepartoStornoQDec([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In] float Quantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In, Optional, DefaultParameterValue((short)1)] short PriceKind, [In, Optional, DefaultParameterValue("0000000000000000000000000000000000000000"), MarshalAs(UnmanagedType.BStr)] string ProductCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817034)]
        short opRepartoStornoQInt([In] short OperatorCode, [MarshalAs(UnmanagedType.BStr), In] string Description20, [In] short IntQuantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In, Optional, DefaultParameterValue((short)1)] short PriceKind, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("0000000000000000000000000000000000000000")] string ProductCode);
        [DispId(1610817035), MethodImpl(MethodImplOptions.InternalCall)]
        short opRepartoReso([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In, Optional, DefaultParameterValue((short)1)] short PriceKind, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("0000000000000000000000000000000000000000")] string ProductCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817036)]
        short opRepartoResoLight([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In] float Quantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] short TextAlignment);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817037)]
        short opRepartoResoQInt([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In] short IntQuantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In, Optional, DefaultParameterValue((short)1)] short PriceKind, [In, Optional, DefaultParameterValue("0000000000000000000000000000000000000000"), MarshalAs(UnmanagedType.BStr)] string ProductCode);
        /// <summary>
        /// Unlike its siblings, this variant takes DepartmentCode by reference. Callers must pass a
        /// variable, and the department value may differ after the call.
        /// </summary>
        [DispId(1610817038), MethodImpl(MethodImplOptions.InternalCall)]
        short opRepartoResoQDec([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In] float Quantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In, Out] ref short DepartmentCode, [In, Optional, DefaultParameterValue((short)1)] short PriceKind, [In, Optional, DefaultParameterValue("0000000000000000000000000000000000000000"), MarshalAs(UnmanagedType.BStr)] string ProductCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817039)]
        short opRiavvioStampaDaFineCarta([In] short OperatorCode);
        /// <summary>
        /// opRigheAgg and opPromoAgg share (operator, short row number, string). Only the name and
        /// DispId tell them apart.
        /// </summary>
        [DispId(1610817040), MethodImpl(MethodImplOptions.InternalCall)]
        short opRigheAgg([In] short OperatorCode, [In] short RowNumber, [In, MarshalAs(UnmanagedType.BStr)] string Description);
        [DispId(1610817041), MethodImpl(MethodImplOptions.InternalCall)]
        short opPromoAgg([In] short OperatorCode, [In] short RowNumber, [In, MarshalAs(UnmanagedType.BStr)] string Description);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817042)]
        short opRistampaScontr([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817043)]
        short opSBloccoTastiera([In] short OperatorCode);
        /// <summary>
        /// opSubTot takes only an operator code. The ...Abbuono and ...ValPlus variants add a
        /// Currency amount, and the ...Perc variants add a float percentage.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817044)]
        short opSubTot([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817045)]
        short opSubTotAbbuono([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount);
        [DispId(1610817046), MethodImpl(MethodImplOptions.InternalCall)]
        short opSubTotPercPlus([In] short OperatorCode, [In] float Percentage);
        [DispId(1610817047), MethodImpl(MethodImplOptions.InternalCall)]
        short opSubTotPercMinus([In] short OperatorCode, [In] float Percentage);
        /// <summary>
        /// NTipoTicket is a short and ValoreTicket a Currency amount, the same pair opProgTicket
        /// programs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817048)]
        short opTicket([In] short OperatorCode, [In] short NTipoTicket, [In, MarshalAs(UnmanagedType.Currency)] decimal ValoreTicket);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817049)]
        short opVoidTot([In] short OperatorCode);
        /// <summary>
        /// The X and Z report methods below come in Gior and Per pairs with identical parameters.
        /// The PLU, operator and department variants add one short selector after the operator
        /// code.
        /// </summary>
        [DispId(1610817050), MethodImpl(MethodImplOptions.InternalCall)]
        short opXTotFinGior([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817051)]
        short opXTotPLUGior([In] short OperatorCode, [In] short codPLU);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817052)]
        short opXTotPLUPer([In] short OperatorCode, [In] short codPLU);
        [DispId(1610817053), MethodImpl(MethodImplOptions.InternalCall)]
        short opXTotFinPer([In] short OperatorCode);
        [DispId(1610817054), MethodImpl(MethodImplOptions.InternalCall)]
        short opXTotOprGior([In] short OperatorCode, [In] short RequiredOperator);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817055)]
        short opXTotOprPer([In] short OperatorCode, [In] short RequiredOperator);
        [DispId(1610817056), MethodImpl(MethodImplOptions.InternalCall)]
        short opXTotOreGior([In] short OperatorCode);
        [DispId(1610817057), MethodImpl(MethodImplOptions.InternalCall)]
        short opXTotOrePer([In] short OperatorCode);
        [DispId(1610817058), MethodImpl(MethodImplOptions.InternalCall)]
        short opXTotRepGior([In] short OperatorCode, [In] short DepartmentCode);
        [DispId(1610817059), MethodImpl(MethodImplOptions.InternalCall)]
        short opXTotRepPer([In] short OperatorCode, [In] short DepartmentCode);
        [DispId(1610817060), MethodImpl(MethodImplOptions.InternalCall)]
        short opZChiusuraFisc([In] short OperatorCode);
        [DispId(1610817061), MethodImpl(MethodImplOptions.InternalCall)]
        short opZTotFinGior([In] short OperatorCode);
        [DispId(1610817062), MethodImpl(MethodImplOptions.InternalCall)]
        short opZTotPLUGior([In] short OperatorCode, [In] short codPLU);
        /// <summary>
        /// RegisterOperation is a short, and the PLU is keyed like the other Ext PLU methods by a
        /// short code plus an ean13 string.
        /// </summary>
        [DispId(1610817063), MethodImpl(MethodImplOptions.InternalCall)]
        short GetPrintResetPluTotalsExt([In] short OperatorCode, [In] short RegisterOperation, [In] short CodPLUExt, [In, MarshalAs(UnmanagedType.BStr)] string ean13);
        [DispId(1610817064), MethodImpl(MethodImplOptions.InternalCall)]
        short opZTotOreGior([In] short OperatorCode);
        [DispId(1610817065), MethodImpl(MethodImplOptions.InternalCall)]
        short opZTotOprGior([In] short OperatorCode, [In] short RequiredOperator);
        [DispId(1610817066), MethodImpl(MethodImplOptions.InternalCall)]
        short opZTotFinPer([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817067)]
        short opZTotPLUPer([In] short OperatorCode, [In] short codPLU);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817068)]
        short opZTotOrePer([In] short OperatorCode);
        [DispId(1610817069), MethodImpl(MethodImplOptions.InternalCall)]
        short opZTotOprPer([In] short OperatorCode, [In] short RequiredOperator);
        /// <summary>
        /// opZFNumPro and PrintFMReportByNumber take the same (operator, start, end) shorts.
        /// Nothing on this side checks that start ≤ end.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817070)]
        short opZFNumPro([In] short OperatorCode, [In] short ZRepStart, [In] short ZRepEnd);
        /// <summary>
        /// Each date is three shorts in day, month, year order, start before end. opZFDate shares
        /// this shape with PrintFMReportByDate and opZDGFEDate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817071)]
        short opZFDate([In] short OperatorCode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd);
        /// <summary>
        /// opZSommaSFDate has the same parameters as PrintFMReportSummingByDate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817072)]
        short opZSommaSFDate([In] short OperatorCode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817073)]
        short opZFiscMem([In] short OperatorCode);
        /// <summary>
        /// Every opReadTotaleFinanziario... method takes an enumEPS_PERIODO first, optionally
        /// followed by one short selector, and most return a short. The DocDiReso, DocDiAnnullo and
        /// Operatori variants return object instead.
        /// </summary>
        [DispId(1610817074), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioReparto([In] enumEPS_PERIODO Period, [In] short DepartmentCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817075)]
        short opReadTotaleFinanziarioResi([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817076)]
        short opReadTotaleFinanziarioStorni([In] enumEPS_PERIODO Period);
        [DispId(1610817077), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioCorrezioni([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817078)]
        short opReadTotaleFinanziarioAnnulliScontrino([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817079)]
        short opReadTotaleFinanziarioScontiVal([In] enumEPS_PERIODO Period);
        [DispId(1610817080), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioScontiPerc([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817081)]
        short opReadTotaleFinanziarioMaggiorazioniPerc([In] enumEPS_PERIODO Period);
        [DispId(1610817082), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioRecCreditiContanti([In] enumEPS_PERIODO Period);
        /// <summary>
        /// CurrencyCode follows Period on the incoming/outgoing and currency totals, matching the
        /// CurrencyCode programmed by opProgValuta.
        /// </summary>
        [DispId(1610817083), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioEntrateCont([In] enumEPS_PERIODO Period, [In] short CurrencyCode);
        [DispId(1610817084), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioUsciteCont([In] enumEPS_PERIODO Period, [In] short CurrencyCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817085)]
        short opReadTotaleFinanziarioContantiVal([In] enumEPS_PERIODO Period, [In] short CurrencyCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817086)]
        short opReadTotaleFinanziarioContanti([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817087)]
        short opReadTotaleFinanziarioRecCreditiAssegni([In] enumEPS_PERIODO Period);
        [DispId(1610817088), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioEntrateAssegni([In] enumEPS_PERIODO Period, [In] short CurrencyCode);
        [DispId(1610817089), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioUsciteAssegni([In] enumEPS_PERIODO Period, [In] short CurrencyCode);
        [DispId(1610817090), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioAssegni([In] enumEPS_PERIODO Period, [In] short CurrencyCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817091)]
        short opReadTotaleFinanziarioCredCC([In] enumEPS_PERIODO Period, [In] short NCartaCC);
        [DispId(1610817092), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioTicket([In] enumEPS_PERIODO Period, [In] short TicketNumber);
        [DispId(1610817093), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioTasse([In] enumEPS_PERIODO Period, [In] short VatCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817094)]
        short opReadTotaleFinanziarioApertureCassetto([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817095)]
        short opReadTotaleFinanziarioFatture([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817096)]
        short opReadTotaleFinanziarioRicevute([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817097)]
        short opReadTotaleFinanziarioScontriniFiscali([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817098)]
        short opReadTotaleFinanziarioScontriniMemoriaFiscale([In] enumEPS_PERIODO Period);
        [DispId(1610817099), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioScontriniNonFiscali([In] enumEPS_PERIODO Period);
        [DispId(1610817100), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioChiusureGiornaliere([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817101)]
        short opReadTotaleFinanziarioFiscaleGiornaliero([In] enumEPS_PERIODO Period);
        [DispId(1610817102), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioContantiConDesc([In] enumEPS_PERIODO Period, [In] short NContante);
        /// <summary>
        /// opReadGranTotaleNdc has no period parameter, like the other gran totale readers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817103)]
        short opReadGranTotaleNdc();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817104)]
        short opReadTotaleFinanziarioNoteDiCredito([In] enumEPS_PERIODO Period);
        [DispId(1610817105), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioMaggiorazioniVal([In] enumEPS_PERIODO Period);
        [DispId(1610817106), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioPrimoNrUltimoNrFattura([In] enumEPS_PERIODO Period);
        [DispId(1610817107), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioTasseFatture([In] enumEPS_PERIODO Period, [In] short VatCode);
        /// <summary>
        /// opReadTotItemAmountPLU and opResetTotItemAmountPLU take the same short code.
        /// opReadTotItemAmountRepartoPLU keys by department instead.
        /// </summary>
        [DispId(1610817108), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotItemAmountPLU([In] short codPLU);
        [DispId(1610817109), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadNumeroScontrino([In] short OperatorCode);
        /// <summary>
        /// TipoBarcode is a short, and the barcode is passed as an unchecked string.
        /// opPrintBarcodeExtended and PrintBarcode add position, size and HRI shorts plus two Extra
        /// strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817110)]
        short opPrintBarcode([In] short OperatorCode, [In] short TipoBarcode, [In, MarshalAs(UnmanagedType.BStr)] string Barcode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817111)]
        short opTestPrinter([In] short OperatorCode);
        [DispId(1610817112), MethodImpl(MethodImplOptions.InternalCall)]
        short opPrintBarcodeExtended([In] short OperatorCode, [In] short Position, [In] short Width, [In] short Height, [In] short HRI, [In] short HRIF, [In, MarshalAs(UnmanagedType.BStr)] string Extra1, [In, MarshalAs(UnmanagedType.BStr)] string Extra2, [In] short TypeBarcode, [In, MarshalAs(UnmanagedType.BStr)] string Barcode);
        [DispId(1610817113), MethodImpl(MethodImplOptions.InternalCall)]
        short opRepartoValPlus([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817114)]
        short opSubTotValPlus([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount);
        /// <summary>
        /// TextAlignment here is the enumEPS_ALIGNLIGHT enum, while the Storno and Reso Light
        /// methods take it as short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817115)]
        short opRepartoLight([In] short OperatorCode, [In] float Quantity, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment);
        /// <summary>
        /// opReadStato, opReadDGFEState and opReadStatoRT take an operator code only. Status detail
        /// returns through properties.
        /// </summary>
        [DispId(1610817116), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadStato([In] short OperatorCode);
        [DispId(1610817117), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadDGFEState([In] short OperatorCode);
        /// <summary>
        /// GetPrinterInformation takes only the operator code. GetPrinterConfigAndStatus adds a
        /// parameter and an index as shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817118)]
        short GetPrinterInformation([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817119)]
        short GetPrinterConfigAndStatus([In] short OperatorCode, [In] short parameter, [In] short Index);
        /// <summary>
        /// The file path is handed over as a BSTR without checks here. How it resolves is up to the
        /// component.
        /// </summary>
        [DispId(1610817120), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgLogoGrafico([In, MarshalAs(UnmanagedType.BStr)] string FullFilePath);
        /// <summary>
        /// Ticket numbers here are shorts, so a range bound above 32,767 cannot be expressed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817121)]
        short opZDGFENumPro([In] short OperatorCode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short TicketStart, [In] short TicketEnd);
        [DispId(1610817122), MethodImpl(MethodImplOptions.InternalCall)]
        short opZDGFEDate([In] short OperatorCode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd);
        [DispId(1610817123), MethodImpl(MethodImplOptions.InternalCall)]
        short opZDGFEDate2([In] short OperatorCode, [In] enumTipologiaScontrinoDGFE ReceiptType, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd);
        [DispId(1610817124), MethodImpl(MethodImplOptions.InternalCall)]
        short opZDGFEByNumbers([In] short OperatorCode, [In] enumTipologiaScontrinoDGFE ReceiptType, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short StartNumber, [In] short EndNumber);
        /// <summary>
        /// The read variants add a bool firstRead. Within this interface, no handle or cursor is
        /// passed between successive calls, so any position between them is held by the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817125)]
        short opReadDGFENumPro([In] short OperatorCode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short TicketStart, [In] short TicketEnd, [In] bool firstRead);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817126)]
        short opReadDGFEDate([In] short OperatorCode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd, [In] bool firstRead);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817127)]
        short opReadDGFEDate2([In] short OperatorCode, [In] enumTipologiaScontrinoDGFE ReceiptType, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd, [In] bool firstRead);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817128)]
        short opReadDGFEByNumbers([In] short OperatorCode, [In] enumTipologiaScontrinoDGFE ReceiptType, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short StartNumber, [In] short EndNumber, [In] bool firstRead);
        /// <summary>
        /// QueryContent and QueryContentByNumbers take a target file name as their last string. The
        /// data goes to that file, not to the short return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817129)]
        short QueryContent([In] short OperatorCode, [In] enumTipologiaScontrinoDGFE ReceiptType, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd, [In, MarshalAs(UnmanagedType.BStr)] string EjContentFile);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817130)]
        short QueryContentByNumbers([In] short OperatorCode, [In] enumTipologiaScontrinoDGFE ReceiptType, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short StartNumber, [In] short EndNumber, [In, MarshalAs(UnmanagedType.BStr)] string EjContentFile);
        [DispId(1610817131), MethodImpl(MethodImplOptions.InternalCall)]
        short opDGFEFormat([In] short OperatorCode);
        /// <summary>
        /// PrintInvoice and PrintFiscalDocument take int numbers after the operator code.
        /// </summary>
        [DispId(1610817132), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintInvoice([In] short OperatorCode, [In] int invoiceNumber);
        [DispId(1610817133), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintFiscalDocument([In] short OperatorCode, [In] int FiscalDocumentNumber);
        /// <summary>
        /// The opT... ticket methods all start with two shorts, RandomNumber and Keyword. Only
        /// opTPrintTicket adds type, font and row text.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817134)]
        short opTActiveTicketMode([In] short RandomNumber, [In] short Keyword);
        [DispId(1610817135), MethodImpl(MethodImplOptions.InternalCall)]
        short opTOpenTicket([In] short RandomNumber, [In] short Keyword);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817136)]
        short opTPrintTicket([In] short RandomNumber, [In] short Keyword, [In] short TypePrint, [In] short FontRow, [In, MarshalAs(UnmanagedType.BStr)] string RowToPrint);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817137)]
        short opTCloseTicket([In] short RandomNumber, [In] short Keyword);
        [DispId(1610817138), MethodImpl(MethodImplOptions.InternalCall)]
        short opTCancelTicket([In] short RandomNumber, [In] short Keyword);
        [DispId(1610817139), MethodImpl(MethodImplOptions.InternalCall)]
        short opTDeactiveTicketMode([In] short RandomNumber, [In] short Keyword);
        /// <summary>
        /// void: no status is returned. A failing HRESULT from the component surfaces as an
        /// exception (typically COMException) instead, so callers need try/catch rather than a
        /// status check. CommunicationTest and PortClose behave the same way.
        /// </summary>
        [DispId(1610817140), MethodImpl(MethodImplOptions.InternalCall)]
        void PortOpen();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817141)]
        void CommunicationTest();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817146)]
        void PortClose();
        /// <summary>
        /// PortIsOpen returns a bool marshalled from VARIANT_BOOL, unlike socketOpen and UsbOpen,
        /// which return int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817149)]
        bool PortIsOpen();
        /// <summary>
        /// socketOpen and SocketClose return int, the type of INVALID_SOCKET, so a result can be
        /// compared with that property directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817150)]
        int socketOpen();
        /// <summary>
        /// handleSocket is [In, Out] by reference, so the caller's int is sent and may be
        /// overwritten on return. Pass a variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817151)]
        bool socketIsOpen([In, Out] ref int handleSocket);
        [DispId(1610817152), MethodImpl(MethodImplOptions.InternalCall)]
        int SocketClose();
        /// <summary>
        /// UsbOpen and UsbClose return int and UsbIsOpen returns bool, the same pattern as the
        /// socket methods but with no handle argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817153)]
        int UsbOpen();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817154)]
        bool UsbIsOpen();
        [DispId(1610817155), MethodImpl(MethodImplOptions.InternalCall)]
        int UsbClose();
        /// <summary>
        /// OutputStr takes a single unchecked string and returns a short.
        /// </summary>
        [DispId(1610817156), MethodImpl(MethodImplOptions.InternalCall)]
        short OutputStr([In, MarshalAs(UnmanagedType.BStr)] string OutputSt);
        /// <summary>
        /// CashIncoming and CashOutcoming take one Currency amount after the operator code.
        /// </summary>
        [DispId(1610817157), MethodImpl(MethodImplOptions.InternalCall)]
        short CashIncoming([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal Amount);
        [DispId(1610817158), MethodImpl(MethodImplOptions.InternalCall)]
        short CashOutcoming([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal Amount);
        /// <summary>
        /// BeginFiscalReceipt, CloseFiscalReceipt and EndFiscalReceipt share one signature. The
        /// compiler therefore cannot detect a call order mix-up, and the component is the only
        /// place that can.
        /// </summary>
        [DispId(1610817159), MethodImpl(MethodImplOptions.InternalCall)]
        short BeginFiscalReceipt([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817160)]
        short CloseFiscalReceipt([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817161)]
        short EndFiscalReceipt([In] short OperatorCode);
        /// <summary>
        /// PrintRecVoid takes only the operator code. The item-level voids below carry full item
        /// details.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817162)]
        short PrintRecVoid([In] short OperatorCode);
        /// <summary>
        /// Quantity precedes Description32 here, while PrintRecRefund, PrintRecRefundVoid,
        /// PrintRecVoidItem and PrintRecItemVoid put Description32 first. Positional calls must
        /// follow each signature.
        /// </summary>
        [DispId(1610817163), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecItem([In] short OperatorCode, [In] float Quantity, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment);
        [DispId(1610817164), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecRefund([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In] float Quantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment);
        [DispId(1610817165), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecRefundVoid([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In] float Quantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment);
        /// <summary>
        /// PrintRecVoidItem and PrintRecItemVoid have identical parameters and different DispIds.
        /// </summary>
        [DispId(1610817166), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecVoidItem([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In] float Quantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment);
        [DispId(1610817167), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecItemVoid([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In] float Quantity, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment);
        /// <summary>
        /// codPLU is an int here, while ean13 and Spare are required strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817168)]
        short PrintRecPlu([In] short OperatorCode, [In] short OperationKind, [In] int codPLU, [In, MarshalAs(UnmanagedType.BStr)] string ean13, [In] float Quantity, [In] enumEPS_ALIGNLIGHT TextAlignment, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// PrintRecAdjustment and PrintRecAjustment have identical parameters, and
        /// PrintRecItemAdjustment matches too. They differ only by name and DispId.
        /// </summary>
        [DispId(1610817169), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecAdjustment([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount, [In] short AdjustmentKind, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817170)]
        short PrintRecAjustment([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount, [In] short AdjustmentKind, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment);
        [DispId(1610817171), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecItemAdjustment([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount, [In] short AdjustmentKind, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment);
        /// <summary>
        /// TypePayment is enumPAYMENT_TYPE, followed by a short IndexPayment and the
        /// enumEPS_ALIGNLIGHT alignment.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817172)]
        short PrintRecTotal([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal Amount, [In] enumPAYMENT_TYPE TypePayment, [In] short IndexPayment, [In] enumEPS_ALIGNLIGHT TextAlignment);
        [DispId(1610817173), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecSubtotal([In] short OperatorCode, [In] enumTipoStampaVisSubTotale TypePrint, [In, MarshalAs(UnmanagedType.BStr)] string SpareWord);
        /// <summary>
        /// PrintRecText and PrintRecMessage have identical parameters, including the optional Extra
        /// defaulting to "".
        /// </summary>
        [DispId(1610817174), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecText([In] short OperatorCode, [In] short RowType, [In] short RowIndex, [In] short RowFont, [In, MarshalAs(UnmanagedType.BStr)] string RowText, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Extra);
        [DispId(1610817175), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecMessage([In] short OperatorCode, [In] short RowType, [In] short RowIndex, [In] short RowFont, [In, MarshalAs(UnmanagedType.BStr)] string RowText, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Extra);
        /// <summary>
        /// GetFiscalReceiptNumber takes only the operator code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817176)]
        short GetFiscalReceiptNumber([In] short OperatorCode);
        /// <summary>
        /// BeginNoFiscalReceipt and BeginNonFiscal are separate members with the same parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817177)]
        short BeginNoFiscalReceipt([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817178)]
        short BeginNonFiscal([In] short OperatorCode);
        [DispId(1610817179), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecNormal([In] short OperatorCode, [In] short RowFont, [In, MarshalAs(UnmanagedType.BStr)] string RowText);
        [DispId(1610817180), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintNormal([In] short OperatorCode, [In] short RowFont, [In, MarshalAs(UnmanagedType.BStr)] string RowText);
        /// <summary>
        /// Returns a VARIANT as object, like EndNonFiscal and opEndSNoFisc. The value's type is
        /// decided by the component at run time.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817181)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EndNoFiscalReceipt([In] short OperatorCode);
        [DispId(1610817182), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EndNonFiscal([In] short OperatorCode);
        /// <summary>
        /// PrintBarcode has the same parameters as opPrintBarcodeExtended, with the barcode type
        /// named BarcodeType instead of TypeBarcode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817183)]
        short PrintBarcode([In] short OperatorCode, [In] short Position, [In] short Width, [In] short Height, [In] short HRI, [In] short HRIF, [In, MarshalAs(UnmanagedType.BStr)] string Extra1, [In, MarshalAs(UnmanagedType.BStr)] string Extra2, [In] short BarcodeType, [In, MarshalAs(UnmanagedType.BStr)] string Barcode);
        /// <summary>
        /// PrinterStatus and PrinterRTStatus take only the operator code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817184)]
        short PrinterStatus([In] short OperatorCode);
        [DispId(1610817185), MethodImpl(MethodImplOptions.InternalCall)]
        short PrinterRTStatus([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817186)]
        short PrinterReset([In] short OperatorCode);
        /// <summary>
        /// DisplayType and CursorPosition default to 0, as on opMsgVisoreCortesia.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817187)]
        short DisplayText([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Text, [In, Optional, DefaultParameterValue((short)0)] short DisplayType, [In, Optional, DefaultParameterValue((short)0)] short CursorPosition);
        /// <summary>
        /// EJStatus takes only an operator code.
        /// </summary>
        [DispId(1610817188), MethodImpl(MethodImplOptions.InternalCall)]
        short EJStatus([In] short OperatorCode);
        /// <summary>
        /// OperationType and ReceiptType are separate enums, followed by a date range of six shorts
        /// and firstRead. Get_PrintEJDataByNumbers swaps the end date for start and end numbers.
        /// </summary>
        [DispId(1610817189), MethodImpl(MethodImplOptions.InternalCall)]
        short Get_PrintEJData([In] short OperatorCode, [In] enumTipologiaRichiestaDGFE OperationType, [In] enumTipologiaScontrinoDGFE ReceiptType, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd, [In] bool firstRead);
        [DispId(1610817190), MethodImpl(MethodImplOptions.InternalCall)]
        short Get_PrintEJDataByNumbers([In] short OperatorCode, [In] enumTipologiaRichiestaDGFE OperationType, [In] enumTipologiaScontrinoDGFE ReceiptType, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short StartNumber, [In] short EndNumber, [In] bool firstRead);
        [DispId(1610817191), MethodImpl(MethodImplOptions.InternalCall)]
        short EJFormat([In] short OperatorCode);
        /// <summary>
        /// sizeSelection is a short, and EJFormat takes no size at all.
        /// </summary>
        [DispId(1610817192), MethodImpl(MethodImplOptions.InternalCall)]
        short EJFormatSizeSelection([In] short OperatorCode, [In] short sizeSelection);
        [DispId(1610817193), MethodImpl(MethodImplOptions.InternalCall)]
        short OpenDrawer([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817194)]
        short DisableKeyboard([In] short OperatorCode);
        [DispId(1610817195), MethodImpl(MethodImplOptions.InternalCall)]
        short EnableKeyboard([In] short OperatorCode);
        /// <summary>
        /// number defaults to (short)0 on GetDailyData, GetData and GetHistoricData. Only GetData
        /// takes a period.
        /// </summary>
        [DispId(1610817196), MethodImpl(MethodImplOptions.InternalCall)]
        short GetDailyData([In] short Index, [In, Optional, DefaultParameterValue((short)0)] short number);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817197)]
        short GetData([In] enumEPS_PERIODO Period, [In] short Index, [In, Optional, DefaultParameterValue((short)0)] short number);
        [DispId(1610817198), MethodImpl(MethodImplOptions.InternalCall)]
        short GetHistoricData([In] short Index, [In, Optional, DefaultParameterValue((short)0)] short number);
        /// <summary>
        /// ReadGrandTotal and ReadGranTotal are separate parameterless members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817199)]
        short ReadGrandTotal();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817200)]
        short ReadGranTotal();
        [DispId(1610817201), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintXReport([In] short OperatorCode);
        [DispId(1610817202), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintZReport([In] short OperatorCode);
        [DispId(1610817203), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintZReport_FinancialData([In] short OperatorCode);
        /// <summary>
        /// The FM report methods take Z number or date ranges as shorts in the same order as their
        /// opZF... counterparts.
        /// </summary>
        [DispId(1610817204), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintFMReportByNumber([In] short OperatorCode, [In] short ZRepStart, [In] short ZRepEnd);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817205)]
        short PrintFMReportByDate([In] short OperatorCode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd);
        [DispId(1610817206), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintFMReportSummingByDate([In] short OperatorCode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd);
        [DispId(1610817207), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintFMReportAll([In] short OperatorCode);
        /// <summary>
        /// SetHeaderLine and GetHeaderLine key header rows by a short index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817208)]
        short SetHeaderLine([In] short HeaderRowIndex, [In, MarshalAs(UnmanagedType.BStr)] string RowText);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817209)]
        short GetHeaderLine([In] short HeaderRowIndex);
        [DispId(1610817210), MethodImpl(MethodImplOptions.InternalCall)]
        short SetOperatorParameters([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In] short CodOprSegr, [In] float Percentage);
        [DispId(1610817211), MethodImpl(MethodImplOptions.InternalCall)]
        short ReadOperatorParameters([In] short OperatorCode);
        [DispId(1610817212), MethodImpl(MethodImplOptions.InternalCall)]
        short SetPS2Key([In] short PS2Key, [In] short PS2Function);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817213)]
        short ReadPS2Key([In] short PS2Key);
        /// <summary>
        /// GetForeignCurrency takes only the code. SetForeignCurrency takes the rate as double plus
        /// a required Spare.
        /// </summary>
        [DispId(1610817214), MethodImpl(MethodImplOptions.InternalCall)]
        short GetForeignCurrency([In] short CurrencyCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817215)]
        short SetForeignCurrency([In] short CurrencyCode, [In, MarshalAs(UnmanagedType.BStr)] string CurrencyDescription, [In] double CurrencyChangeRate, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// SerialNumber and PrinterModel are strings.
        /// </summary>
        [DispId(1610817216), MethodImpl(MethodImplOptions.InternalCall)]
        short SetFiscalManufacturingSerialNumber([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string SerialNumber, [In, MarshalAs(UnmanagedType.BStr)] string PrinterModel);
        /// <summary>
        /// productionYear is a string here, while every other year parameter in the interface is a
        /// short.
        /// </summary>
        [DispId(1610817217), MethodImpl(MethodImplOptions.InternalCall)]
        short SetSerialNumber_Greece([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string SerialNumber, [In, MarshalAs(UnmanagedType.BStr)] string productionYear);
        [DispId(1610817218), MethodImpl(MethodImplOptions.InternalCall)]
        short GetFiscalManufacturingSerialNumber([In] short OperatorCode);
        [DispId(1610817219), MethodImpl(MethodImplOptions.InternalCall)]
        short PrinterFiscalization([In] short OperatorCode, [In] short Password);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817220)]
        short SetFiscalSerialNumber([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string FiscalSerialNumber, [In, MarshalAs(UnmanagedType.BStr)] string PrinterModel, [In, MarshalAs(UnmanagedType.BStr)] string AreaID, [In, MarshalAs(UnmanagedType.BStr)] string Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817221)]
        short GetFiscalSerialNumber([In] short OperatorCode);
        /// <summary>
        /// OperationType is enum_EPS_REPORT, ReportType and DataIndex are shorts, and Spare is a
        /// required string.
        /// </summary>
        [DispId(1610817222), MethodImpl(MethodImplOptions.InternalCall)]
        short Get_PrintReport([In] short OperatorCode, [In] enum_EPS_REPORT OperationType, [In] short ReportType, [In] short DataIndex, [In, MarshalAs(UnmanagedType.BStr)] string Spare, [In] bool firstRead);
        /// <summary>
        /// Both a date range and a Z report range are required. AccessFmMode is a short with no
        /// enum, so nothing in the signature marks which range applies.
        /// </summary>
        [DispId(1610817223), MethodImpl(MethodImplOptions.InternalCall)]
        short Get_PrintFMReport([In] short OperatorCode, [In] enum_EPS_FM_REPORT OperationType, [In] short ReportAmountType, [In] short AccessFmMode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd, [In] short ZRepStart, [In] short ZRepEnd, [In] bool firstRead);
        /// <summary>
        /// Dates, Z report numbers, ticket numbers and times each appear as start/end pairs of
        /// shorts: 18 shorts after OperatorCode, OperationType, DocumentType and AccessDataMode.
        /// Times run hour, minute, second.
        /// </summary>
        [DispId(1610817224), MethodImpl(MethodImplOptions.InternalCall)]
        short Get_PrintEJReport([In] short OperatorCode, [In] enum_EPS_DGFE_REPORT OperationType, [In] short DocumentType, [In] short AccessDataMode, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd, [In] short ZRepStart, [In] short ZRepEnd, [In] short TicketStart, [In] short TicketEnd, [In] short TimeHHStart, [In] short TimeMMStart, [In] short TimeSSStart, [In] short TimeHHEnd, [In] short TimeMMEnd, [In] short TimeSSEnd, [In] bool firstRead);
        /// <summary>
        /// SetDate shares opProgDataOra's five shorts. GetDate takes nothing.
        /// </summary>
        [DispId(1610817225), MethodImpl(MethodImplOptions.InternalCall)]
        short SetDate([In] short dateDD, [In] short dateMM, [In] short dateYYYY, [In] short timeHH, [In] short timeMM);
        [DispId(1610817226), MethodImpl(MethodImplOptions.InternalCall)]
        short GetDate();
        /// <summary>
        /// SetDepartment matches opProgReparto parameter for parameter.
        /// </summary>
        [DispId(1610817227), MethodImpl(MethodImplOptions.InternalCall)]
        short SetDepartment([In] short DepartmentCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price1, [In, MarshalAs(UnmanagedType.Currency)] decimal Price2, [In, MarshalAs(UnmanagedType.Currency)] decimal Price3, [In] short SingleItem, [In] short VatCode, [In, MarshalAs(UnmanagedType.Currency)] decimal PriceLimit, [In] short PrintoutGroup, [In] short GoodsTypologyCollection, [In, MarshalAs(UnmanagedType.BStr)] string MeasureUnit);
        [DispId(1610817228), MethodImpl(MethodImplOptions.InternalCall)]
        short GetDepartment([In] short DepartmentCode);
        /// <summary>
        /// CodePLU is a short, as on opProgPLUTable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817229)]
        short SetPLU([In] short CodePLU, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price1, [In, MarshalAs(UnmanagedType.Currency)] decimal Price2, [In, MarshalAs(UnmanagedType.Currency)] decimal Price3, [In] short DepartmentCode, [In, MarshalAs(UnmanagedType.BStr)] string Barcode);
        [DispId(1610817230), MethodImpl(MethodImplOptions.InternalCall)]
        short GetPLU([In] short CodePLU);
        /// <summary>
        /// VatPercentage is a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817231)]
        short SetVatTable([In] short VatCode, [In] float VatPercentage);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817232)]
        short GetVatTable([In] short VatCode);
        [DispId(1610817233), MethodImpl(MethodImplOptions.InternalCall)]
        short SetFlags([In] short FlagIdx, [In] short FlagValue);
        [DispId(1610817234), MethodImpl(MethodImplOptions.InternalCall)]
        short GetFlags([In] short FlagIdx);
        /// <summary>
        /// SetConfigurazion and SetConfiguration share one signature, as do GetConfigurazion and
        /// GetConfiguration.
        /// </summary>
        [DispId(1610817235), MethodImpl(MethodImplOptions.InternalCall)]
        short SetConfigurazion([In] short ConfIdx, [In] short ConfValue);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817236)]
        short SetConfiguration([In] short ConfIdx, [In] short ConfValue);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817237)]
        short GetConfigurazion([In] short ConfIdx);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817238)]
        short GetConfiguration([In] short ConfIdx);
        [DispId(1610817239), MethodImpl(MethodImplOptions.InternalCall)]
        short SetHeaderFont([In] short HeaderRowIndex, [In] short RowFont);
        [DispId(1610817240), MethodImpl(MethodImplOptions.InternalCall)]
        short GetHeaderFont([In] short HeaderRowIndex);
        /// <summary>
        /// TextAlignment here is enum_EPS_DISPLAY_ALIGNMENT, not the enumEPS_ALIGNLIGHT used by
        /// PrintRecAdjustment. Passing an enumEPS_ALIGNLIGHT value requires an explicit cast.
        /// </summary>
        [DispId(1610817241), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecAdjustmentVoid([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount, [In] short AdjustmentKind, [In] short DepartmentCode, [In] enum_EPS_DISPLAY_ALIGNMENT TextAlignment);
        /// <summary>
        /// invoiceNumber is an int, as on opFattura and PrintInvoice.
        /// </summary>
        [DispId(1610817242), MethodImpl(MethodImplOptions.InternalCall)]
        short BeginDirectInvoice([In] short OperatorCode, [In] int invoiceNumber);
        /// <summary>
        /// phoneNumber is an unchecked string. SendScontrinoSicuro takes the same pair.
        /// </summary>
        [DispId(1610817243), MethodImpl(MethodImplOptions.InternalCall)]
        short CheckAvailabilityScontrinoSicuro([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string phoneNumber);
        [DispId(1610817244), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadStatoRT([In] short OperatorCode);
        /// <summary>
        /// CustomerID is a string, and sendReceiptImage takes the same arguments.
        /// </summary>
        [DispId(1610817245), MethodImpl(MethodImplOptions.InternalCall)]
        short checkAvailabilityReceiptImage([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string CustomerID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817246)]
        short SendScontrinoSicuro([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string phoneNumber);
        [DispId(1610817247), MethodImpl(MethodImplOptions.InternalCall)]
        short sendReceiptImage([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string CustomerID);
        /// <summary>
        /// soundBuzzer takes three shorts for cycles, length and frequency after the operator code.
        /// The units are not fixed here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817248)]
        short soundBuzzer([In] short OperatorCode, [In] short BeepCycles, [In] short BeepLength, [In] short BeepFrequency);
        /// <summary>
        /// Four shorts precede two optional strings, emailAddress and spareString, which both
        /// default to "".
        /// </summary>
        [DispId(1610817249), MethodImpl(MethodImplOptions.InternalCall)]
        short SendDocumentByEmail([In] short OperatorCode, [In] short DocumentKind, [In] short EnableDisable, [In] short destAddressSelection, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string emailAddress, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string spareString);
        /// <summary>
        /// Like PrintRecTotal, but the alignment is enum_EPS_DISPLAY_ALIGNMENT.
        /// </summary>
        [DispId(1610817250), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecTotalVoid([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal Amount, [In] enumPAYMENT_TYPE PaymentType, [In] short PaymentIndex, [In] enum_EPS_DISPLAY_ALIGNMENT TextAlignment);
        /// <summary>
        /// DirectIO takes one string and returns a short. Its reply data comes only through
        /// properties.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817251)]
        short DirectIO([In, MarshalAs(UnmanagedType.BStr)] string InputString);
        /// <summary>
        /// The date and time arrive as six shorts, including seconds, unlike SetDate's five.
        /// </summary>
        [DispId(1610817393), MethodImpl(MethodImplOptions.InternalCall)]
        short setRTServiceEvent([In] short NumIndexInterventionFunction, [In, MarshalAs(UnmanagedType.BStr)] string AuthorisedTechCF, [In, MarshalAs(UnmanagedType.BStr)] string LabTaxCode, [In, MarshalAs(UnmanagedType.BStr)] string RetailerTaxCode, [In] short dateDD, [In] short dateMM, [In] short dateYYYY, [In] short timeHH, [In] short timeMM, [In] short timeSS, [In, MarshalAs(UnmanagedType.BStr)] string InterventionDescription);
        /// <summary>
        /// NumSequenceRecord is [Out, In] by reference, so the caller's value is sent and
        /// overwritten on return. Pass a variable.
        /// </summary>
        [DispId(1610817394), MethodImpl(MethodImplOptions.InternalCall)]
        short readRTServiceEventRecord([In] short NumIndexInterventionFunction, [Out, In] ref short NumSequenceRecord);
        /// <summary>
        /// resetWebServer returns a VARIANT as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817567)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object resetWebServer();
        /// <summary>
        /// progForcedPaperWidth58 takes only a password string, and readForcedPaperWidth58 takes
        /// nothing.
        /// </summary>
        [DispId(1610817568), MethodImpl(MethodImplOptions.InternalCall)]
        short progForcedPaperWidth58([In, MarshalAs(UnmanagedType.BStr)] string Password);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817569)]
        short readForcedPaperWidth58();
        /// <summary>
        /// RTFiscalSerialNumber11 is a string, and the document and Z report numbers are shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817570)]
        short checkDocumentRefundVoidStatus([In] short DocumentType, [In, MarshalAs(UnmanagedType.BStr)] string RTFiscalSerialNumber11, [In] short dateDD, [In] short dateMM, [In] short dateYYYY, [In] short FiscalDocumentNumber, [In] short ZReportNumber);
        /// <summary>
        /// progCAAECertificateURL, readCAAECertificateURL and downloadCAAECertificate all return
        /// VARIANTs as object rather than a short.
        /// </summary>
        [DispId(1610817571), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object progCAAECertificateURL([In, MarshalAs(UnmanagedType.BStr)] string CAAECertificateURL);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817572)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object readCAAECertificateURL();
        /// <summary>
        /// Password here is a short, while downloadDeviceCertificate takes an int Password.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817573)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object downloadCAAECertificate([In] short Password);
        /// <summary>
        /// The enable flag and the X01 flag are bools. The time is two shorts, hour then minute.
        /// </summary>
        [DispId(1610817574), MethodImpl(MethodImplOptions.InternalCall)]
        short progAutoZReportEmissionTime([In] bool AutoZReportEnabled, [In] bool PrintX01FinancialReport, [In] short timeHH, [In] short timeMM);
        [DispId(1610817575), MethodImpl(MethodImplOptions.InternalCall)]
        short readAutoZReportEmissionTime();
        /// <summary>
        /// archiveRejectedFiles takes no arguments. archiveRejectedFilesByType takes an
        /// enum_EPS_ARCHIVE_FOLDER.
        /// </summary>
        [DispId(1610817576), MethodImpl(MethodImplOptions.InternalCall)]
        short archiveRejectedFiles();
        /// <summary>
        /// readZReportTaxAuthorityReply takes a short Z report number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817577)]
        short readZReportTaxAuthorityReply([In] short ZReportNumber);
        /// <summary>
        /// paperCutMode is a short with no enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817584)]
        short SetPaperCutMode([In] short OperatorCode, [In] short paperCutMode);
        /// <summary>
        /// The QR code layout values are shorts and the data a string. The string is passed
        /// unchanged.
        /// </summary>
        [DispId(1610817753), MethodImpl(MethodImplOptions.InternalCall)]
        short opPrintQRCode([In] short OperatorCode, [In] short HorizontalPosition, [In] short Size, [In] short DataType, [In] short ErrorCorrection, [In] short QRCodeType, [In, MarshalAs(UnmanagedType.BStr)] string QRCodeData);
        [DispId(1610817754), MethodImpl(MethodImplOptions.InternalCall)]
        short ResetPrinter([In] short OperatorCode);
        /// <summary>
        /// Index is a short. The results match by type the LastDiskPartition properties.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817755)]
        short readMPDFileSystemPartitionDetails([In] short OperatorCode, [In] short Index);
        /// <summary>
        /// These totals take only a period and return a short.
        /// </summary>
        [DispId(1610817759), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioAnnulliDocumentoInCorso([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817760)]
        short opReadTotaleFinanziarioDocumentiCommerciali([In] enumEPS_PERIODO Period);
        [DispId(1610817761), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioDocumentiGestionali([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817762)]
        short opReadTotaleFinanziarioDifferenzeTicket([In] enumEPS_PERIODO Period);
        /// <summary>
        /// This and opReadTotaleFinanziarioDocDiAnnullo return VARIANTs as object. Their sibling
        /// totals return short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817763)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object opReadTotaleFinanziarioDocDiReso([In] enumEPS_PERIODO Period);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817764)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object opReadTotaleFinanziarioDocDiAnnullo([In] enumEPS_PERIODO Period);
        /// <summary>
        /// opReadGranTotaleDocDiReso and opReadGranTotaleDocDiAnnullo take no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817765)]
        short opReadGranTotaleDocDiReso();
        [DispId(1610817766), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadGranTotaleDocDiAnnullo();
        /// <summary>
        /// TaxCounterType is enum_EPS_TAX_COUNTER_TYPE, placed between the period and the VAT code.
        /// </summary>
        [DispId(1610817767), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioTasseByType([In] enumEPS_PERIODO Period, [In] enum_EPS_TAX_COUNTER_TYPE TaxCounterType, [In] short VatCode);
        /// <summary>
        /// RequiredOperator is [In, Out] by reference and the result is a VARIANT.
        /// opReadTotaleFinanziarioOperatori has the same signature.
        /// </summary>
        [DispId(1610817768), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object opReadTotaleOperatori([In] enumEPS_PERIODO Period, [In, Out] ref short RequiredOperator);
        /// <summary>
        /// The single parameter is enum_EPS_CONNECTIVITY_TEST_REQUESTED.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817773)]
        short opTestNetworkConnectivity([In] enum_EPS_CONNECTIVITY_TEST_REQUESTED connectivityTestRequested);
        /// <summary>
        /// The SSL and websocket settings are shorts here, versus bools in
        /// progWebServerConfiguration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817774)]
        short progWebServerConfigurationExt([In, MarshalAs(UnmanagedType.BStr)] string webServerUserID, [In, MarshalAs(UnmanagedType.BStr)] string webServerPassword, [In] short webServerSSLMode, [In] short webSocketMode);
        /// <summary>
        /// setFirmwareUpgradeURL returns a VARIANT as object, while readFirmwareUpgradeURL returns
        /// short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817775)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object setFirmwareUpgradeURL([In] short firmwareURLFileType, [In, MarshalAs(UnmanagedType.BStr)] string firmwareURL);
        /// <summary>
        /// Spare defaults to a string of spaces rather than the empty string most other Spare
        /// parameters use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817776)]
        short beginLoadFirmware([In, MarshalAs(UnmanagedType.BStr)] string codiceFiscaleTecnico, [In, MarshalAs(UnmanagedType.BStr)] string PartitaIVALaboratorio, [In, MarshalAs(UnmanagedType.BStr)] string UserID, [In, MarshalAs(UnmanagedType.BStr)] string Password, [In] short FirmwareOriginType, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("   ")] string Spare);
        /// <summary>
        /// The date is three shorts. departmentOffsetMode is a string and
        /// personalisedOffsetMultiple a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817777)]
        short progHistoricalVATConfiguration([In] short Index, [In] short dateDD, [In] short dateMM, [In] short dateYYYY, [In, MarshalAs(UnmanagedType.BStr)] string departmentOffsetMode, [In] short personalisedOffsetMultiple);
        /// <summary>
        /// Like progAutoZReportEmissionTime, but the first argument is the short AutoZReportMode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817778)]
        short progAutoZReportEmissionTimeExt([In] short AutoZReportMode, [In] bool PrintX01FinancialReport, [In] short timeHH, [In] short timeMM);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817779)]
        short readFirmwareUpgradeURL([In] short firmwareURLFileType);
        [DispId(1610817780), MethodImpl(MethodImplOptions.InternalCall)]
        short readHistoricalVATConfiguration([In] short Index);
        /// <summary>
        /// resetUserControl returns a VARIANT as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817932)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object resetUserControl();
        /// <summary>
        /// printDuplicateReceipt takes only an operator code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610817933)]
        short printDuplicateReceipt([In] short OperatorCode);
        /// <summary>
        /// The four PrintRec...TaxCode and ...TaxId methods each take one string.
        /// </summary>
        [DispId(1610818132), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecBusinessTaxCode([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string BusinessTaxCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818133)]
        short PrintRecBusinessTaxId([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string BusinessTaxId);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818134)]
        short PrintRecPersonalTaxCode([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string PersonalTaxCode);
        [DispId(1610818135), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecPersonalTaxId([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string PersonalTaxId);
        /// <summary>
        /// No DepartmentCode appears here, unlike PrintRecAdjustment.
        /// </summary>
        [DispId(1610818136), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecSubtotalAdjustment([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal AdjustmentAmount, [In] short AdjustmentKind, [In] enumEPS_ALIGNLIGHT TextAlignment);
        /// <summary>
        /// Spare is [Optional] without a DefaultParameterValue, unlike PrintRecModifier below,
        /// whose Spare defaults to "".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818137)]
        short opRepartoModificatoreLight([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] enum_EPS_MODIFIER_TYPE ModifierType, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment, [In, Optional, MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610818138), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecModifier([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string Description32, [In, MarshalAs(UnmanagedType.Currency)] decimal Price, [In] enum_EPS_MODIFIER_TYPE ModifierType, [In] short DepartmentCode, [In] enumEPS_ALIGNLIGHT TextAlignment, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Spare);
        /// <summary>
        /// The year parameter is named dateYY. Its type is the same short as the dateYYYY
        /// parameters elsewhere, so the declaration does not show which year form is expected.
        /// </summary>
        [DispId(1610818139), MethodImpl(MethodImplOptions.InternalCall)]
        short readLotteryQueueAndTransmissionStatus([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string TillId, [In] short ZReportNumber, [In] short dateDD, [In] short dateMM, [In] short dateYY, [In, MarshalAs(UnmanagedType.BStr)] string RequestType, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Spare);
        /// <summary>
        /// opCodLotteria and PrintRecLotteryCode share the same (operator, string, optional Spare)
        /// signature.
        /// </summary>
        [DispId(1610818140), MethodImpl(MethodImplOptions.InternalCall)]
        short opCodLotteria([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string CodiceLotteria, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Spare);
        [DispId(1610818141), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecLotteryCode([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string LotteryCode, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610818142), MethodImpl(MethodImplOptions.InternalCall)]
        short PrintRecLotteryId([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string LotteryId, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Same shape as opReadTotaleOperatori: a ref short and an object result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818146)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object opReadTotaleFinanziarioOperatori([In] enumEPS_PERIODO Period, [In, Out] ref short RequiredOperator);
        /// <summary>
        /// Acconti, Omaggi and BuoniMonouso take a period and a department code.
        /// </summary>
        [DispId(1610818148), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioRepartoAcconti([In] enumEPS_PERIODO Period, [In] short DepartmentCode);
        [DispId(1610818149), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioRepartoOmaggi([In] enumEPS_PERIODO Period, [In] short DepartmentCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818150)]
        short opReadTotaleFinanziarioRepartoBuoniMonouso([In] enumEPS_PERIODO Period, [In] short DepartmentCode);
        /// <summary>
        /// Spare defaults to (short)0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818151)]
        short opReadTotaleFinanziarioNonRiscossiByType([In] enumEPS_PERIODO Period, [In] enum_EPS_NOT_PAID_COUNTER_TYPE NotPaidCounterType, [In, Optional, DefaultParameterValue((short)0)] short Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818152)]
        short opReadTotaleFinanziarioScontiAPagareGenerici([In] enumEPS_PERIODO Period, [In, Optional, DefaultParameterValue((short)0)] short Spare);
        [DispId(1610818153), MethodImpl(MethodImplOptions.InternalCall)]
        short opReadTotaleFinanziarioScontiAPagareMultiuso([In] enumEPS_PERIODO Period, [In, Optional, DefaultParameterValue((short)0)] short Spare);
        /// <summary>
        /// Spare is [Optional] with no declared default value here and on ArrotondamentiPerEccesso.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818154)]
        short opReadTotaleFinanziarioArrotondamentiPerDifetto([In] enumEPS_PERIODO Period, [In, Optional] short Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818155)]
        short opReadTotaleFinanziarioArrotondamentiPerEccesso([In] enumEPS_PERIODO Period, [Optional, In] short Spare);
        /// <summary>
        /// opReadRTMatrFisc takes only an operator code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818160)]
        short opReadRTMatrFisc([In] short OperatorCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818161)]
        short GetFiscalManufacturingRTSerialNumber([In] short OperatorCode);
        /// <summary>
        /// SalesType and DepartmentMode are enums, and ATECOIndex is a short.
        /// </summary>
        [DispId(1610818162), MethodImpl(MethodImplOptions.InternalCall)]
        short opProgRepartoEsteso([In] short DepartmentCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price1, [In, MarshalAs(UnmanagedType.Currency)] decimal Price2, [In, MarshalAs(UnmanagedType.Currency)] decimal Price3, [In] short SingleItem, [In] short VatCode, [In, MarshalAs(UnmanagedType.Currency)] decimal PriceLimit, [In] short PrintoutGroup, [In] short GoodsTypologyCollection, [In, MarshalAs(UnmanagedType.BStr)] string MeasureUnit, [In] enum_EPS_SALES_TYPE SalesType, [In] enum_EPS_DEPT_MODE DepartmentMode, [In] short ATECOIndex, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818163)]
        short SetDepartmentExt([In] short DepartmentCode, [In, MarshalAs(UnmanagedType.BStr)] string Description20, [In, MarshalAs(UnmanagedType.Currency)] decimal Price1, [In, MarshalAs(UnmanagedType.Currency)] decimal Price2, [In, MarshalAs(UnmanagedType.Currency)] decimal Price3, [In] short SingleItem, [In] short VatCode, [In, MarshalAs(UnmanagedType.Currency)] decimal PriceLimit, [In] short PrintoutGroup, [In] short GoodsTypologyCollection, [MarshalAs(UnmanagedType.BStr), In] string MeasureUnit, [In] enum_EPS_SALES_TYPE SalesType, [In] enum_EPS_DEPT_MODE DepartmentMode, [In] short ATECOIndex, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// The terminal ID and TCP port are ints, and the rest are shorts or strings. Spare
        /// defaults to "".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818164)]
        short progEFTPOSConfiguration([In] enum_EPS_EFTPOS_ACT_DEACT_MODE activationDeactivationMode, [In] short printDevice, [In] short numberOfCopies, [In] int POS_TerminalID, [In] short communicationInterface, [In, MarshalAs(UnmanagedType.BStr)] string POS_IPaddress, [In] int POS_TCPPortNumber, [In] short TimeOut, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610818165), MethodImpl(MethodImplOptions.InternalCall)]
        short progWebAppMemTypeConfiguration([In] enum_EPS_WEB_APP_MEM_TYPE WebAppMemType);
        /// <summary>
        /// progATECOConfiguration returns a VARIANT as object, while readATECOConfiguration returns
        /// short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818166)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object progATECOConfiguration([In] short Index, [In, MarshalAs(UnmanagedType.BStr)] string ATECO_Code, [In] bool Ventilazione, [In] enum_EPS_VENT_VAT_COLUMN_PRINT_MODE VentilazionVATColumnPrintMode, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Index is an enum, and ParameterValue and Spare default to "".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818167)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object progOrManageAccessControl([In] enum_EPS_SET_MANAGE_ACCESS_CONTROL_FUNCTION Index, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string ParameterValue, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Ventilazione is a short here, unlike the bool in progDeferredVATTable.
        /// </summary>
        [DispId(1610818168), MethodImpl(MethodImplOptions.InternalCall)]
        short progDeferredVATTableExt([In] short dateDD, [In] short dateMM, [In] short dateYYYY, [In] short Ventilazione, [In] float VatPercentage1, [In] float VatPercentage2, [In] float VatPercentage3, [In] float VatPercentage4, [In] float VatPercentage5, [In] float VatPercentage6, [In] float VatPercentage7, [In] float VatPercentage8, [In] float VatPercentage9, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Spare is the only parameter and defaults to "".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818169)]
        short readEFTPOSConfiguration([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610818170), MethodImpl(MethodImplOptions.InternalCall)]
        short readWebAppMemTypeConfiguration();
        [DispId(1610818171), MethodImpl(MethodImplOptions.InternalCall)]
        short readATECOConfiguration([In] short Index, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818172)]
        short readAccessControlConfiguration([In] enum_EPS_READ_ACCESS_CONTROL_FUNCTION Index, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// The barcode is a string key, with Spare defaulting to "".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818173)]
        short opReadPLUTableByBarcode([In, MarshalAs(UnmanagedType.BStr)] string BarcodePLU, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818174)]
        short GetPLUByBarcode([In, MarshalAs(UnmanagedType.BStr)] string BarcodePLU, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Dates here are named YYStart and YYEnd. exportContentToFile uses YYYYStart and YYYYEnd,
        /// though both are shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818175)]
        short exportMFMPRContentToFile([In] short ExportDataSource, [In] short FileFormat, [In] short OutputType, [In] enum_EPS_EXPORT_MODE ExportMode, [In] short StartZReportNumber, [In] short EndZReportNumber, [In] short DDStart, [In] short MMStart, [In] short YYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYEnd, [MarshalAs(UnmanagedType.BStr), In] string NotUsed, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// FolderType is enum_EPS_ARCHIVE_FOLDER.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818176)]
        short archiveRejectedFilesByType([In] enum_EPS_ARCHIVE_FOLDER FolderType, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// PrintMode is an enum here, but LastPrintMode is a short.
        /// </summary>
        [DispId(1610818177), MethodImpl(MethodImplOptions.InternalCall)]
        short progLotteryMessage([In] short Index, [In] enum_EPS_LOTTERY_MESSAGE_PRINTING PrintMode, [In, MarshalAs(UnmanagedType.BStr)] string Description, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Date, Z report and document ranges are each given as start/end shorts, plus a required
        /// NotUsed string.
        /// </summary>
        [DispId(1610818178), MethodImpl(MethodImplOptions.InternalCall)]
        short exportContentToFile([In] enum_EPS_EXPORT_DESTINATION ExportDestination, [In] short ExportDataSource, [In] short DDStart, [In] short MMStart, [In] short YYYYStart, [In] short DDEnd, [In] short MMEnd, [In] short YYYYEnd, [In] short StartZReportNumber, [In] short EndZReportNumber, [In] short StartFiscalDocumentNumber, [In] short EndFiscalDocumentNumber, [In, MarshalAs(UnmanagedType.BStr)] string NotUsed, [Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// DocumentType is an enum here, while readEReceiptDocStatus takes a short DocumentType.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818179)]
        short searchAndReadLotteryDocStatus([In, MarshalAs(UnmanagedType.BStr)] string TillId, [In] short ZReportNumber, [In] short FiscalDocumentNumber, [In] short dateDD, [In] short dateMM, [In] short dateYY, [In] enum_EPS_LOTTERY_SEARCH_READ_DOCUMENT_TYPE DocumentType, [Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818180)]
        short readLotteryMessage([In] short Index, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Only OperatorCode and Amount are required. The defaults are an empty description,
        /// enumPAYMENT_TYPE.PAY_CC, index 1 and enumEPS_ALIGNLIGHT.EPS_ALIGN_SX.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818383)]
        short authorizeSales([In] short OperatorCode, [In, MarshalAs(UnmanagedType.Currency)] decimal Amount, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Description32, [In, Optional, DefaultParameterValue(enumPAYMENT_TYPE.PAY_CC)] enumPAYMENT_TYPE TypePayment, [In, Optional, DefaultParameterValue((short)1)] short IndexPayment, [In, Optional, DefaultParameterValue(enumEPS_ALIGNLIGHT.EPS_ALIGN_SX)] enumEPS_ALIGNLIGHT TextAlignment, [Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Same parameters as readLotteryQueueAndTransmissionStatus.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818384)]
        short readEmissionModeAndEReceiptTransmissionStatus([In] short OperatorCode, [In, MarshalAs(UnmanagedType.BStr)] string TillId, [In] short ZReportNumber, [In] short dateDD, [In] short dateMM, [In] short dateYY, [In, MarshalAs(UnmanagedType.BStr)] string RequestType, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// CustomerIDType is enum_EPS_EREC_CUSTOMER_ID_TYPE.
        /// </summary>
        [DispId(1610818385), MethodImpl(MethodImplOptions.InternalCall)]
        short SetEReceiptCustomerDetails([In] short OperatorCode, [In] enum_EPS_EREC_CUSTOMER_ID_TYPE CustomerIDType, [In, MarshalAs(UnmanagedType.BStr)] string CustomerID, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610818386), MethodImpl(MethodImplOptions.InternalCall)]
        short SetDocumentEmissionMode([In] short OperatorCode, [In] enum_EPS_DOC_EMISSION_TYPES DocumentEmissionTypes, [In] enum_EPS_DOC_EMISSION_VALIDITY DocumentEmissionValidity, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Spare1 and Spare2 default to "0" and Spare3 to a run of zero characters, not to "". The
        /// terminal and register IDs are ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818387)]
        short EFTPOSDailyClosure([In] short OperatorCode, [In] int POS_TerminalID, [In] int RegisterID, [In, Optional, DefaultParameterValue("0"), MarshalAs(UnmanagedType.BStr)] string Spare1, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("0")] string Spare2, [Optional, DefaultParameterValue("0000000"), In, MarshalAs(UnmanagedType.BStr)] string Spare3, [Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610818388), MethodImpl(MethodImplOptions.InternalCall)]
        short EFTPOSGetCurrentTotal([In] short OperatorCode, [In] int POS_TerminalID, [In] int RegisterID, [In, Optional, DefaultParameterValue("0"), MarshalAs(UnmanagedType.BStr)] string Spare1, [Optional, DefaultParameterValue("0"), In, MarshalAs(UnmanagedType.BStr)] string Spare2, [Optional, DefaultParameterValue("0000000"), MarshalAs(UnmanagedType.BStr), In] string Spare3, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// GetEReceiptCustomerDetails and GetDocumentEmissionMode take only an operator code and an
        /// optional Spare.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818390)]
        short GetEReceiptCustomerDetails([In] short OperatorCode, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610818391), MethodImpl(MethodImplOptions.InternalCall)]
        short GetDocumentEmissionMode([In] short OperatorCode, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// Keyed by department code, unlike opReadTotItemAmountPLU.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818392)]
        short opReadTotItemAmountRepartoPLU([In] short DepartmentCode);
        /// <summary>
        /// Spare is [Optional] with no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818397)]
        short opReadTotaleFinanziarioOmaggiByDocType([In] enumEPS_PERIODO Period, [In] enum_EPS_FREE_OF_CHARGE_COUNTER_DOC_TYPE FreeOfChargeCounterType, [In, Optional] short Spare);
        /// <summary>
        /// The origin and function are enums, and the build number is a short.
        /// RequestedFrameFormat, FirmwareAuthCode and RequestedFirmwareVersion are required
        /// strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818402)]
        short activateManageFWUpdateAndRegistration([In, MarshalAs(UnmanagedType.BStr)] string codiceFiscaleTecnico, [In, MarshalAs(UnmanagedType.BStr)] string PartitaIVALaboratorio, [In, MarshalAs(UnmanagedType.BStr)] string UserID, [In, MarshalAs(UnmanagedType.BStr)] string Password, [In] enum_EPS_FIRMWARE_REPOSITORY_LOCATION FirmwareOriginType, [In, MarshalAs(UnmanagedType.BStr)] string RequestedFrameFormat, [In] enum_EPS_FIRMWARE_UP_REGISTRATION_FUNCTION RequestedFunction, [In, MarshalAs(UnmanagedType.BStr)] string FirmwareAuthCode, [In, MarshalAs(UnmanagedType.BStr)] string RequestedFirmwareVersion, [In] short RequestedFirmwareBuildNum, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Spare);
        /// <summary>
        /// A URL string, with Spare defaulting to "".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818403)]
        short progDeviceCertificateURL([In, MarshalAs(UnmanagedType.BStr)] string DeviceCertificateURL, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Spare);
        /// <summary>
        /// Password is an int here, unlike downloadCAAECertificate's short.
        /// </summary>
        [DispId(1610818404), MethodImpl(MethodImplOptions.InternalCall)]
        short downloadDeviceCertificate([In] int Password, [Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// progURL and readURL are keyed by enum_EPS_URL_TYPE. progURLAuth and readURLAuth are
        /// keyed by enum_EPS_URL_AUTH_TYPE.
        /// </summary>
        [DispId(1610818405), MethodImpl(MethodImplOptions.InternalCall)]
        short progURL([In] enum_EPS_URL_TYPE Index, [In, MarshalAs(UnmanagedType.BStr)] string URL, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Spare);
        [DispId(1610818406), MethodImpl(MethodImplOptions.InternalCall)]
        short progURLAuth([In] enum_EPS_URL_AUTH_TYPE Index, [In, MarshalAs(UnmanagedType.BStr)] string Username, [In, MarshalAs(UnmanagedType.BStr)] string Password, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Spare);
        /// <summary>
        /// Direction is enum_EPS_MOVE_FILE_DIRECTION and Filename an unchecked string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818407)]
        short moveFile([In] enum_EPS_MOVE_FILE_DIRECTION Direction, [In, MarshalAs(UnmanagedType.BStr)] string Filename, [Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), In] string Spare);
        [DispId(1610818408), MethodImpl(MethodImplOptions.InternalCall)]
        short readDeviceCertificateURL([MarshalAs(UnmanagedType.BStr), In, Optional, DefaultParameterValue("")] string Spare);
        [DispId(1610818409), MethodImpl(MethodImplOptions.InternalCall)]
        short readURL([In] enum_EPS_URL_TYPE Index, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
        [DispId(1610818410), MethodImpl(MethodImplOptions.InternalCall)]
        short readURLAuth([In] enum_EPS_URL_AUTH_TYPE Index, [Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Spare);
        /// <summary>
        /// readFirmwareRegistrationKey is keyed by Index. readFirmwareRegistrationStatus adds
        /// SubIndex.
        /// </summary>
        [DispId(1610818411), MethodImpl(MethodImplOptions.InternalCall)]
        short readFirmwareRegistrationKey([In] short Index, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Spare);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818412)]
        short readFirmwareRegistrationStatus([In] short Index, [In] short SubIndex, [MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue(""), In] string Spare);
        /// <summary>
        /// The year is named dateYY, and DocumentType is a short rather than the enum that
        /// searchAndReadLotteryDocStatus uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610818413)]
        short readEReceiptDocStatus([In, MarshalAs(UnmanagedType.BStr)] string TillId, [In] short ZReportNumber, [In] short FiscalDocumentNumber, [In] short dateDD, [In] short dateMM, [In] short dateYY, [In] short DocumentType, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Spare);
    }
}
