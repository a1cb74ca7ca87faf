/*
 * Declares managed wrappers for the COM classes of the XID_DesignerLib type library; there is no
 * managed logic or state. Every member is an extern InternalCall declaration, so each call goes
 * through the runtime to the COM object, and a failing HRESULT comes back as an exception.
 * XID_DevicesListClass objects connect the other classes: XID_ManagerClass and
 * XID_SimpleReadersControlClass fill caller-supplied lists, and the control, complex-function and
 * search classes take lists as their device sets. XID_SimpleReadersControlClass gives access to
 * the find, read and write search objects, and each of those takes a tags list in Execute.
 */
namespace XID_DesignerLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System;
    
    /// <summary>
    /// Creatable wrapper: `new` asks COM for the object whose CLSID is the Guid above.
    /// ClassInterfaceType.None means no class interface is generated, so callers reach the object
    /// through the four listed interfaces, and a cast to one of them performs a QueryInterface on
    /// the same instance. The interfaces group property reading and writing, profile registration,
    /// a buffered event queue and a status line.
    /// </summary>
    [Guid("CC929D65-12C0-4417-899B-E4776FEABA99")]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_1C_AddInConnectionClass : IPropertyProfile, XID_1C_AddInConnection, IAsyncEvent, IStatusLine
    {
        /// <summary>
        /// The result comes back only through pVar, which is marshalled as a VARIANT. varType is
        /// passed as a raw unsigned number. The property name goes as LPWStr, a plain
        /// wide-character pointer, not as the BSTR used by the other string methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoteRead([In()] [MarshalAs(UnmanagedType.LPWStr)] string pszPropName, [MarshalAs(UnmanagedType.Struct)] out object pVar, [In()] [MarshalAs(UnmanagedType.Interface)] IErrorLog pErrorLog, [In()] uint varType, [In()] [MarshalAs(UnmanagedType.IUnknown)] object pUnkObj);
        
        /// <summary>
        /// Because pVar is ref, the VARIANT goes in by reference, and whatever the COM side leaves
        /// in it is copied back into the caller's variable after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Write([In()] [MarshalAs(UnmanagedType.LPWStr)] string pszPropName, [In()] [MarshalAs(UnmanagedType.Struct)] ref object pVar);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RegisterProfileAs([MarshalAs(UnmanagedType.BStr)] string bstrProfileName);
        
        /// <summary>
        /// SetEventBufferDepth takes the depth by value. GetEventBufferDepth below returns the
        /// depth through its ref argument instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetEventBufferDepth(int lDepth);
        
        /// <summary>
        /// The depth comes back through a ref parameter rather than a return value, so C# requires
        /// the caller to initialise the variable first, for example `int d = 0;
        /// GetEventBufferDepth(ref d);`. The call then overwrites d.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetEventBufferDepth(ref int plDepth);
        
        /// <summary>
        /// All three arguments are BSTR strings in the order source, message, data. Swapping them
        /// still compiles, so argument order has to be checked by hand.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ExternalEvent([MarshalAs(UnmanagedType.BStr)] string bstrSource, [MarshalAs(UnmanagedType.BStr)] string bstrMessage, [MarshalAs(UnmanagedType.BStr)] string bstrData);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CleanBuffer();
        
        /// <summary>
        /// Takes the status text as a BSTR. ResetStatusLine below takes no argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetStatusLine([MarshalAs(UnmanagedType.BStr)] string bstrStatusLine);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ResetStatusLine();
    }
    
    /// <summary>
    /// This class has no FCanCreate flag, unlike most classes here. All four of its members are
    /// marked FNonBrowsable, which hides them from type-library browsers but leaves them callable.
    /// Their DispIds are the numbers late-bound IDispatch callers use, so they must match the COM
    /// type exactly.
    /// </summary>
    [Guid("6F11AC9A-05D3-4228-BB15-19A35DD40432")]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_ComplexFuncsClass : IXID_ComplexFuncs, XID_ComplexFuncs
    {
        /// <summary>
        /// Takes a whole devices list as an In interface pointer. The caller keeps its reference,
        /// and the call cannot replace it.
        /// </summary>
        [DispId(0x60020003)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void let_Readers([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList pVal);
        
        [DispId(0x60020006)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void let_Tags([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_TagsList pVal);
        
        /// <summary>
        /// Neither this method nor do_ReadDataFromCards takes arguments or returns a value. A COM
        /// failure appears only as the exception the runtime raises from the HRESULT.
        /// </summary>
        [DispId(0x6002000B)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void do_FullAnticollision();
        
        [DispId(0x6002000C)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void do_ReadDataFromCards();
    }
    
    /// <summary>
    /// ComSourceInterfaces names the event interface by its full name. The string format is a
    /// null-separated list ended by a double null, which is why the literal ends in two "\0".
    /// Adding or removing a handler on the _IXID_ComplexFuncsEvents_Event events connects or
    /// disconnects a sink on the COM object's connection point.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("C1700218-807A-4F81-AC39-AC7B3CB9E232")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("XID_DesignerLib._IXID_ComplexFuncsEvents\0\0")]
    [ComImport()]
    public class XID_ControlXClass : IXID_ControlX, XID_ControlX, _IXID_ComplexFuncsEvents_Event, IInitDone
    {
        /// <summary>
        /// Takes one device. LinkDevice and UnlinkDevice, which follow, take no arguments.
        /// </summary>
        [DispId(0x60020006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SelectDevice([MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_Device Device);
        
        [DispId(0x60020007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LinkDevice();
        
        [DispId(0x60020008)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void UnlinkDevice();
        
        /// <summary>
        /// The list counterpart of LinkDevice, taking a whole devices list in one call.
        /// UnlinkAllDevices takes nothing.
        /// </summary>
        [DispId(0x60020009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LinkDevices([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList DevicesList);
        
        [DispId(0x6002000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void UnlinkAllDevices();
        
        /// <summary>
        /// Read-only property. Each get is a separate COM call that returns an interface pointer
        /// wrapped for .NET.
        /// </summary>
        [DispId(0x60020000)]
        public virtual extern IXID_QueryDevices QueryDevices { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        /// <summary>
        /// The connection object is marshalled as IDispatch, so whatever is passed has to be
        /// reachable through IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In()] [MarshalAs(UnmanagedType.IDispatch)] object pConnection);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Done();
        
        /// <summary>
        /// pInfo is In/Out and by reference, so the object array travels as a SAFEARRAY of VARIANTs
        /// in both directions. The callee can hand back a different array, and the caller's
        /// variable is then replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetInfo([In()] [Out()] ref object[] pInfo);
    }

    /// <summary>
    /// Creatable device wrapper with three read-only string properties (DispIds 1 to 3) and
    /// CloneFrom (DispId 8). Each property read is its own COM call returning a BSTR converted to a
    /// new .NET string.
    /// </summary>
    [Guid("61D3199F-9735-4388-9057-DF1DD5CE746D")]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_DeviceClass : IXID_Device, XID_Device
    {
        /// <summary>
        /// Takes the source device as an interface pointer and returns nothing.
        /// </summary>
        [DispId(0x8)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CloneFrom([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_Device Device);
        
        [DispId(0x1)]
        public virtual extern string Model { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        
        [DispId(0x2)]
        public virtual extern string ID { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        
        [DispId(0x3)]
        public virtual extern string Port { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    }
    
    /// <summary>
    /// Implementing IEnumerable lets `foreach` walk the list. The COM enumerator comes from
    /// GetEnumerator and is converted for .NET. Count and the indexes are 16-bit shorts, so
    /// positions are limited to the range -32768 to 32767.
    /// </summary>
    [Guid("1CFF9CB1-AB0E-4B91-8251-E9E1CF83F314")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_DevicesListClass : IXID_DevicesList, XID_DevicesList, System.Collections.IEnumerable
    {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Add([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_Device Device);
        
        /// <summary>
        /// Takes a whole list in one call, whereas Add above takes a single device.
        /// </summary>
        [DispId(0x60020001)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddDevicesList([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList DevicesList);
        
        /// <summary>
        /// Removes by 16-bit position, not by device. get_GetDeviceIndex turns a device into such a
        /// position.
        /// </summary>
        [DispId(0x60020002)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Remove([In()] short Index);
        
        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CopyTo([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList DevicesList);
        
        /// <summary>
        /// DispId -4 is the standard COM new-enumerator member. The custom marshaler wraps the
        /// IEnumVARIANT the COM side returns as a .NET IEnumerator, which is what makes `foreach`
        /// over this class work.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// Returns nothing and takes the target list as an In interface pointer. The caller
        /// therefore has to create the list object beforehand, and the call cannot swap it for
        /// another.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetReaders([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList pVal);
        
        /// <summary>
        /// Same pattern as GetReaders, with the wanted XID_eDeviceClass value as a second argument.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetDevicesByClass([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList pVal, [In()] XID_DesignerLib.XID_eDeviceClass DeviceClass);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Clear();
        
        /// <summary>
        /// Looks up a device by a 16-bit number through DispId 6 and is FNonBrowsable. This is a
        /// separate dispatch member from the indexer, which is DispId 0.
        /// </summary>
        [DispId(6)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern XID_DesignerLib.XID_Device get_DeviceByLibIndex([In()] short iDev);
        
        /// <summary>
        /// Returns a short, the same width as Count and the indexer's Index.
        /// </summary>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern short get_GetDeviceIndex([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_Device Device);
        
        [DispId(2)]
        public virtual extern short Count { [MethodImpl(MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// DispId 0 makes this the default member, so late-bound callers can write list(i). In C#,
        /// the indexer `list[i]` reaches the same member.
        /// </summary>
        [DispId(0)]
        public virtual extern XID_DesignerLib.XID_Device this[[In()] short Index] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
    
    /// <summary>
    /// Creatable wrapper with a single member that returns an address string for a 16-bit index.
    /// </summary>
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("A7941D69-68D9-4962-8A6D-A2A8BCFC3C60")]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_ExistingManagersClass : IXID_ExistingManagers, XID_ExistingManagers
    {
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string get_ManagerAddress([In()] short Index);
    }

    /// <summary>
    /// Raises _IXID_ManagerEvents through the same connection-point mechanism as the other event
    /// sources here. It also implements IXID_Task, whose Start, Pause and Reset are declared below
    /// without DispId attributes.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComSourceInterfaces("XID_DesignerLib._IXID_ManagerEvents\0\0")]
    [ComImport()]
    [Guid("7EC51798-270C-40C9-8AFA-7E8EBD8D2AC1")]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_ManagerClass : IXID_Manager, XID_Manager, _IXID_ManagerEvents_Event, IXID_Task
    {
        /// <summary>
        /// Takes no filter. DetectVendorDevices below narrows the search by a vendor string.
        /// </summary>
        [DispId(0x60020002)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DetectDevices();
        
        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DetectVendorDevices([In()] [MarshalAs(UnmanagedType.BStr)] string Vendor);
        
        /// <summary>
        /// The parameter has no explicit [In], but interface references marshal In by default. The
        /// caller supplies an existing list object, which stays the same reference after the call.
        /// </summary>
        [DispId(0x60020004)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetDevices([MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList piDevicesList);
        
        /// <summary>
        /// FNonBrowsable, with DispId 2, so it sits outside the 0x6002xxxx range used by the other
        /// methods here.
        /// </summary>
        [DispId(2)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Initialize();
        
        /// <summary>
        /// Start, Pause and Reset take no arguments and come from the IXID_Task interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Start();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Pause();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Reset();
    }
    
    /// <summary>
    /// Creatable wrapper with one method that adds an address as an IP string and a port.
    /// </summary>
    [Guid("9234502C-99DF-4D3C-94BC-EEE9112C3AC0")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class XID_MgrsAddressListClass : IXID_MgrsAddressList, XID_MgrsAddressList
    {
        /// <summary>
        /// Port is a C# short, so it stops at 32767. A port such as 50000 fits only through an
        /// unchecked cast, `unchecked((short)50000)`, which gives -15536 with the same 16 bits.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddAddress([MarshalAs(UnmanagedType.BStr)] string IP, short Port);
    }
    
    /// <summary>
    /// Not marked FCanCreate. All seven members take no arguments, return nothing, are
    /// FNonBrowsable and use consecutive DispIds from 0x60020015 to 0x6002001B.
    /// </summary>
    [Guid("4C785905-2E00-4076-A377-87F6FEF97150")]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_ReaderFuncsClass : IXID_ReaderFuncs, XID_ReaderFuncs
    {
        [DispId(0x60020015)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void do_DetectAntennas();
        
        [DispId(0x60020016)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void do_ResetRF();
        
        /// <summary>
        /// do_RF_ON and do_RF_OFF below are separate dispatch members with adjacent DispIds.
        /// </summary>
        [DispId(0x60020017)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void do_RF_ON();
        
        [DispId(0x60020018)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void do_RF_OFF();
        
        [DispId(0x60020019)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void do_GetKeysState();
        
        [DispId(0x6002001A)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void do_SetSignalState();
        
        [DispId(0x6002001B)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void do_GetNoiseFactor();
    }

    /// <summary>
    /// Creatable wrapper that takes a reader list through let_UsedReaders and has session methods
    /// to start, pause and reset.
    /// </summary>
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("F85C8233-76EE-4686-AFAD-F55944953171")]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_SRC_AutoSearchClass : IXID_SRC_AutoSearch, XID_SRC_AutoSearch
    {
        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void let_UsedReaders([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList pVal);
        
        [DispId(0x6002000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void StartSession();
        
        /// <summary>
        /// The default of true is compiled into each caller, so `PauseSession()` sends true.
        /// ResetSession below follows the same rule with WaitForFullStop.
        /// </summary>
        [DispId(0x6002000B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PauseSession([In()] bool WaitForFullPause = true);
        
        [DispId(0x6002000C)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ResetSession([In()] bool WaitForFullStop = true);
    }
    
    /// <summary>
    /// let_UsedReaders and the UsedReaders property share DispId 0x60020003. Late-bound calls to
    /// either therefore reach the same dispatch member.
    /// </summary>
    [Guid("64B4B31E-F1FB-429F-ABC4-C0669CDDFAF8")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class XID_SRC_FindCardsClass : IXID_SRC_FindCards, XID_SRC_FindCards
    {
        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void let_UsedReaders([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList pVal);
        
        /// <summary>
        /// Takes the tags list as an In interface pointer and returns nothing.
        /// </summary>
        [DispId(0x60020006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Execute([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_TagsList newVal);
        
        /// <summary>
        /// Read/write int property. Every get and every set is its own COM call, so reading it
        /// twice makes two round trips.
        /// </summary>
        [DispId(0x60020000)]
        public virtual extern int ExpectedCardsCount { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In()] set; }
        
        /// <summary>
        /// Get-only. Each read returns an interface pointer from the COM object.
        /// </summary>
        [DispId(0x60020001)]
        public virtual extern IXID_UseStandards ExpectedCardsStandards { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(0x60020003)]
        public virtual extern XID_DesignerLib.XID_DevicesList UsedReaders { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In()] [param: MarshalAs(UnmanagedType.Interface)] set; }
    }

    /// <summary>
    /// Same shape as XID_SRC_FindCardsClass but without ExpectedCardsCount. Here let_UsedReaders
    /// and UsedReaders share DispId 0x60020001.
    /// </summary>
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("933C9C38-7E53-4E8F-9879-99D0DC5BC349")]
    [ClassInterface(ClassInterfaceType.None)]
    public class XID_SRC_ReadDataClass : IXID_SRC_ReadData, XID_SRC_ReadData
    {
        [DispId(0x60020001)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void let_UsedReaders([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList pVal);
        
        [DispId(0x60020004)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Execute([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_TagsList newVal);
        
        [DispId(0x60020000)]
        public virtual extern IXID_UseStandards ExpectedCardsStandards { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(0x60020001)]
        public virtual extern XID_DesignerLib.XID_DevicesList UsedReaders { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In()] [param: MarshalAs(UnmanagedType.Interface)] set; }
    }
    
    /// <summary>
    /// Same pattern again, with let_UsedReaders and UsedReaders sharing DispId 0x60020005. It adds
    /// the AllDataAsTextString property on DispId 0x60020001.
    /// </summary>
    [Guid("77474772-439C-4BE3-A961-F3C4583CC47D")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class XID_SRC_WriteDataClass : IXID_SRC_WriteData, XID_SRC_WriteData
    {
        [DispId(0x60020005)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void let_UsedReaders([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList pVal);
        
        [DispId(0x6002000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Execute([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_TagsList newVal);
        
        [DispId(0x60020000)]
        public virtual extern IXID_UseStandards ExpectedCardsStandards { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(0x60020005)]
        public virtual extern XID_DesignerLib.XID_DevicesList UsedReaders { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In()] [param: MarshalAs(UnmanagedType.Interface)] set; }
        
        /// <summary>
        /// Read/write string carried as a BSTR in both directions. Every access is a separate COM
        /// call.
        /// </summary>
        [DispId(0x60020001)]
        public virtual extern string AllDataAsTextString { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In()] [param: MarshalAs(UnmanagedType.BStr)] set; }
    }

    /// <summary>
    /// Raises _IXID_SimpleReadersControlEvents and implements IInitDone with the same Init, Done
    /// and GetInfo signatures as XID_ControlXClass. Its three get-only properties return the find,
    /// read and write search objects declared above.
    /// </summary>
    [ComSourceInterfaces("XID_DesignerLib._IXID_SimpleReadersControlEvents\0\0")]
    [Guid("738A49F2-C4CC-4CE3-B522-680299D52669")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class XID_SimpleReadersControlClass : IXID_SimpleReadersControl, XID_SimpleReadersControl, _IXID_SimpleReadersControlEvents_Event, IInitDone
    {
        /// <summary>
        /// Links a single reader. LinkReaders takes a list, and UnlinkReader and UnlinkAllReaders
        /// undo the links.
        /// </summary>
        [DispId(0x60020008)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LinkReader([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_Device Reader);
        
        [DispId(0x60020009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LinkReaders([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList ReadersList);
        
        [DispId(0x6002000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void UnlinkReader([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_Device Reader);
        
        [DispId(0x6002000B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void UnlinkAllReaders();
        
        /// <summary>
        /// Beep and Blink below each target one reader passed as an interface pointer.
        /// </summary>
        [DispId(0x6002000C)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Beep([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_Device Reader);
        
        [DispId(0x6002000D)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Blink([In()] [MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_Device Reader);
        
        /// <summary>
        /// Like XID_ManagerClass.GetDevices, takes an existing list object supplied by the caller.
        /// DetectVendorReaders adds a vendor string.
        /// </summary>
        [DispId(0x6002000E)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DetectReaders([MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList piDevicesList);
        
        [DispId(0x6002000F)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DetectVendorReaders([MarshalAs(UnmanagedType.Interface)] XID_DesignerLib.XID_DevicesList piDevicesList, [MarshalAs(UnmanagedType.BStr)] string Vendor);
        
        /// <summary>
        /// FindCards, ReadData and WriteData are get-only, and each read is a COM call returning an
        /// interface pointer.
        /// </summary>
        [DispId(0x60020000)]
        public virtual extern XID_DesignerLib.XID_SRC_FindCards FindCards { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(0x60020001)]
        public virtual extern XID_DesignerLib.XID_SRC_ReadData ReadData { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(0x60020002)]
        public virtual extern XID_DesignerLib.XID_SRC_WriteData WriteData { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        /// <summary>
        /// The connection is marshalled as IDispatch. GetInfo's array is In/Out by reference as a
        /// SAFEARRAY of VARIANTs, so the caller's variable can be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In()] [MarshalAs(UnmanagedType.IDispatch)] object pConnection);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Done();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetInfo([In()] [Out()] ref object[] pInfo);
    }
}
