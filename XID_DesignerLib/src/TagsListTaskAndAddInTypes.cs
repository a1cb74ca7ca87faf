/*
 * Declares managed views of COM interfaces and coclasses so .NET code can drive objects whose code
 * lives in a registered COM server. Every member is marked InternalCall and has no body: the
 * runtime forwards each call through the COM object's vtable or IDispatch and marshals the
 * arguments as the MarshalAs attributes direct. Each coclass ties a Guid to the interfaces the
 * object exposes, so creating one with new asks COM for that class, and casting the result to a
 * listed interface queries the same object. The collection types pair IEnumerable with a DispId -4
 * GetEnumerator so foreach can walk the server's enumerator.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace XID_DesignerLib
{
    /// <summary>
    /// Dual interfaces are also called through the vtable, so the member order here must match the
    /// slot order in the server's type library; reordering, adding or removing a member shifts
    /// later calls onto the wrong functions. The Guid identifies the interface to QueryInterface
    /// and must stay as the server registers it.
    /// </summary>
    [ComImport]
    [Guid("F1190071-8A5E-42B3-B2DC-663AB4BCD3F5")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_TagsList : IEnumerable
    {
        /// <summary>
        /// Late-bound callers reach members through IDispatch by DispId, so these numbers must
        /// match the server's. Void members still return an HRESULT underneath; by default a
        /// failure code is turned into a COMException and a success code is dropped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        void Clear();

        /// <summary>
        /// Tag is passed as a COM interface pointer to the tag object; what the list keeps from it
        /// is decided by the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Add([In][MarshalAs(UnmanagedType.Interface)] XID_Tag Tag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743810)]
        void AddTagsList([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743811)]
        void SubstractTagsList([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743812)]
        void CopyTo([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList);

        /// <summary>
        /// vTag goes out as a VARIANT, so any value the interop layer can wrap (an object
        /// reference, a number, a string) can be passed; which kinds the list accepts is decided by
        /// the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743813)]
        void Remove([In][MarshalAs(UnmanagedType.Struct)] object vTag);

        /// <summary>
        /// The first argument is a second list passed by interface pointer, so the call involves
        /// two server objects at once; the tag type is an enum passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743814)]
        void GetTagsByType([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList, [In] XID_eTagType TagType);

        /// <summary>
        /// CompareData is a managed bool, which COM interop marshals as a VARIANT_BOOL by default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743815)]
        void MutualExcludeDuplicates([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList, [In] bool CompareData);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743816)]
        void SortByType();

        /// <summary>
        /// Strings cross as BSTRs that the marshaler allocates for the call and frees afterwards; a
        /// null string arrives as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743817)]
        void SetTextStringToAllTags([In][MarshalAs(UnmanagedType.BStr)] string TextString);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743818)]
        void SetHexStringToAllTags([In][MarshalAs(UnmanagedType.BStr)] string HexString);

        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM slot. The custom marshaler wraps the server's
        /// IEnumVARIANT in a managed IEnumerator, which is what lets foreach run over the list;
        /// this declaration hides the inherited IEnumerable one that has the same signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();

        /// <summary>
        /// SpecialName and the get_ prefix mark this as the getter of a property that takes an
        /// argument, which C# cannot declare by name, so callers invoke it as a plain method with a
        /// tag and get an int back.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743824)]
        int get_GetTagIndex([In][MarshalAs(UnmanagedType.Interface)] XID_Tag Tag);

        /// <summary>
        /// Count exposes only a getter; read it before using the indexer below, whose valid
        /// positions depend on it.
        /// </summary>
        [DispId(2)]
        int Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// The default property: the tag at a position of this list, from 0 to Count - 1.
        /// </summary>
        [DispId(0)]
        XID_Tag this[[In] int Index]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Declared dual and dispatchable with three parameterless members, so the same slot-order rule
    /// as the tags list applies.
    /// </summary>
    [ComImport]
    [Guid("74532CE0-FEBB-4E47-B6D0-57E93C7F9391")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Task
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        void Start();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Pause();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        void Reset();
    }

    /// <summary>
    /// A separate interface from IXID_Task with its own Guid; if an object supports both, casting
    /// between them queries the same COM object.
    /// </summary>
    [ComImport]
    [Guid("27DF1D86-E5DC-4F69-8312-5AA4EA5D8D76")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Task_Beeper
    {
        /// <summary>
        /// Manager crosses as an interface pointer to the server's manager object; DispId 4 must
        /// match the server's numbering even though this interface declares only one member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        void Initialize([In][MarshalAs(UnmanagedType.Interface)] XID_Manager Manager);
    }

    /// <summary>
    /// InterfaceIsIUnknown makes this a vtable-only interface with no IDispatch, so the runtime
    /// calls the slots purely in declaration order and the DispIds play no part in these calls.
    /// Each property contributes a getter slot and then a setter slot, so the six flags occupy
    /// twelve consecutive slots and none of them may be moved.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FNonExtensible)]
    [Guid("4D773E28-DB52-4DC8-AC39-F808E7E387C6")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IXID_UseStandards
    {
        [DispId(1610678272)]
        bool UseICode
        {
            // The getter is declared before the setter here and in each property below, matching
            // the get/put slot pair the server expects.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1610678274)]
        bool UseISO15693
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1610678276)]
        bool UseEPC
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1610678278)]
        bool UseISO14443A
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1610678280)]
        bool UseISO14443B
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1610678282)]
        bool UseEPC_G2C1UHF
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }

    /// <summary>
    /// The same dual vtable rule applies; here the DispIds run from 1 to 5 in declaration order.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("2CEBD2EF-DD67-4A9E-A37A-CF3E7E8D285F")]
    public interface IXID_ZigBeeFuncs
    {
        /// <summary>
        /// DevicesList is passed in as an interface pointer and the method returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        void DetectNetworkDevices([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList DevicesList);

        /// <summary>
        /// Device is passed by interface pointer, so the server receives the same COM object the
        /// caller holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        void SelectNetworkDevice([In][MarshalAs(UnmanagedType.Interface)] XID_Device Device);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        void BeginRetranslation();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        void EndRetranslation();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        void ClearNodesTable();
    }

    /// <summary>
    /// new MifareDESfire_ApplicationsClass() creates the COM object registered under this Guid, and
    /// ClassInterfaceType.None stops an extra class interface from being generated. GetEnumerator
    /// is the only member declared here; it satisfies IEnumerable, so foreach works on the object
    /// directly.
    /// </summary>
    [Guid("96EE027D-7CCF-4024-A5E5-536955AE6BF1")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class MifareDESfire_ApplicationsClass : IXID_MifareDESfire_Applications, MifareDESfire_Applications, IEnumerable
    {
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// A single COM object implements all of the listed interfaces, so a call made through a cast
    /// to any one of them reaches the same instance. It also implements
    /// _IXID_SimpleReadersControlEvents, whose On members appear at the end of the class.
    /// </summary>
    [Guid("F0AE7DA4-CA56-403B-916E-956E3BBC8759")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_1C_AddInClass : ILanguageExtender, XID_1C_AddIn, IInitDone, IPropertyPage, _IXID_SimpleReadersControlEvents
    {
        /// <summary>
        /// The name travels in and out as a BSTR, so the callee may replace the string, and the
        /// caller's variable then holds the new value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RegisterExtensionAs([In][Out][MarshalAs(UnmanagedType.BStr)] ref string bstrExtensionName);

        /// <summary>
        /// Counts and flags come back through ref int parameters rather than return values; because
        /// they are also marked In, the caller's initial value is sent to the server as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetNProps([In][Out] ref int plProps);

        /// <summary>
        /// The number found is returned through plPropNum; the property methods below identify a
        /// property by an int lPropNum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FindProp([In][MarshalAs(UnmanagedType.BStr)] string bstrPropName, [In][Out] ref int plPropNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetPropName([In] int lPropNum, [In] int lPropAlias, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string pbstrPropName);

        /// <summary>
        /// The value comes back as a VARIANT, so its managed type depends on what the server
        /// stores; for example, a BSTR arrives as a string and a VARIANT_BOOL as a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetPropVal([In] int lPropNum, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object pvarPropVal);

        /// <summary>
        /// Although varPropVal is passed by ref, it is marked only In, so the marshaler sends the
        /// VARIANT but does not copy any change back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetPropVal([In] int lPropNum, [In][MarshalAs(UnmanagedType.Struct)] ref object varPropVal);

        /// <summary>
        /// The answer is an int rather than a bool, so the caller must compare it with zero itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsPropReadable([In] int lPropNum, [In][Out] ref int pboolPropRead);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsPropWritable([In] int lPropNum, [In][Out] ref int pboolPropWrite);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetNMethods([In][Out] ref int plMethods);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FindMethod([MarshalAs(UnmanagedType.BStr)] string bstrMethodName, [In][Out] ref int plMethodNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetMethodName([In] int lMethodNum, [In] int lMethodAlias, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string pbstrMethodName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetNParams([In] int lMethodNum, [In][Out] ref int plParams);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetParamDefValue([In] int lMethodNum, [In] int lParamNum, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object pvarParamDefValue);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void HasRetVal([In] int lMethodNum, [In][Out] ref int pboolRetValue);

        /// <summary>
        /// Without MarshalAs, an object array goes as a SAFEARRAY of VARIANTs, which is the default
        /// in COM interop; because it is In only, element changes made by the callee are not copied
        /// back into the managed array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CallAsProc([In] int lMethodNum, [In] ref object[] paParams);

        /// <summary>
        /// The return value comes back through pvarRetValue, which is marked In and Out, while
        /// paParams stays In only, as in CallAsProc.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CallAsFunc([In] int lMethodNum, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object pvarRetValue, [In] ref object[] paParams);

        /// <summary>
        /// pConnection crosses as an IDispatch pointer, so any object that implements IDispatch can
        /// be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In][MarshalAs(UnmanagedType.IDispatch)] object pConnection);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Done();

        /// <summary>
        /// pInfo is an array passed by ref in both directions, so after the call the caller's
        /// variable refers to whatever array the callee returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetInfo([In][Out] ref object[] pInfo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetPageSite([In][MarshalAs(UnmanagedType.Interface)] IPropertyPageSite pPageSite);

        /// <summary>
        /// ComAliasName only records the type-library alias of the handle type; the handle travels
        /// as a _RemotableHandle struct by reference, the rectangle also goes by reference, and the
        /// modal flag is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Activate([In][ComAliasName("XID_DesignerLib.wireHWND")] ref _RemotableHandle hWndParent, [In] ref tagRECT pRect, [In] int bModal);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deactivate();

        /// <summary>
        /// Being out, nothing is sent in; the callee fills the struct.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetPageInfo(out tagPROPPAGEINFO pPageInfo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetObjects([In] uint cObjects, [In][MarshalAs(UnmanagedType.IUnknown)] ref object ppUnk);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Show([In] uint nCmdShow);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Move([In] ref tagRECT pRect);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsPageDirty();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Apply();

        /// <summary>
        /// The help directory goes as a null-terminated UTF-16 string (LPWStr) rather than as a
        /// BSTR like the other strings here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Help([In][MarshalAs(UnmanagedType.LPWStr)] string pszHelpDir);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void TranslateAccelerator([In] ref tagMSG pMsg);

        /// <summary>
        /// The tags list arrives by interface pointer together with a bool flag, which is marshaled
        /// as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnTagEvent([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList, [In] bool IsInserted);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnSessionPaused();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnSessionStopped();

        /// <summary>
        /// Each activation callback receives the UID as a BSTR string, with one method for each
        /// standard.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnActivateISO14443A([In][MarshalAs(UnmanagedType.BStr)] string bstrUID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnActivateISO14443B([In][MarshalAs(UnmanagedType.BStr)] string bstrUID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnActivateISO15693([In][MarshalAs(UnmanagedType.BStr)] string bstrUID);
    }

    /// <summary>
    /// get_ and set_ share DispId 1610743821 because they are the read and write halves of one
    /// indexed property, told apart by the invoke kind. FHidden hides members from type-library
    /// browsers but not from calls.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("9906AACF-49E0-4DD3-AC68-C51531D6F09E")]
    [ClassInterface(ClassInterfaceType.None)]
    public class Std_EPC_G2C1_UHFClass : IXID_Std_EPC_G2C1_UHF, Std_EPC_G2C1_UHF
    {
        /// <summary>
        /// BlockIndex is a byte, so only indices from 0 to 255 can be expressed; which of them are
        /// valid is decided by the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [SpecialName]
        [DispId(1610743821)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_in_BlocksAsTextStrings([In] byte BlockIndex);

        /// <summary>
        /// The index comes first and the new text (a BSTR) last, the argument order COM uses for a
        /// property put.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(1610743821)]
        [SpecialName]
        public virtual extern void set_in_BlocksAsTextStrings([In] byte BlockIndex, [In][MarshalAs(UnmanagedType.BStr)] string pVal);

        /// <summary>
        /// The do_ methods take no arguments and return nothing, and their DispIds run
        /// consecutively from 1610743823 to 1610743825.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(1610743823)]
        public virtual extern void do_Anticollision();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(1610743824)]
        public virtual extern void do_ReadBlocks();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(1610743825)]
        public virtual extern void do_WriteBlocks();
    }

    /// <summary>
    /// Casting an instance to IXID_MifareDESfire_Application or MifareDESfire_Application queries
    /// the same COM object; the four methods declared here all take no arguments.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("68D295E8-D049-42B0-A0D6-E9407231267B")]
    [ClassInterface(ClassInterfaceType.None)]
    public class MifareDESfire_ApplicationClass : IXID_MifareDESfire_Application, MifareDESfire_Application
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743812)]
        public virtual extern void Delete();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743813)]
        public virtual extern void Select();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743814)]
        public virtual extern void CommitTransaction();

        [DispId(1610743815)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AbortTransaction();
    }

    /// <summary>
    /// Delete uses the same DispId as the Delete of MifareDESfire_ApplicationClass, but the two are
    /// distinct classes with their own Guids, so the number is meaningful only within each one.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("60FD4FCB-2E27-497C-8F05-B5AA4D1B0F51")]
    [ClassInterface(ClassInterfaceType.None)]
    public class MifareDESfire_FileClass : IXID_MifareDESfire_File, MifareDESfire_File
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743812)]
        public virtual extern void Delete();
    }

    /// <summary>
    /// Follows the same enumerable coclass pattern as the applications collection: DispId -4 and
    /// the custom marshaler let foreach walk the server's files.
    /// </summary>
    [Guid("93C20F3F-3347-48E1-90FD-B20E4FC281E6")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class MifareDESfire_FilesClass : IXID_MifareDESfire_Files, MifareDESfire_Files, IEnumerable
    {
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Follows the same enumerable coclass pattern again; instances come from the COM class
    /// registered under this Guid.
    /// </summary>
    [Guid("DAB4A767-7D4B-416F-9148-2D1EA7044D0E")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class MifareDESfire_DFNamesClass : IXID_MifareDESfire_DFNames, MifareDESfire_DFNames, IEnumerable
    {
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
    }
}
