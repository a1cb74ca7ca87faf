/*
 * Declares managed bindings to COM interfaces whose objects come from an external component. Every
 * member is marked InternalCall and has no body, so each call is forwarded to the COM object
 * behind the interface. IXID_SimpleReadersControl links readers and hands out find, read and write
 * task objects. Each task takes a reader list through UsedReaders or let_UsedReaders and a
 * caller-owned tag list through Execute. The other interfaces expose parameterless do_ commands
 * beside indexed get_/set_ accessors that move data per time slot or block index; since
 * early-bound COM calls go by slot position, member order in each interface must match the type
 * library.
 */
#pragma warning disable CS1591

namespace XID_DesignerLib
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System;
    using System.Collections;
    

    /// <summary>
    /// Dual interface: Delete can be reached through the vtable or late-bound through IDispatch by
    /// its DispId, and FNonExtensible tells late-bound callers that the object adds no members at
    /// run time.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("A542CDB9-A4A6-4A65-8E70-92ACD3AB8E7F")]
    [ComImport]
    public interface IXID_MifareDESfire_File
    {
        /// <summary>
        /// Declared without PreserveSig, so a failing HRESULT from the COM object reaches the
        /// managed caller as an exception rather than a return value; the same holds for every
        /// member in this document.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020004)]
        void Delete();
    }

    /// <summary>
    /// The only member declared here replaces the inherited IEnumerable.GetEnumerator, so a foreach
    /// over an instance goes through the COM object's enumerator rather than a managed one.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("B043EF2A-D6FE-47EC-B29F-62741E777395")]
    [ComImport]
    public interface IXID_MifareDESfire_Files : IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard COM identifier for a collection's new-enumerator member, and
        /// FRestricted hides it from macro languages; the custom marshaler wraps the IEnumVARIANT
        /// the object returns as a managed IEnumerator, so each item arrives typed as object.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        new IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Unlike the dual interfaces here, this one is IUnknown-only, so managed calls reach it purely
    /// through its vtable and the DispIds on its members play no part in those calls.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FNonExtensible)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("7231E2D6-EB50-4B7B-B43A-F9915E082BAE")]
    [ComImport]
    public interface IXID_MifareStandard_AccessConditions
    {
        /// <summary>
        /// Named indexer: C# code writes conditions[blockNumber], while COM sees a property called
        /// OfBlock taking a byte, so the index type limits block numbers to 0 through 255; which of
        /// those the object accepts is decided on its side.
        /// </summary>
        [IndexerName("OfBlock")]
        [DispId(0x60010000)]
        XID_MifareStandard_BlockAccessConditions this[[In] byte BlockNumber]
        {
            // Get-only; the result comes back as an interface pointer and is wrapped for managed
            // use, so no setter exists to replace the conditions of a block.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Sector trailer conditions come from their own property, separate from the per-block
        /// objects the indexer returns.
        /// </summary>
        [DispId(0x60010001)]
        IXID_MifareStandard_SectorTrailerAccessConditions OfSectorTrailer
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Also IUnknown-only and vtable-bound. AccessConditionType is the only member here with a
    /// setter; the six access members are get-only.
    /// </summary>
    [Guid("E1FE113F-205E-42EE-AD58-E6298294F6B3")]
    [TypeLibType(TypeLibTypeFlags.FNonExtensible)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [ComImport]
    public interface IXID_MifareStandard_SectorTrailerAccessConditions
    {
        /// <summary>
        /// The getter is declared before the setter, and in a vtable-bound interface that order
        /// fixes their slots, so the two accessors must not be swapped or separated.
        /// </summary>
        [DispId(0x60010000)]
        XID_eMifareStandardAccessConditionType AccessConditionType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// Get-only, as are the five members after it; each returns an
        /// XID_eMifareStandardAccessType value.
        /// </summary>
        [DispId(0x60010002)]
        XID_eMifareStandardAccessType WriteKeyA
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(0x60010003)]
        XID_eMifareStandardAccessType ReadKeyA
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(0x60010004)]
        XID_eMifareStandardAccessType WriteAccessBits
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(0x60010005)]
        XID_eMifareStandardAccessType ReadAccessBits
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(0x60010006)]
        XID_eMifareStandardAccessType WriteKeyB
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(0x60010007)]
        XID_eMifareStandardAccessType ReadKeyB
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }

    /// <summary>
    /// Hidden dual interface of reader commands. None of them take arguments or return a value, so
    /// a call passes no data through this declaration.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("13EE5287-38E7-49B3-8E1E-8419EAF13627")]
    [ComImport]
    public interface IXID_ReaderFuncs
    {
        /// <summary>
        /// FHidden on the interface and on each member keeps them out of type browsers, but they
        /// stay callable from .NET like any other member.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x60020015)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_DetectAntennas();
        [DispId(0x60020016)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_ResetRF();
        /// <summary>
        /// Switching the field on and off are two separate calls, not one toggle with a flag.
        /// </summary>
        [DispId(0x60020017)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_RF_ON();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020018)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_RF_OFF();
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x60020019)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_GetKeysState();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x6002001A)]
        void do_SetSignalState();
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002001B)]
        void do_GetNoiseFactor();
    }

    /// <summary>
    /// Session control: the reader list goes in through let_UsedReaders, and the three session
    /// calls take no reader argument of their own.
    /// </summary>
    [Guid("1C2CD542-3135-488C-ADCC-8D929B83E305")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface IXID_SRC_AutoSearch
    {
        /// <summary>
        /// SpecialName with a let_ prefix is COM's by-value property put; this interface declares
        /// no matching getter, so the reader list can be assigned through it but not read back
        /// here.
        /// </summary>
        [DispId(0x60020003)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void let_UsedReaders([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList pVal);
        [DispId(0x6002000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartSession();
        /// <summary>
        /// The default of true is filled in at the C# call site, so PauseSession() sends true; a
        /// bool parameter on a COM interface method is marshaled as VARIANT_BOOL.
        /// </summary>
        [DispId(0x6002000B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PauseSession([In] bool WaitForFullPause = true);
        /// <summary>
        /// Same default rule as PauseSession: ResetSession() sends true unless the caller passes
        /// false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000C)]
        void ResetSession([In] bool WaitForFullStop = true);
    }

    /// <summary>
    /// Find task: ExpectedCardsCount and the standards object set what to look for, UsedReaders
    /// sets where, and Execute takes the tag list to work on.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("070EEADD-E52E-4BBB-B37E-18085509E313")]
    [ComImport]
    public interface IXID_SRC_FindCards
    {
        /// <summary>
        /// let_UsedReaders and the UsedReaders setter share one DispId, so late-bound they are one
        /// property, but through the vtable each holds its own slot; removing either shifts every
        /// member declared after it.
        /// </summary>
        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void let_UsedReaders([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList pVal);
        /// <summary>
        /// The tag list is passed in and nothing is returned, so the caller creates the list and
        /// reads results from that same object after the call.
        /// </summary>
        [DispId(0x60020006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Execute([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList newVal);
        /// <summary>
        /// Execute stops adding tags once the list holds this many.
        /// </summary>
        [DispId(0x60020000)]
        int ExpectedCardsCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        /// <summary>
        /// Get-only: the standards are changed on the returned object, not by assigning a new one.
        /// </summary>
        [DispId(0x60020001)]
        IXID_UseStandards ExpectedCardsStandards
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Shares its DispId with let_UsedReaders: COM's get, let and set of one property.
        /// </summary>
        [DispId(0x60020003)]
        XID_DevicesList UsedReaders
        {
            // Getter and setter both marshal the list as an interface pointer, as let_UsedReaders
            // does.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
    }

    /// <summary>
    /// Read task with the same shape as the find task minus ExpectedCardsCount: readers come
    /// through UsedReaders and Execute receives the caller's tag list.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    [Guid("E40881E4-6D91-420A-B4DF-337A8A46314F")]
    public interface IXID_SRC_ReadData
    {
        /// <summary>
        /// Here the UsedReaders DispId differs from the one in IXID_SRC_FindCards, so late-bound
        /// callers must look up DispIds per interface instead of reusing numbers across tasks.
        /// </summary>
        [DispId(0x60020001)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void let_UsedReaders([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList pVal);
        [DispId(0x60020004)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Execute([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList newVal);
        [DispId(0x60020000)]
        IXID_UseStandards ExpectedCardsStandards
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Shares its DispId with let_UsedReaders: COM's get, let and set of one property.
        /// </summary>
        [DispId(0x60020001)]
        XID_DevicesList UsedReaders
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
    }

    /// <summary>
    /// Write task: AllDataAsTextString holds the text, UsedReaders the readers, and Execute
    /// receives the tag list.
    /// </summary>
    [Guid("36D69931-0BBE-4F4C-B177-8E79E180BE95")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_SRC_WriteData
    {
        [DispId(0x60020005)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void let_UsedReaders([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList pVal);
        /// <summary>
        /// Execute has a different DispId in each of the three task interfaces, so they are
        /// separate COM members that only share a name.
        /// </summary>
        [DispId(0x6002000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Execute([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList newVal);
        [DispId(0x60020000)]
        IXID_UseStandards ExpectedCardsStandards
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Shares its DispId with let_UsedReaders: COM's get, let and set of one property.
        /// </summary>
        [DispId(0x60020005)]
        XID_DevicesList UsedReaders
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// The text that Execute writes to each tag.
        /// </summary>
        [DispId(0x60020001)]
        string AllDataAsTextString
        {
            // Marshaled as a BSTR both ways: the setter hands the COM object a BSTR made from the
            // managed string, and the getter turns the returned BSTR back into a managed string.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }

    /// <summary>
    /// Reader control: LinkReader and LinkReaders add readers, UnlinkReader and UnlinkAllReaders
    /// remove them, and Beep and Blink each act on the one reader passed in.
    /// </summary>
    [Guid("EC384E9C-5538-4B63-9958-C4FC0E7E30D0")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface IXID_SimpleReadersControl
    {
        [DispId(0x60020008)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LinkReader([In][MarshalAs(UnmanagedType.Interface)] XID_Device Reader);
        [DispId(0x60020009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LinkReaders([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList ReadersList);
        [DispId(0x6002000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlinkReader([In][MarshalAs(UnmanagedType.Interface)] XID_Device Reader);
        [DispId(0x6002000B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlinkAllReaders();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000C)]
        void Beep([In][MarshalAs(UnmanagedType.Interface)] XID_Device Reader);
        [DispId(0x6002000D)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Blink([In][MarshalAs(UnmanagedType.Interface)] XID_Device Reader);
        /// <summary>
        /// Takes a list object and returns nothing, so the caller creates the XID_DevicesList
        /// first, and anything the call reports can only reach the caller through that object.
        /// </summary>
        [DispId(0x6002000E)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DetectReaders([MarshalAs(UnmanagedType.Interface)] XID_DevicesList piDevicesList);
        /// <summary>
        /// Same shape as DetectReaders, plus a vendor name sent as a BSTR.
        /// </summary>
        [DispId(0x6002000F)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DetectVendorReaders([MarshalAs(UnmanagedType.Interface)] XID_DevicesList piDevicesList, [MarshalAs(UnmanagedType.BStr)] string Vendor);
        /// <summary>
        /// The three tag tasks of this control; each works with the readers linked to it.
        /// </summary>
        [DispId(0x60020000)]
        XID_SRC_FindCards FindCards
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Read and write tasks come from get-only properties, like FindCards; a caller configures
        /// the returned objects rather than assigning new ones.
        /// </summary>
        [DispId(0x60020001)]
        XID_SRC_ReadData ReadData
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(0x60020002)]
        XID_SRC_WriteData WriteData
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Hidden interface whose DispIds run 1 through 9, unlike the others here. Only
    /// SelectApplication takes an application ID; the other application calls take none.
    /// </summary>
    [Guid("CC598769-4732-4C32-8E3C-D6F9218BF9DC")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface IXID_SmartControllerFuncs
    {
        /// <summary>
        /// The ID is a byte, so at the type level application IDs range from 0 to 255.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SelectApplication(byte ApplicationID);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        void InitApplication();
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartApplication();
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PauseApplication();
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EraseApplications();
        /// <summary>
        /// Get and Set take the same parameter type and both return void, so for GetApplicationData
        /// the caller supplies the XID_SmartControllerData object that the call works on.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        void GetApplicationData([MarshalAs(UnmanagedType.Interface)] XID_SmartControllerData pApplicationData);
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetApplicationData([MarshalAs(UnmanagedType.Interface)] XID_SmartControllerData pApplicationData);
        /// <summary>
        /// Environment data follows the same pattern as application data: the caller passes in the
        /// object for both get and set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        void GetEnvironmentData([MarshalAs(UnmanagedType.Interface)] XID_SmartControllerData pEnvironmentData);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        void SetEnvironmentData([MarshalAs(UnmanagedType.Interface)] XID_SmartControllerData pEnvironmentData);
    }

    /// <summary>
    /// out_EPCs is one COM property indexed by time slot; since C# cannot declare named properties
    /// with parameters, its getter and setter appear as separate SpecialName methods sharing a
    /// DispId.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("3B54B10B-9FA9-4EFB-88DC-CB81990306BC")]
    [ComImport]
    public interface IXID_Std_EPCFuncs
    {
        /// <summary>
        /// The short index allows time slots from -32768 to 32767 at the type level; which slots
        /// hold values is decided by the object.
        /// </summary>
        [DispId(0x6002000F)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        string get_out_EPCs([In] short TimeSlotIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000F)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [SpecialName]
        void set_out_EPCs([In] short TimeSlotIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        /// <summary>
        /// The three do_ commands take no arguments, so any per-slot data they use or produce
        /// passes through the out_EPCs accessors and not through the calls themselves.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020011)]
        void do_Anticollision();
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020016)]
        void do_WriteBlock();
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x6002001B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_Destroy();
    }

    /// <summary>
    /// UHF interface: in_BlocksAsTextStrings is indexed by block, and do_ReadBlocks and
    /// do_WriteBlocks take no arguments.
    /// </summary>
    [Guid("33ABDFF4-BAC6-440E-BD14-CE530CC460CD")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_EPC_G2C1_UHF
    {
        /// <summary>
        /// Indexed by a byte block index, 0 to 255 at the type level; getter and setter share a
        /// DispId and form one COM property.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x6002000D)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName]
        string get_in_BlocksAsTextStrings([In] byte BlockIndex);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x6002000D)]
        void set_in_BlocksAsTextStrings([In] byte BlockIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000F)]
        void do_Anticollision();
        [DispId(0x60020010)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadBlocks();
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x60020011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_WriteBlocks();
    }

    /// <summary>
    /// Hidden ICode interface: three out_ properties indexed by time slot, a per-slot boolean
    /// in_SelectTimeSlot, and parameterless do_ commands.
    /// </summary>
    [Guid("CF7241B2-10B0-47CC-BE67-D82B6CB3918C")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_ICodeFuncs
    {
        /// <summary>
        /// IDs, text blocks and hex blocks each sit in their own indexed property with its own
        /// DispId; the getter and setter of each pair share a DispId.
        /// </summary>
        [DispId(0x60020013)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_out_IDs([In] short TimeSlotIndex);
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x60020013)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_out_IDs([In] short TimeSlotIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020015)]
        void do_Anticollision();
        [DispId(0x6002001A)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_out_BlocksAsTextString([In] short TimeSlotIndex);
        [DispId(0x6002001A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void set_out_BlocksAsTextString([In] short TimeSlotIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [DispId(0x6002001C)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_out_BlocksAsHexString([In] short TimeSlotIndex);
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002001C)]
        void set_out_BlocksAsHexString([In] short TimeSlotIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        /// <summary>
        /// Neither read command takes arguments or returns data; any results reach the caller only
        /// through the indexed properties of this interface.
        /// </summary>
        [DispId(0x6002001E)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_ReadSelected();
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002001F)]
        void do_ReadUnselected();
        /// <summary>
        /// One boolean per time slot, marshaled as VARIANT_BOOL; the getter and setter here share a
        /// DispId.
        /// </summary>
        [DispId(0x60020020)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_in_SelectTimeSlot([In] short TimeSlotIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020020)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void set_in_SelectTimeSlot([In] short TimeSlotIndex, [In] bool pVal);
        /// <summary>
        /// Like the read commands, these four take no arguments and return nothing.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020026)]
        void do_WriteBlock();
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x60020027)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_EAS();
        [DispId(0x60020028)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_ResetQuietBit();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x60020029)]
        void do_Halt();
    }

    /// <summary>
    /// Unlike IXID_Std_ICodeFuncs, this interface is not hidden, though each of its four commands
    /// is.
    /// </summary>
    [Guid("F73905F7-266A-4FD7-9F31-E368E183D3CF")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_ICodeSLIFuncs
    {
        /// <summary>
        /// Set, reset and lock are separate parameterless calls, not one call with a flag.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x6002000B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_SetEAS();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000C)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ResetEAS();
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000D)]
        void do_LockEAS();
        /// <summary>
        /// Takes no arguments and returns nothing, like the other three commands here.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(0x60020010)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_EASAlarm();
    }
}
