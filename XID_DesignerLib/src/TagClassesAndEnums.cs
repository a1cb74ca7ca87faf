/*
 * Declares managed wrappers for COM classes covering tags, tag lists, card-function objects, a
 * beeper task and network functions, plus the integer enumerations passed to and from them. Each
 * class is ComImport with a fixed Guid, so `new` on it asks COM to create that object, and each
 * extern InternalCall member forwards the call to the COM object instead of running managed code.
 * With ClassInterfaceType.None, callers work through the implemented interfaces. Late-bound
 * callers find members by their DispId values instead. Several enums store an index code rather
 * than the quantity their names give, and some have gaps or a negative member.
 */
namespace XID_DesignerLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Creatable COM class whose members are all hidden, parameterless void calls, so no call
    /// passes data in or returns a result through its own signature. Each member must keep the
    /// exact signature of the interface member it implements, or the class no longer satisfies its
    /// interfaces.
    /// </summary>
    [ComImport()]
    [Guid("7C7C2667-13E8-4C04-9FB4-13604E007F14")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_Std_MifareFuncsClass : IXID_Std_MifareFuncs, XID_Std_MifareFuncs
    {

        /// <summary>
        /// FHidden only hides the member from type-library browsers; managed code can still call it
        /// through the class or its interfaces.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743838)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_Authenticate();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743841)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_LoadKey();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743844)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_GenerateKey();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743847)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_CodeKey();

        /// <summary>
        /// The DispIds in this class are not consecutive. Late-bound callers locate each member by
        /// its number, so changing one breaks them, while calls made through the interfaces do not
        /// use DispIds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743854)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadBlock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743859)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_WriteBlock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743867)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadTrailer();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743875)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_WriteTrailer();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743880)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadValue();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743885)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_WriteValue();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743892)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_IncrementValue();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743895)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_DecrementValue();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743896)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_CopyValue();
    }

    /// <summary>
    /// Creatable COM class built the same way as the one above: hidden, parameterless void members
    /// whose data never travels through their own arguments.
    /// </summary>
    [ComImport()]
    [Guid("12EE4966-530A-4D82-9F29-CA93F46986C9")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_Std_MifareULFuncsClass : IXID_Std_MifareULFuncs, XID_Std_MifareULFuncs
    {

        /// <summary>
        /// ReadPages and ReadAllPages take no arguments, so which pages are read is not chosen by
        /// this call's signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743820)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadPages();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743821)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadAllPages();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743825)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_WritePage();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743826)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_WriteAllPages();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743827)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadLock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743828)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_WriteLock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743829)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadOTP();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743830)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_WriteOTP();
    }

    /// <summary>
    /// Creatable COM class for a single tag, exposing comparison, copying and three read-only
    /// string properties.
    /// </summary>
    [ComImport()]
    [Guid("D7BB9694-9AEA-47AF-A7F9-674201C7245A")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_TagClass : IXID_Tag, XID_Tag
    {

        /// <summary>
        /// A parameterized property getter exposed as a method. On COM calls, the bool parameter
        /// and return value marshal as VARIANT_BOOL by default. CompareData is passed straight
        /// through, so whether tag data takes part in the comparison is decided on the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743836)]
        public virtual extern bool get_IsEqualTo([In()] [MarshalAs(UnmanagedType.Interface)] XID_Tag newVal, [In()] bool CompareData);

        /// <summary>
        /// The source is passed as an XID_Tag interface reference, so any object that implements
        /// that interface can be given, not only instances of this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public virtual extern void CloneFrom([In()] [MarshalAs(UnmanagedType.Interface)] XID_Tag Tag);

        /// <summary>
        /// TypeStr, ID and AllDataAsTextString declare only getters, so managed code cannot assign
        /// them; each result comes back as a BSTR converted to a managed string.
        /// </summary>
        [DispId(1)]
        public virtual extern string TypeStr
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(2)]
        public virtual extern string ID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(3)]
        public virtual extern string AllDataAsTextString
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
    }

    /// <summary>
    /// Creatable COM collection of tags. Because it also implements IEnumerable through the
    /// DISPID_NEWENUM member below, foreach over it works, but each item arrives typed as object
    /// and needs a cast to XID_Tag.
    /// </summary>
    [ComImport()]
    [Guid("313BE57F-20C6-452C-A6BA-1284F28A9E0B")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_TagsListClass : IXID_TagsList, XID_TagsList, System.Collections.IEnumerable
    {

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        public virtual extern void Clear();

        /// <summary>
        /// Add uses DispId 1 and Count uses DispId 2, so late-bound callers depend on those fixed
        /// numbers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void Add([In()] [MarshalAs(UnmanagedType.Interface)] XID_Tag Tag);

        /// <summary>
        /// AddTagsList, SubstractTagsList and CopyTo each take another list as an interface
        /// reference. The [In] marks only the reference, so the callee can still change the
        /// contents of the list it receives.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743810)]
        public virtual extern void AddTagsList([In()] [MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList);

        /// <summary>
        /// The member name is spelled SubstractTagsList here, and callers must use that exact
        /// spelling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743811)]
        public virtual extern void SubstractTagsList([In()] [MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743812)]
        public virtual extern void CopyTo([In()] [MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList);

        /// <summary>
        /// The argument marshals as a VARIANT, so whatever value the caller boxes is handed over as
        /// is, and its interpretation is left to the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743813)]
        public virtual extern void Remove([In()] [MarshalAs(UnmanagedType.Struct)] object vTag);

        /// <summary>
        /// Takes a target list and an XID_eTagType by value. Because the list is an interface
        /// reference, the callee can write into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743814)]
        public virtual extern void GetTagsByType([In()] [MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList, [In()] XID_eTagType TagType);

        /// <summary>
        /// Takes a second list and the same kind of CompareData flag as get_IsEqualTo. Both lists
        /// are reachable by the callee, so either one's contents can change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743815)]
        public virtual extern void MutualExcludeDuplicates([In()] [MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList, [In()] bool CompareData);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743816)]
        public virtual extern void SortByType();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743817)]
        public virtual extern void SetTextStringToAllTags([In()] [MarshalAs(UnmanagedType.BStr)] string TextString);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743818)]
        public virtual extern void SetHexStringToAllTags([In()] [MarshalAs(UnmanagedType.BStr)] string HexString);

        /// <summary>
        /// DispId -4 is DISPID_NEWENUM, the standard slot for a COM collection's enumerator, and
        /// FRestricted keeps macro languages from calling it. The custom marshaler wraps the
        /// returned IEnumVARIANT as a managed IEnumerator. Both the marshaler's assembly-qualified
        /// name and its version must resolve at runtime, or enumeration fails.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// A parameterized property getter exposed as a method, returning a plain int for the given
        /// tag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743824)]
        public virtual extern int get_GetTagIndex([In()] [MarshalAs(UnmanagedType.Interface)] XID_Tag Tag);

        [DispId(2)]
        public virtual extern int Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// DispId 0 makes this the default member, so late-bound callers can index the list without
        /// naming the member. The index is a raw int passed through unchanged, and its valid range
        /// is checked only by the COM object.
        /// </summary>
        [DispId(0)]
        public virtual extern XID_Tag this[[In()] int Index]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Creatable task object that also implements IXID_Task, so code can hold it through the
    /// general task interface as well as its own.
    /// </summary>
    [ComImport()]
    [Guid("15E1BD37-157B-4F6C-B894-9D8C71D8A58B")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_Task_BeeperClass : IXID_Task_Beeper, XID_Task_Beeper, IXID_Task
    {

        /// <summary>
        /// Receives the XID_Manager as an interface reference. Only this member carries a DispId in
        /// this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void Initialize([In()] [MarshalAs(UnmanagedType.Interface)] XID_Manager Manager);

        /// <summary>
        /// Start, Pause and Reset carry no DispId attribute here, and they take no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Start();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Pause();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Reset();
    }

    /// <summary>
    /// Unlike every other class in this namespace, this one has no TypeLibType FCanCreate flag.
    /// </summary>
    [ComImport()]
    [Guid("C48EC5DE-001D-4981-9089-01E165B56A55")]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_ZigBeeFuncsClass : IXID_ZigBeeFuncs, XID_ZigBeeFuncs
    {

        /// <summary>
        /// The devices list is passed by interface reference, so the callee can fill or change it
        /// in place.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void DetectNetworkDevices([In()] [MarshalAs(UnmanagedType.Interface)] XID_DevicesList DevicesList);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        public virtual extern void SelectNetworkDevice([In()] [MarshalAs(UnmanagedType.Interface)] XID_Device Device);

        /// <summary>
        /// Nothing in this wrapper pairs BeginRetranslation with EndRetranslation or checks their
        /// order; any such rule lives with the COM object and its callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void BeginRetranslation();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void EndRetranslation();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void ClearNodesTable();
    }

    /// <summary>
    /// Each value is a code, not a slot count. Apart from code 0, which means 1 slot, code v names
    /// 2^(v+1) slots: for example, code 3 means 16 and code 8 means 512.
    /// </summary>
    [Guid("F33F1EC2-CF1D-4988-AC37-E2E09E1372E5")]
    public enum XID_eCodedTimeSlots
    {
        xidTimeSlots_1 = 0,
        xidTimeSlots_4 = 1,
        xidTimeSlots_8 = 2,
        xidTimeSlots_16 = 3,
        xidTimeSlots_32 = 4,
        xidTimeSlots_64 = 5,
        xidTimeSlots_128 = 6,
        xidTimeSlots_256 = 7,
        xidTimeSlots_512 = 8,
    }

    /// <summary>
    /// Code 0 selects the default rate, and codes 1 to 10 name rates in increasing order. A code is
    /// never the rate itself: for example, 3 stands for 9600, not 3 baud.
    /// </summary>
    [Guid("B9461844-08EB-46A2-8BD0-FB0A4CBEBDC9")]
    public enum XID_eCommBaudRate
    {
        xidCBR_Default = 0,
        xidCBR_2400 = 1,
        xidCBR_4800 = 2,
        xidCBR_9600 = 3,
        xidCBR_14400 = 4,
        xidCBR_19200 = 5,
        xidCBR_28800 = 6,
        xidCBR_38400 = 7,
        xidCBR_57600 = 8,
        xidCBR_76800 = 9,
        xidCBR_115200 = 10,
    }

    /// <summary>
    /// The values are not contiguous: 0 and 1, then multiples of 16. They cannot serve as array
    /// indexes or loop bounds, and a cast from another int yields a value with no name.
    /// </summary>
    [Guid("C7CC8D06-AD85-4C12-85EE-C2C6287F567F")]
    public enum XID_eCommunicationType
    {
        xidCommType_RS232 = 0,
        xidCommType_RS485 = 1,
        xidCommType_VirtCOM = 16,
        xidCommType_USB = 32,
        xidCommType_LAN = 48,
    }

    /// <summary>
    /// The values jump from 2 to 129 and 130, so the members do not form a dense range.
    /// </summary>
    [Guid("F996927C-5A12-4DB0-B2F8-7936BBC03AF9")]
    public enum XID_eDeviceClass
    {
        xidDevice_Unknown = 0,
        xidDevice_Reader = 1,
        xidDevice_MobileReader = 2,
        xidDevice_ReaderLtd_Controller = 129,
        xidDevice_ReaderLtd_ZigBeeModule = 130,
    }

    [Guid("B1EB6952-F289-410E-A185-0FF2AF89719A")]
    public enum XID_eFEIG_SystemResetModes
    {
        xidFEIG_SRMode_RFController = 0,
        xidFEIG_SRMode_ACController = 1,
    }

    /// <summary>
    /// An int that matches no member, such as 2, still casts to this enum without error;
    /// Enum.IsDefined returns false for it, and switch statements need a default branch.
    /// </summary>
    [Guid("019D70C8-1FAC-4036-82C2-B27AE41A83AB")]
    public enum XID_eGeneralErrorCodes
    {
        xidErr_OK = 0,
        xidErr_NoCard = 1,
        xidErr_WrongKey = 3,
        xidErr_WrongMode = 9,
        xidErr_TransmissionFailed = 239,
        xidErr_ExecutionFailed = 240,
        xidErr_TimeOut = 241,
        xidErr_WrongCRC = 242,
        xidErr_LinkFailed = 243,
        xidErr_UpdateFailed = 244,
        xidErr_InvalidParameter = 245,
        xidErr_CommandNotSupported = 246,
        xidErr_HostIsBusy = 247,
        xidErr_TooManyReaders = 249,
        xidErr_CommandIsInProgress = 253,
        xidErr_InvalidValue = 254,
        /// <summary>
        /// This is the only negative member. It does not fit in a byte, unlike every other code
        /// here.
        /// </summary>
        xidErr_UndefinedError = -1,
    }

    [Guid("643D2FB7-C2C8-4F15-98C2-F5AB69E48D24")]
    public enum XID_eIS015693_QueryTypes
    {
        xidISO15693_QueryAll = 0,
        xidISO15693_QueryByUID = 1,
        xidISO15693_QuerySelected = 2,
    }

    /// <summary>
    /// Codes 0 to 3 roughly double the named rate each step: 106, 212, 424 and 847 kbps.
    /// </summary>
    [Guid("26FFDF66-45EF-425A-9E79-3830F650DE98")]
    public enum XID_eISO14443B_BitRate
    {
        xidISO14443B_BitRate_106_kbps = 0,
        xidISO14443B_BitRate_212_kbps = 1,
        xidISO14443B_BitRate_424_kbps = 2,
        xidISO14443B_BitRate_847_kbps = 3,
    }

    /// <summary>
    /// Codes 0 to 8 name frame sizes that do not grow linearly: 16 to 48 bytes in steps of 8, then
    /// 64, 96, 128 and 256.
    /// </summary>
    [Guid("94F46CCA-777B-4431-A521-FBDB60F7169F")]
    public enum XID_eISO14443B_MaxFrameSize
    {
        xidISO14443B_MaxFrameSize_16_Bytes = 0,
        xidISO14443B_MaxFrameSize_24_Bytes = 1,
        xidISO14443B_MaxFrameSize_32_Bytes = 2,
        xidISO14443B_MaxFrameSize_40_Bytes = 3,
        xidISO14443B_MaxFrameSize_48_Bytes = 4,
        xidISO14443B_MaxFrameSize_64_Bytes = 5,
        xidISO14443B_MaxFrameSize_96_Bytes = 6,
        xidISO14443B_MaxFrameSize_128_Bytes = 7,
        xidISO14443B_MaxFrameSize_256_Bytes = 8,
        /// <summary>
        /// Codes 9 to 15 are reserved-for-future-use placeholders with no frame size, so the full
        /// set fills the range 0 to 15.
        /// </summary>
        xidISO14443B_MaxFrameSize_RFU1 = 9,
        xidISO14443B_MaxFrameSize_RFU2 = 10,
        xidISO14443B_MaxFrameSize_RFU3 = 11,
        xidISO14443B_MaxFrameSize_RFU4 = 12,
        xidISO14443B_MaxFrameSize_RFU5 = 13,
        xidISO14443B_MaxFrameSize_RFU6 = 14,
        xidISO14443B_MaxFrameSize_RFU7 = 15,
    }

    /// <summary>
    /// Code 0 is the default and code 3 is reserved. The same layout applies to the TR1 enum below.
    /// </summary>
    [Guid("36DC1CE9-A8B9-4A55-8616-342432FBD62B")]
    public enum XID_eISO14443B_MinimumTR0
    {
        xidISO14443B_MinimumTR0_Default = 0,
        xidISO14443B_MinimumTR0_48divFS = 1,
        xidISO14443B_MinimumTR0_16divFS = 2,
        xidISO14443B_MinimumTR0_RFU = 3,
    }

    [Guid("B138C2A6-2880-418D-8F7B-E9AED14F9611")]
    public enum XID_eISO14443B_MinimumTR1
    {
        xidISO14443B_MinimumTR1_Default = 0,
        xidISO14443B_MinimumTR1_64divFS = 1,
        xidISO14443B_MinimumTR1_16divFS = 2,
        xidISO14443B_MinimumTR1_RFU = 3,
    }

    [Guid("7856C01A-BB61-4119-A7A3-6EABAF24DB1C")]
    public enum XID_eISO14443B_ProtocolType
    {
        xidISO14443B_ProtocolType_Not_CompliantWithISO14443_4 = 0,
        xidISO14443B_ProtocolType_CompliantWithISO14443_4 = 1,
    }

    /// <summary>
    /// Code v names 2^v slots, so code 4 means 16.
    /// </summary>
    [Guid("01E65185-281F-4625-BAD1-B1EDC7E6BD75")]
    public enum XID_eISO14443B_SlotsCount
    {
        xidISO14443B_SlotsCount_1 = 0,
        xidISO14443B_SlotsCount_2 = 1,
        xidISO14443B_SlotsCount_4 = 2,
        xidISO14443B_SlotsCount_8 = 3,
        xidISO14443B_SlotsCount_16 = 4,
    }

    [Guid("9219FEA5-6CE6-4736-A0FA-72CEEB7A76A4")]
    public enum XID_eLanguage
    {
        xidLanguage_English = 0,
        xidLanguage_Russian = 1,
    }

    /// <summary>
    /// These members use the dnr prefix instead of xid, so a search by the usual prefix misses
    /// them.
    /// </summary>
    [Guid("A4867104-BE32-4E0A-8EBA-52E9555B00F5")]
    public enum XID_eLedColor
    {
        dnrLedColorOff = 0,
        dnrLedColorRed = 1,
        dnrLedColorGreen = 2,
        dnrLedColorYellow = 3,
    }

    /// <summary>
    /// Codes 1 to 13 name the key with that same number, 0 means the application master key, 14
    /// means the key being changed, and 15 means that all keys are frozen.
    /// </summary>
    [Guid("5891834C-0660-4D3B-A8E9-AE822D32287F")]
    public enum XID_eMifareDESfire_AccessRightsForChangingApplicationKeys
    {
        xidMifareDESfire_AuthenticationWithApplicationMasterKeyNecessaryToChangeAnyKey = 0,
        xidMifareDESfire_AuthenticationWithKey1NecessaryToChangeAnyKey = 1,
        xidMifareDESfire_AuthenticationWithKey2NecessaryToChangeAnyKey = 2,
        xidMifareDESfire_AuthenticationWithKey3NecessaryToChangeAnyKey = 3,
        xidMifareDESfire_AuthenticationWithKey4NecessaryToChangeAnyKey = 4,
        xidMifareDESfire_AuthenticationWithKey5NecessaryToChangeAnyKey = 5,
        xidMifareDESfire_AuthenticationWithKey6NecessaryToChangeAnyKey = 6,
        xidMifareDESfire_AuthenticationWithKey7NecessaryToChangeAnyKey = 7,
        xidMifareDESfire_AuthenticationWithKey8NecessaryToChangeAnyKey = 8,
        xidMifareDESfire_AuthenticationWithKey9NecessaryToChangeAnyKey = 9,
        xidMifareDESfire_AuthenticationWithKey10NecessaryToChangeAnyKey = 10,
        xidMifareDESfire_AuthenticationWithKey11NecessaryToChangeAnyKey = 11,
        xidMifareDESfire_AuthenticationWithKey12NecessaryToChangeAnyKey = 12,
        xidMifareDESfire_AuthenticationWithKey13NecessaryToChangeAnyKey = 13,
        xidMifareDESfire_AuthenticationWithTheKeyToBeChangedNecessaryToChangeAKey = 14,
        xidMifareDESfire_AllKeysWithinApplicationAreFrozen = 15,
    }

    /// <summary>
    /// The default(T) of this enum, 0, is the member meaning the configuration can no longer be
    /// changed, so an unset field of this type carries the most restrictive setting.
    /// </summary>
    [Guid("05488F4B-98D3-4DD2-AA39-00BB490D25AC")]
    public enum XID_eMifareDESfire_AccessToApplicationMasterKeySettingsChanging
    {
        xidMifareDESfire_ConfigurationIsNotChangeableAnymore = 0,
        xidMifareDESfire_ChangeableByApplicationMasterKeyAuthentication = 1,
    }

    /// <summary>
    /// As with the enum above, 0 is the non-changeable member and therefore also the default value.
    /// </summary>
    [Guid("A631350D-DA6C-4538-80FB-2A0C044E8D88")]
    public enum XID_eMifareDESfire_AccessToMasterKeySettingsChanging
    {
        xidMifareDESfire_ConfigurationNotChangeableAnymore = 0,
        xidMifareDESfire_ChangeableByMasterKeyAuthentication = 1,
    }

    [Guid("4EEC7C67-11A3-43E0-8B24-406026E64ADF")]
    public enum XID_eMifareDESfire_ApplicationCryptoMethod
    {
        xidMifareDESfire_DES_and_3DES_OperationForTheWholeApplication = 0,
        xidMifareDESfire_3K3DES_OperationForTheWholeApplication = 1,
        xidMifareDESfire_AES_OperationForTheWholeApplication = 2,
    }

    [Guid("15273FB7-BE76-4041-9AFD-C2616E7EA8E7")]
    public enum XID_eMifareDESfire_ApplicationDirectoryAccessByMasterKey
    {
        /// <summary>
        /// Zero, and so default(T), is the member requiring master key authentication.
        /// </summary>
        xidMifareDESfire_MasterKeyAuthenticationIsRequired = 0,
        xidMifareDESfire_NoMasterKeyAuthenticationRequired = 1,
    }

    [Guid("83EA61D3-DB36-44C4-9C7B-E47AFD8C05CE")]
    public enum XID_eMifareDESfire_ApplicationMasterKeyChangeability
    {
        /// <summary>
        /// Zero, and so default(T), is the member meaning the key is not changeable.
        /// </summary>
        xidMifareDESfire_ApplicationMasterKeyIsNotChangeable = 0,
        xidMifareDESfire_ApplicationMasterKeyIsChangeable = 1,
    }

    [Guid("81B627CB-D79D-4B79-8375-2462B82904C9")]
    public enum XID_eMifareDESfire_AuthenticationType
    {
        xidMifareDESfire_AuthenticationDES = 0,
        xidMifareDESfire_Authentication3DES = 1,
        xidMifareDESfire_Authentication3K3DES = 2,
        xidMifareDESfire_AuthenticationAES = 3,
    }

    /// <summary>
    /// Codes 0 to 13 name the key with that number, 14 means free access and 15 means access
    /// denied, so every value fits in four bits.
    /// </summary>
    [Guid("B3B14165-57A6-4DE8-8AE2-B7E44C357336")]
    public enum XID_eMifareDESfire_CodingOfAccessRights
    {
        xidMifareDESfire_AccessRight_ByKey0 = 0,
        xidMifareDESfire_AccessRight_ByKey1 = 1,
        xidMifareDESfire_AccessRight_ByKey2 = 2,
        xidMifareDESfire_AccessRight_ByKey3 = 3,
        xidMifareDESfire_AccessRight_ByKey4 = 4,
        xidMifareDESfire_AccessRight_ByKey5 = 5,
        xidMifareDESfire_AccessRight_ByKey6 = 6,
        xidMifareDESfire_AccessRight_ByKey7 = 7,
        xidMifareDESfire_AccessRight_ByKey8 = 8,
        xidMifareDESfire_AccessRight_ByKey9 = 9,
        xidMifareDESfire_AccessRight_ByKey10 = 10,
        xidMifareDESfire_AccessRight_ByKey11 = 11,
        xidMifareDESfire_AccessRight_ByKey12 = 12,
        xidMifareDESfire_AccessRight_ByKey13 = 13,
        xidMifareDESfire_AccessRight_FreeAccess = 14,
        xidMifareDESfire_AccessRight_DenyAccess = 15,
    }

    /// <summary>
    /// Code 2 has no member. Casting 2 to this enum still succeeds, but the result matches no name.
    /// </summary>
    [Guid("35888B01-CCBA-412D-9631-8811C5CDA73D")]
    public enum XID_eMifareDESfire_CodingOfCommunicationSettings
    {
        xidMifareDESfire_CommMode_PlainCommunication = 0,
        xidMifareDESfire_CommMode_PlainCommunicationWithDesOr3DesMAC = 1,
        xidMifareDESfire_CommMode_FullyDesOr3DesEncipheredCommunication = 3,
    }

    [Guid("C9684EFF-245D-4D21-B171-4C0CCE9ACFA9")]
    public enum XID_eMifareDESfire_CodingOfFileTypes
    {
        /// <summary>
        /// The codes run 0 to 4 without gaps, one per file type.
        /// </summary>
        xidMifareDESfire_FileType_StandardDataFile = 0,
        xidMifareDESfire_FileType_BackupDataFile = 1,
        xidMifareDESfire_FileType_ValueFileWithBackup = 2,
        xidMifareDESfire_FileType_LinearRecordFileWithBackup = 3,
        xidMifareDESfire_FileType_CyclicRecordFileWithBackup = 4,
    }

    [Guid("FC322853-FBBB-4445-B8FE-898B005F15BF")]
    public enum XID_eMifareDESfire_ConfigurationOptions
    {
        xidMifareDESfire_ConfigurationOption_ConfigByte = 0,
        xidMifareDESfire_ConfigurationOption_KeyData = 1,
        xidMifareDESfire_ConfigurationOption_ATS = 2,
    }
}
