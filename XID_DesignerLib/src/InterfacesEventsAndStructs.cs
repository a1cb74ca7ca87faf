/*
 * Declares the managed side of a COM type library so that C# code can create the native reader
 * components and call them. Coclass interfaces pair a creatable class with its default interface.
 * Dual interfaces can be called early-bound through vtable slots or late-bound by DispId, while
 * IUnknown-only interfaces are reached strictly by slot order. Devices travel as interface
 * pointers: several list and manager methods take a caller's XID_DevicesList, and the controller
 * takes an XID_Device or a list and exposes signal settings through a chain of getters. Dispatch
 * event interfaces, their delegate types, and interop structs and enums complete the signatures.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace XID_DesignerLib
{
    /// <summary>
    /// Coclass interfaces: each names a class's default interface, so that code can write
    /// `new X()` and the compiler creates the class given by CoClass.
    /// </summary>
    [ComImport]
    [Guid("AD957BE1-9BDE-4550-962A-79261B1EF3A8")]
    [CoClass(typeof(BV_RF_FEIG_BRMClass))]
    public interface BV_RF_FEIG_BRM : IXID_BV_RF_FEIG_BRM
    {
    }

    /// <summary>
    /// The GUID matches IXID_MifareDESfire_Application, the interface this extends, so a cast to
    /// either type asks COM for the same IID. The pairing also lets `new
    /// MifareDESfire_Application()` compile to creating MifareDESfire_ApplicationClass.
    /// </summary>
    [ComImport]
    [Guid("72B874AD-6C5F-43D4-AEA9-B8983B66035A")]
    [CoClass(typeof(MifareDESfire_ApplicationClass))]
    public interface MifareDESfire_Application : IXID_MifareDESfire_Application
    {
    }

    [ComImport]
    [Guid("18331DE5-9966-4720-9AA5-38B44C52A00A")]
    [CoClass(typeof(MifareDESfire_ApplicationsClass))]
    public interface MifareDESfire_Applications : IXID_MifareDESfire_Applications
    {
    }

    [ComImport]
    [Guid("AB8C90CF-9F69-460F-83E6-CB1B70DDA1FE")]
    [CoClass(typeof(MifareDESfire_DFNamesClass))]
    public interface MifareDESfire_DFNames : IXID_MifareDESfire_DFNames
    {
    }

    [ComImport]
    [Guid("A542CDB9-A4A6-4A65-8E70-92ACD3AB8E7F")]
    [CoClass(typeof(MifareDESfire_FileClass))]
    public interface MifareDESfire_File : IXID_MifareDESfire_File
    {
    }

    [ComImport]
    [Guid("B043EF2A-D6FE-47EC-B29F-62741E777395")]
    [CoClass(typeof(MifareDESfire_FilesClass))]
    public interface MifareDESfire_Files : IXID_MifareDESfire_Files
    {
    }

    [ComImport]
    [Guid("33ABDFF4-BAC6-440E-BD14-CE530CC460CD")]
    [CoClass(typeof(Std_EPC_G2C1_UHFClass))]
    public interface Std_EPC_G2C1_UHF : IXID_Std_EPC_G2C1_UHF
    {
    }

    /// <summary>
    /// Unlike the dual pairs around it, this coclass interface extends an IUnknown-only interface
    /// and shares its GUID AB634003. An object created with `new XID_1C_AddIn()` is therefore
    /// driven purely by ILanguageExtender's vtable order, with no DispIds to fall back on.
    /// </summary>
    [ComImport]
    [Guid("AB634003-F13D-11D0-A459-004095E1DAEA")]
    [CoClass(typeof(XID_1C_AddInClass))]
    public interface XID_1C_AddIn : ILanguageExtender
    {
    }

    /// <summary>
    /// Pairs with IPropertyProfile under the same GUID AB634002, so that profile interface is the
    /// default one the created connection object answers to.
    /// </summary>
    [ComImport]
    [Guid("AB634002-F13D-11D0-A459-004095E1DAEA")]
    [CoClass(typeof(XID_1C_AddInConnectionClass))]
    public interface XID_1C_AddInConnection : IPropertyProfile
    {
    }

    [ComImport]
    [Guid("0675A000-B450-4961-8C53-0F274DD7D1F9")]
    [CoClass(typeof(XID_ComplexFuncsClass))]
    public interface XID_ComplexFuncs : IXID_ComplexFuncs
    {
    }

    [ComImport]
    [Guid("6DBEE42B-0991-45F5-A929-7A7FE952AF2A")]
    [CoClass(typeof(XID_ControlXClass))]
    public interface XID_ControlX : IXID_ControlX
    {
    }

    [ComImport]
    [Guid("953E4B19-B27F-41E8-90E6-EFFE51FA4D0C")]
    [CoClass(typeof(XID_DeviceClass))]
    public interface XID_Device : IXID_Device
    {
    }

    [ComImport]
    [Guid("CF99E663-D507-4BD5-AA35-723F30B0EB1E")]
    [CoClass(typeof(XID_DevicesListClass))]
    public interface XID_DevicesList : IXID_DevicesList
    {
    }

    [ComImport]
    [Guid("1EFE5AD6-F17E-4AD5-B5A8-F57A5E3E4543")]
    [CoClass(typeof(XID_ExistingManagersClass))]
    public interface XID_ExistingManagers : IXID_ExistingManagers
    {
    }

    [ComImport]
    [Guid("7D9C646B-CC35-413F-9248-0CC145C66C77")]
    [CoClass(typeof(XID_ManagerClass))]
    public interface XID_Manager : IXID_Manager
    {
    }

    [ComImport]
    [Guid("79372424-AE4B-4F6C-B5E7-4BEF204A23DC")]
    [CoClass(typeof(XID_MgrsAddressListClass))]
    public interface XID_MgrsAddressList : IXID_MgrsAddressList
    {
    }

    [ComImport]
    [Guid("13EE5287-38E7-49B3-8E1E-8419EAF13627")]
    [CoClass(typeof(XID_ReaderFuncsClass))]
    public interface XID_ReaderFuncs : IXID_ReaderFuncs
    {
    }

    [ComImport]
    [Guid("1C2CD542-3135-488C-ADCC-8D929B83E305")]
    [CoClass(typeof(XID_SRC_AutoSearchClass))]
    public interface XID_SRC_AutoSearch : IXID_SRC_AutoSearch
    {
    }

    [ComImport]
    [Guid("070EEADD-E52E-4BBB-B37E-18085509E313")]
    [CoClass(typeof(XID_SRC_FindCardsClass))]
    public interface XID_SRC_FindCards : IXID_SRC_FindCards
    {
    }

    [ComImport]
    [Guid("E40881E4-6D91-420A-B4DF-337A8A46314F")]
    [CoClass(typeof(XID_SRC_ReadDataClass))]
    public interface XID_SRC_ReadData : IXID_SRC_ReadData
    {
    }

    [ComImport]
    [Guid("36D69931-0BBE-4F4C-B177-8E79E180BE95")]
    [CoClass(typeof(XID_SRC_WriteDataClass))]
    public interface XID_SRC_WriteData : IXID_SRC_WriteData
    {
    }

    [ComImport]
    [Guid("EC384E9C-5538-4B63-9958-C4FC0E7E30D0")]
    [CoClass(typeof(XID_SimpleReadersControlClass))]
    public interface XID_SimpleReadersControl : IXID_SimpleReadersControl
    {
    }

    [ComImport]
    [Guid("CC598769-4732-4C32-8E3C-D6F9218BF9DC")]
    [CoClass(typeof(XID_SmartControllerFuncsClass))]
    public interface XID_SmartControllerFuncs : IXID_SmartControllerFuncs
    {
    }

    [ComImport]
    [Guid("3B54B10B-9FA9-4EFB-88DC-CB81990306BC")]
    [CoClass(typeof(XID_Std_EPCFuncsClass))]
    public interface XID_Std_EPCFuncs : IXID_Std_EPCFuncs
    {
    }

    [ComImport]
    [Guid("CF7241B2-10B0-47CC-BE67-D82B6CB3918C")]
    [CoClass(typeof(XID_Std_ICodeFuncsClass))]
    public interface XID_Std_ICodeFuncs : IXID_Std_ICodeFuncs
    {
    }

    [ComImport]
    [Guid("F73905F7-266A-4FD7-9F31-E368E183D3CF")]
    [CoClass(typeof(XID_Std_ICodeSLIFuncsClass))]
    public interface XID_Std_ICodeSLIFuncs : IXID_Std_ICodeSLIFuncs
    {
    }

    [ComImport]
    [Guid("F64291BD-DCA6-4703-A3D2-04ADF58A93DC")]
    [CoClass(typeof(XID_Std_ICodeUIDFuncsClass))]
    public interface XID_Std_ICodeUIDFuncs : IXID_Std_ICodeUIDFuncs
    {
    }

    [ComImport]
    [Guid("DF984F9B-C877-4846-9864-A4FCDFE43571")]
    [CoClass(typeof(XID_Std_ISO14443AFuncsClass))]
    public interface XID_Std_ISO14443AFuncs : IXID_Std_ISO14443AFuncs
    {
    }

    [ComImport]
    [Guid("1C0C70F2-51B8-4736-8DC5-8CDB212A86E5")]
    [CoClass(typeof(XID_Std_ISO14443BFuncsClass))]
    public interface XID_Std_ISO14443BFuncs : IXID_Std_ISO14443BFuncs
    {
    }

    [ComImport]
    [Guid("3E1F0CFD-ADCE-4F84-A8D2-2F4D9BB07A69")]
    [CoClass(typeof(XID_Std_ISO15693FuncsClass))]
    public interface XID_Std_ISO15693Funcs : IXID_Std_ISO15693Funcs
    {
    }

    [ComImport]
    [Guid("C8706867-F3AE-409E-9670-0BFA67098550")]
    [CoClass(typeof(XID_Std_MifareDESfire_FuncsClass))]
    public interface XID_Std_MifareDESfire_Funcs : IXID_Std_MifareDESfire_Funcs
    {
    }

    [ComImport]
    [Guid("8EC35A74-09CC-4EE7-BA6D-2471254E3822")]
    [CoClass(typeof(XID_Std_MifareFuncsClass))]
    public interface XID_Std_MifareFuncs : IXID_Std_MifareFuncs
    {
    }

    [ComImport]
    [Guid("D1CE1F59-E97C-4630-9F63-E0DB874CD9E5")]
    [CoClass(typeof(XID_Std_MifareULFuncsClass))]
    public interface XID_Std_MifareULFuncs : IXID_Std_MifareULFuncs
    {
    }

    [ComImport]
    [Guid("A80CB14F-7856-4C0D-9729-236650965543")]
    [CoClass(typeof(XID_TagClass))]
    public interface XID_Tag : IXID_Tag
    {
    }

    [ComImport]
    [Guid("F1190071-8A5E-42B3-B2DC-663AB4BCD3F5")]
    [CoClass(typeof(XID_TagsListClass))]
    public interface XID_TagsList : IXID_TagsList
    {
    }

    [ComImport]
    [Guid("27DF1D86-E5DC-4F69-8312-5AA4EA5D8D76")]
    [CoClass(typeof(XID_Task_BeeperClass))]
    public interface XID_Task_Beeper : IXID_Task_Beeper
    {
    }

    [ComImport]
    [Guid("2CEBD2EF-DD67-4A9E-A37A-CF3E7E8D285F")]
    [CoClass(typeof(XID_ZigBeeFuncsClass))]
    public interface XID_ZigBeeFuncs : IXID_ZigBeeFuncs
    {
    }

    /// <summary>
    /// With no InterfaceType attribute, the runtime treats this as InterfaceIsDual. Early-bound
    /// calls use vtable slots following IDispatch's, in declaration order, and late-bound callers
    /// use the DispIds. The class BV_RF_FEIG_BRMClass repeats these five methods with the same
    /// DispIds, so a change made here has to be made there too, in the same order.
    /// </summary>
    [ComImport]
    [Guid("AD957BE1-9BDE-4550-962A-79261B1EF3A8")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_BV_RF_FEIG_BRM
    {
        [DispId(0x60020005)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadBuffer();

        [DispId(0x60020006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadDataBufferInfo();

        [DispId(0x60020007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ClearDataBuffer();

        [DispId(0x60020008)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_InitBuffer();

        [DispId(0x60020009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_SystemReset();
    }

    /// <summary>
    /// let_Readers and let_Tags are declared as plain methods rather than C# properties. They are
    /// reached late-bound by DispId 0x60020003 and 0x60020006, and early-bound by their position in
    /// this declaration.
    /// </summary>
    [ComImport]
    [Guid("0675A000-B450-4961-8C53-0F274DD7D1F9")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_ComplexFuncs
    {
        /// <summary>
        /// The list crosses as an interface pointer. The component therefore receives a reference
        /// to the caller's list object, not a marshalled copy of its devices.
        /// </summary>
        [DispId(0x60020003)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void let_Readers([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList pVal);

        [DispId(0x60020006)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void let_Tags([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList pVal);

        /// <summary>
        /// FNonBrowsable only keeps the method out of property browsers. It can still be called
        /// both early-bound and by DispId 0x6002000B.
        /// </summary>
        [DispId(0x6002000B)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_FullAnticollision();

        [DispId(0x6002000C)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_ReadDataFromCards();
    }

    [ComImport]
    [Guid("6DBEE42B-0991-45F5-A929-7A7FE952AF2A")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_ControlX
    {
        /// <summary>
        /// An interface parameter passed by value is marshalled inward only, even without [In]. The
        /// caller keeps its own reference to the device after the call.
        /// </summary>
        [DispId(0x60020006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SelectDevice([MarshalAs(UnmanagedType.Interface)] XID_Device Device);

        [DispId(0x60020007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LinkDevice();

        [DispId(0x60020008)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlinkDevice();

        /// <summary>
        /// This is the list counterpart of SelectDevice. The whole XID_DevicesList goes across as
        /// one pointer rather than device by device.
        /// </summary>
        [DispId(0x60020009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LinkDevices([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList DevicesList);

        [DispId(0x6002000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlinkAllDevices();

        /// <summary>
        /// The commands that every kind of linked device answers; they act on the device last
        /// passed to SelectDevice.
        /// </summary>
        [DispId(0x60020000)]
        IXID_QueryDevices QueryDevices
        {
            // Each get is a separate call into the component and returns a fresh runtime-callable
            // wrapper. The chain QueryDevices.AnyType.Signal makes three such calls, so a caller
            // that keeps the final IXID_SignalFuncs avoids repeating them before each setting.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    [ComImport]
    [Guid("911F93FA-2F1A-487A-A2ED-B07F93A38816")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_QueryDevices
    {
        [DispId(1)]
        IXID_AnyTypeFuncs AnyType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    [ComImport]
    [Guid("110182CE-C5F5-41D0-87A9-E0207E196A72")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_AnyTypeFuncs
    {
        [DispId(1)]
        IXID_SignalFuncs Signal
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// The in_ properties set up the signal that do_Signal then gives on the selected device.
    /// </summary>
    [ComImport]
    [Guid("A52A9D99-C397-491F-B094-01F37C126241")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_SignalFuncs
    {
        /// <summary>
        /// A C# bool in a COM interface is marshalled as VARIANT_BOOL by default. true crosses as
        /// -1 and false as 0.
        /// </summary>
        [DispId(1)]
        bool in_LedBlink
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// A byte holds 0 to 255. An int from C# code must be cast first, for example (byte)3, and
        /// with unchecked arithmetic a value of 300 would arrive as 44.
        /// </summary>
        [DispId(2)]
        byte in_SignalsCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// The enum crosses as its underlying 32-bit int. Its only named member, x_eLed, sends 0.
        /// </summary>
        [DispId(3)]
        XID_eSignalTypes in_SignalType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// XID_eLedColor likewise travels as an int, so the component sees the numeric value of the
        /// member chosen.
        /// </summary>
        [DispId(4)]
        XID_eLedColor in_LedColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void do_Signal();
    }

    [ComImport]
    [Guid("953E4B19-B27F-41E8-90E6-EFFE51FA4D0C")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Device
    {
        /// <summary>
        /// CloneFrom uses DispId 8, in the same low range as Model, ID and Port (1 to 3).
        /// Late-bound callers must use 8, not a 0x6002xxxx number.
        /// </summary>
        [DispId(0x8)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CloneFrom([In][MarshalAs(UnmanagedType.Interface)] XID_Device Device);

        /// <summary>
        /// Only a getter is declared, so assigning Model does not compile. The returned BSTR is
        /// turned into a managed string by the marshaler.
        /// </summary>
        [DispId(1)]
        string Model
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(2)]
        string ID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(3)]
        string Port
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
    }

    /// <summary>
    /// Several members take an XID_DevicesList argument and return nothing. The caller therefore
    /// creates the list, for example with `new XID_DevicesList()`, and passes it in, instead of
    /// receiving a new list.
    /// </summary>
    [ComImport]
    [Guid("CF99E663-D507-4BD5-AA35-723F30B0EB1E")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_DevicesList : IEnumerable
    {
        /// <summary>
        /// Add takes one device, while AddDevicesList below takes a second list. Both pass
        /// interface pointers, not copies of device data.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Add([In][MarshalAs(UnmanagedType.Interface)] XID_Device Device);

        [DispId(0x60020001)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddDevicesList([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList DevicesList);

        /// <summary>
        /// Index is a signed 16-bit value, as are Count and the indexer below. No position beyond
        /// 32767 can be expressed through this interface.
        /// </summary>
        [DispId(0x60020002)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In] short Index);

        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CopyTo([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList DevicesList);

        /// <summary>
        /// The new modifier hides IEnumerable.GetEnumerator so that foreach binds here. DispId -4
        /// is DISPID_NEWENUM; the IEnumVARIANT the component returns is wrapped by
        /// EnumeratorToEnumVariantMarshaler into an IEnumerator whose items are the VARIANT
        /// contents.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();

        /// <summary>
        /// [In] covers only the pointer. The component can still call the list's own methods, so
        /// results can come back inside the caller's list object although the reference itself is
        /// never replaced.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetReaders([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList pVal);

        /// <summary>
        /// XID_eDeviceClass crosses as a 32-bit int. The filtering happens inside the component,
        /// and pVal is passed the same way as in GetReaders.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetDevicesByClass([In][MarshalAs(UnmanagedType.Interface)] XID_DevicesList pVal, [In] XID_eDeviceClass DeviceClass);

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Clear();

        /// <summary>
        /// This is named like a property getter but declared as an ordinary method taking an index.
        /// Late-bound callers reach it by DispId 6 and early-bound callers by its slot.
        /// </summary>
        [DispId(6)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        XID_Device get_DeviceByLibIndex([In] short iDev);

        /// <summary>
        /// It returns a short position for the given device. The result is on the same 16-bit scale
        /// as Remove and the indexer.
        /// </summary>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetDeviceIndex([In][MarshalAs(UnmanagedType.Interface)] XID_Device Device);

        [DispId(2)]
        short Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// The default property: VB's devs(i) and devs.Item(i) both come here.
        /// </summary>
        [DispId(0)]
        XID_Device this[[In] short Index]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    [ComImport]
    [Guid("1EFE5AD6-F17E-4AD5-B5A8-F57A5E3E4543")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_ExistingManagers
    {
        /// <summary>
        /// Read-only and indexed. C# cannot declare a named indexed property, so it appears as a
        /// method taking the short Index and returning a BSTR converted to string.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ManagerAddress([In] short Index);
    }

    [ComImport]
    [Guid("7D9C646B-CC35-413F-9248-0CC145C66C77")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Manager
    {
        [DispId(0x60020002)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DetectDevices();

        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DetectVendorDevices([In][MarshalAs(UnmanagedType.BStr)] string Vendor);

        /// <summary>
        /// Without [In] the by-value interface pointer still goes inward only. The caller's list is
        /// the object the component works on.
        /// </summary>
        [DispId(0x60020004)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetDevices([MarshalAs(UnmanagedType.Interface)] XID_DevicesList piDevicesList);

        /// <summary>
        /// Initialize sits at DispId 2, below the 0x6002xxxx DispIds of the methods above, and is
        /// hidden from browsers but callable.
        /// </summary>
        [DispId(2)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Initialize();
    }

    [ComImport]
    [Guid("79372424-AE4B-4F6C-B5E7-4BEF204A23DC")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_MgrsAddressList
    {
        /// <summary>
        /// Port is a signed short with range -32768 to 32767. An int port value needs an explicit
        /// cast, and under unchecked conversion 50000 becomes -15536.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddAddress([MarshalAs(UnmanagedType.BStr)] string IP, short Port);
    }

    [ComImport]
    [Guid("72B874AD-6C5F-43D4-AEA9-B8983B66035A")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_MifareDESfire_Application
    {
        /// <summary>
        /// These DispIds are written in decimal. 1610743812 equals 0x60020004, so they follow the
        /// same numbering as the hex DispIds elsewhere; Select, CommitTransaction and
        /// AbortTransaction are 0x60020005 to 0x60020007.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743812)]
        void Delete();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743813)]
        void Select();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743814)]
        void CommitTransaction();

        [DispId(1610743815)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AbortTransaction();
    }

    [ComImport]
    [Guid("18331DE5-9966-4720-9AA5-38B44C52A00A")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_MifareDESfire_Applications : IEnumerable
    {
        /// <summary>
        /// The collection exposes nothing but enumeration. foreach, through the same DispId -4 and
        /// custom marshaler as IXID_DevicesList, is the only way this declaration offers to reach
        /// its items.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    [ComImport]
    [Guid("AB8C90CF-9F69-460F-83E6-CB1B70DDA1FE")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_MifareDESfire_DFNames : IEnumerable
    {
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    [ComImport]
    [Guid("F64291BD-DCA6-4703-A3D2-04ADF58A93DC")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_ICodeUIDFuncs
    {
        /// <summary>
        /// The getter and setter of one indexed property share DispId 0x6007000D. Late-bound calls
        /// tell them apart by invoke kind, property get versus property put, not by number.
        /// SpecialName marks them as accessors even though C# sees plain methods.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007000D)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_out_EPCs([In] short TimeSlotIndex);

        /// <summary>
        /// The index comes first and the new value last, matching the put signature. Swapping the
        /// order of the parameters would misroute both through the vtable.
        /// </summary>
        [DispId(0x6007000D), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void set_out_EPCs([In] short TimeSlotIndex, [In, MarshalAs(UnmanagedType.BStr)] string pVal);

        [DispId(0x6007000F), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void do_Anticollision();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070014)]
        void do_WriteBlock();

        [DispId(0x60070019), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_Destroy();
    }

    [ComImport]
    [Guid("DF984F9B-C877-4846-9864-A4FCDFE43571")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_ISO14443AFuncs
    {
        /// <summary>
        /// DispIds are looked up per interface. do_ActivateIdle is 0x60070007 here but 0x6007001D
        /// on IXID_Std_ISO14443BFuncs, so a late-bound caller must query the interface it actually
        /// holds.
        /// </summary>
        [DispId(0x60070007), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void do_ActivateIdle();

        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070008)]
        void do_Halt();

        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x6007000B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void do_WakeUp();
    }

    [ComImport]
    [Guid("1C0C70F2-51B8-4736-8DC5-8CDB212A86E5")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_ISO14443BFuncs
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x6007001D)]
        void do_ActivateIdle();

        [DispId(0x6007002A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_Attrib();

        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007002B)]
        void do_Halt();

        [DispId(0x6007002C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_WakeUp();
    }

    [ComImport]
    [Guid("3E1F0CFD-ADCE-4F84-A8D2-2F4D9BB07A69")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_ISO15693Funcs
    {
        /// <summary>
        /// 0x6007001D is reused here for out_UIDs although it names do_ActivateIdle on the
        /// ISO14443B interface. This causes no clash because each interface has its own DispId
        /// table.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, DispId(0x6007001D)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_out_UIDs([In] byte TimeSlotIndex);

        [DispId(0x6007001D), SpecialName, TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_out_UIDs([In] byte TimeSlotIndex, [In, MarshalAs(UnmanagedType.BStr)] string pVal);

        /// <summary>
        /// BlockIndex is a byte, so only blocks 0 to 255 can be addressed through this pair.
        /// </summary>
        [SpecialName, TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007002F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_in_BlocksAsHexStrings([In] byte BlockIndex);

        [DispId(0x6007002F), SpecialName, TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_in_BlocksAsHexStrings([In] byte BlockIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);

        /// <summary>
        /// The text-string view of the blocks has its own DispId, 0x60070031, distinct from the
        /// hex-string pair at 0x6007002F. A late-bound caller names the two separately.
        /// </summary>
        [DispId(0x60070031), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_in_BlocksAsTextStrings([In] byte BlockIndex);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, DispId(0x60070031)]
        void set_in_BlocksAsTextStrings([In] byte BlockIndex, [In, MarshalAs(UnmanagedType.BStr)] string pVal);

        /// <summary>
        /// The do_ methods from here on take no arguments and return nothing. Whatever they act on
        /// must already be held by the object, and a failure shows up only as an exception from a
        /// failing HRESULT.
        /// </summary>
        [DispId(0x6007004B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_Anticollision();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x6007004C)]
        void do_Select();

        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x6007004D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void do_ReadBlock();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007004E), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadBlocks();

        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007004F)]
        void do_WriteBlock();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070050)]
        void do_WriteBlocks();

        [DispId(0x60070051), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_LockBlock();

        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070052)]
        void do_WriteAFI();

        [DispId(0x60070053), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_LockAFI();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070054)]
        void do_WriteDSFID();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070055)]
        void do_LockDSFID();

        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070056), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void do_GetSystemInfo();

        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070057)]
        void do_GetBlocksSecurities();

        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070058)]
        void do_StayQuiet();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070059), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ResetToReady();
    }

    [ComImport]
    [Guid("C8706867-F3AE-409E-9670-0BFA67098550")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_MifareDESfire_Funcs
    {
        /// <summary>
        /// FreeCardNumber is not marked FHidden, unlike the do_ methods of the neighbouring
        /// function interfaces, so type-library browsers list it. Val is a byte from 0 to 255.
        /// </summary>
        [DispId(0x6007000F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FreeCardNumber([In] byte Val);
    }

    [ComImport]
    [Guid("8EC35A74-09CC-4EE7-BA6D-2471254E3822")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_MifareFuncs
    {
        /// <summary>
        /// These decimal DispIds convert the same way: 1610743838 is 0x6002001E, and do_CopyValue's
        /// 1610743896 is 0x60020058. They are not consecutive, so each must be copied exactly
        /// rather than counted up.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743838)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_Authenticate();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743841)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_LoadKey();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743844)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_GenerateKey();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743847)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_CodeKey();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743854)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadBlock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743859)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_WriteBlock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743867)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadTrailer();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743875)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_WriteTrailer();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743880)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadValue();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743885)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_WriteValue();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743892)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_IncrementValue();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743895)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_DecrementValue();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743896)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_CopyValue();
    }

    [ComImport]
    [Guid("D1CE1F59-E97C-4630-9F63-E0DB874CD9E5")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Std_MifareULFuncs
    {
        /// <summary>
        /// 1610743820 is 0x6002000C. do_ReadAllPages and the rest step through to 0x60020016, with
        /// a gap between do_ReadAllPages and do_WritePage.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743820)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadPages();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743821)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadAllPages();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743825)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_WritePage();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743826)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_WriteAllPages();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743827)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadLock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743828)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_WriteLock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743829)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_ReadOTP();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743830)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void do_WriteOTP();
    }

    [ComImport]
    [Guid("A80CB14F-7856-4C0D-9729-236650965543")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IXID_Tag
    {
        /// <summary>
        /// The result crosses as VARIANT_BOOL. CompareData is a separate flag passed alongside the
        /// tag to compare with.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743836)]
        bool get_IsEqualTo([In()] [MarshalAs(UnmanagedType.Interface)] XID_Tag newVal, [In()] bool CompareData);

        /// <summary>
        /// The source tag goes in as an interface pointer, so the copy is made inside the component
        /// from the caller's object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        void CloneFrom([In()] [MarshalAs(UnmanagedType.Interface)] XID_Tag Tag);

        [DispId(1)]
        string TypeStr
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(2)]
        string ID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(3)]
        string AllDataAsTextString
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
    }

    /// <summary>
    /// IUnknown-only, so each call binds by vtable slot in declaration order and has no DispId.
    /// Every method returns only an HRESULT, which is why counts, numbers, names and values come
    /// back through [In][Out] ref parameters.
    /// </summary>
    [ComImport]
    [Guid("AB634003-F13D-11D0-A459-004095E1DAEA")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface ILanguageExtender
    {
        /// <summary>
        /// The extension name goes in and out as a BSTR by reference. The component can replace the
        /// caller's string variable with a new value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RegisterExtensionAs([In][Out][MarshalAs(UnmanagedType.BStr)] ref string bstrExtensionName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetNProps([In][Out] ref int plProps);

        /// <summary>
        /// The property name goes in as a BSTR and its number is written back into plPropNum. That
        /// number is what GetPropName, GetPropVal and SetPropVal take as lPropNum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FindProp([In][MarshalAs(UnmanagedType.BStr)] string bstrPropName, [In][Out] ref int plPropNum);

        /// <summary>
        /// The property is chosen by lPropNum, and lPropAlias is a second int selector. The chosen
        /// name replaces the caller's string through the ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetPropName([In] int lPropNum, [In] int lPropAlias, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string pbstrPropName);

        /// <summary>
        /// UnmanagedType.Struct marshals the object as a VARIANT. The component fills it, and the
        /// value comes back boxed in the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetPropVal([In] int lPropNum, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object pvarPropVal);

        /// <summary>
        /// Passed by ref but marked [In] only. The VARIANT goes to the component, and changes it
        /// makes to it are not copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetPropVal([In] int lPropNum, [In][MarshalAs(UnmanagedType.Struct)] ref object varPropVal);

        /// <summary>
        /// The answer comes back as an int through the ref rather than a bool. The caller reads the
        /// int value the component writes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IsPropReadable([In] int lPropNum, [In][Out] ref int pboolPropRead);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void IsPropWritable([In] int lPropNum, [In][Out] ref int pboolPropWrite);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetNMethods([In][Out] ref int plMethods);

        /// <summary>
        /// This mirrors FindProp for methods. The number written into plMethodNum is the lMethodNum
        /// that GetNParams, HasRetVal, CallAsProc and CallAsFunc expect.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FindMethod([MarshalAs(UnmanagedType.BStr)] string bstrMethodName, [In][Out] ref int plMethodNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetMethodName([In] int lMethodNum, [In] int lMethodAlias, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string pbstrMethodName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetNParams([In] int lMethodNum, [In][Out] ref int plParams);

        /// <summary>
        /// lParamNum selects one parameter of the method chosen by lMethodNum. Its default comes
        /// back as a VARIANT in pvarParamDefValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetParamDefValue([In] int lMethodNum, [In] int lParamNum, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object pvarParamDefValue);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void HasRetVal([In] int lMethodNum, [In][Out] ref int pboolRetValue);

        /// <summary>
        /// The object[] is marshalled as an array of VARIANTs and marked [In] only. Values the
        /// called method writes into its parameters are not copied back into the caller's array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallAsProc([In] int lMethodNum, [In] ref object[] paParams);

        /// <summary>
        /// The result returns through pvarRetValue as a VARIANT, while paParams has the same
        /// in-only marshalling as in CallAsProc.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallAsFunc([In] int lMethodNum, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object pvarRetValue, [In] ref object[] paParams);
    }

    /// <summary>
    /// This is the standard OLE property-page interface; its GUID B196B28D is the well-known IID.
    /// Being IUnknown-based, its eleven methods must stay in exactly this slot order.
    /// </summary>
    [ComImport]
    [Guid("B196B28D-BAB4-101A-B69C-00AA00341D07")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IPropertyPage
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetPageSite([In][MarshalAs(UnmanagedType.Interface)] IPropertyPageSite pPageSite);

        /// <summary>
        /// The parent window is passed as a _RemotableHandle through the wireHWND alias. bModal is
        /// an int used as a Win32 BOOL, so 0 means false and any other value true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Activate([In][ComAliasName("XID_DesignerLib.wireHWND")] ref _RemotableHandle hWndParent, [In] ref tagRECT pRect, [In] int bModal);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void Deactivate();

        /// <summary>
        /// The page fills the struct. Its LPWStr fields are copied into managed strings when the
        /// out value is unmarshalled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetPageInfo(out tagPROPPAGEINFO pPageInfo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetObjects([In] uint cObjects, [In][MarshalAs(UnmanagedType.IUnknown)] ref object ppUnk);

        /// <summary>
        /// nCmdShow is the Win32 show-window command value, passed unsigned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Show([In] uint nCmdShow);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void Move([In] ref tagRECT pRect);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void IsPageDirty();

        [MethodImpl(MethodImplOptions.InternalCall)]
        void Apply();

        [MethodImpl(MethodImplOptions.InternalCall)]
        void Help([In][MarshalAs(UnmanagedType.LPWStr)] string pszHelpDir);

        /// <summary>
        /// The message is passed by reference as the sequential tagMSG layout, so the struct's
        /// field order must match the native MSG.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void TranslateAccelerator([In] ref tagMSG pMsg);
    }

    [ComImport]
    [Guid("AB634002-F13D-11D0-A459-004095E1DAEA")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IPropertyProfile
    {
        /// <summary>
        /// pVar is an out VARIANT the component fills. pszPropName goes as a wide C string, varType
        /// as an unsigned int, and pErrorLog and pUnkObj as interface pointers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoteRead([In()] [MarshalAs(UnmanagedType.LPWStr)] string pszPropName, [MarshalAs(UnmanagedType.Struct)] out object pVar, [In()] [MarshalAs(UnmanagedType.Interface)] IErrorLog pErrorLog, [In()] uint varType, [In()] [MarshalAs(UnmanagedType.IUnknown)] object pUnkObj);

        /// <summary>
        /// Passed by ref but marked [In], so the VARIANT is sent only; changes the callee makes to
        /// it are not copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Write([In()] [MarshalAs(UnmanagedType.LPWStr)] string pszPropName, [In()] [MarshalAs(UnmanagedType.Struct)] ref object pVar);

        /// <summary>
        /// Unlike Write and RemoteRead, which take LPWStr names, the profile name here crosses as a
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RegisterProfileAs([MarshalAs(UnmanagedType.BStr)] string bstrProfileName);
    }

    [ComImport]
    [Guid("AB634005-F13D-11D0-A459-004095E1DAEA")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IStatusLine
    {
        /// <summary>
        /// The text crosses as a BSTR. ResetStatusLine below takes nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetStatusLine([MarshalAs(UnmanagedType.BStr)] string bstrStatusLine);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetStatusLine();
    }

    /// <summary>
    /// Only a parameter type of IPropertyPage.SetPageSite: no member of it is called.
    /// </summary>
    [ComImport]
    [Guid("B196B28C-BAB4-101A-B69C-00AA00341D07")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IPropertyPageSite
    {
    }

    /// <summary>
    /// Event interfaces: the component calls these on a sink, by DispId.
    /// </summary>
    [ComImport]
    [Guid("39C6CD6C-9896-464B-ADD9-9D5E79B92936")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IXID_ComplexFuncsEvents
    {
        /// <summary>
        /// DispIds 1, 2 and 3 are what the component sends. _IXID_ComplexFuncsEvents_SinkHelper
        /// maps them to its OnActivate methods, which forward bstrUID, already converted to a
        /// string, to the matching delegate.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnActivateISO14443A([In][MarshalAs(UnmanagedType.BStr)] string bstrUID);

        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnActivateISO14443B([In][MarshalAs(UnmanagedType.BStr)] string bstrUID);

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnActivateISO15693([In][MarshalAs(UnmanagedType.BStr)] string bstrUID);
    }

    [ComImport]
    [Guid("6C257F61-7FB8-46E9-A3BB-15C9702614F8")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IXID_SimpleReadersControlEvents
    {
        /// <summary>
        /// TagsList arrives as an interface pointer to the component's list, and IsInserted as a
        /// VARIANT_BOOL converted to bool. The sink helper passes both to its delegate unchanged.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnTagEvent([In][MarshalAs(UnmanagedType.Interface)] XID_TagsList TagsList, [In] bool IsInserted);

        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnSessionPaused();

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnSessionStopped();

        /// <summary>
        /// The same three activation events use DispIds 4, 5 and 6 on this interface, not 1 to 3 as
        /// on _IXID_ComplexFuncsEvents. A sink must implement the interface whose numbering the
        /// source uses.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnActivateISO14443A([In][MarshalAs(UnmanagedType.BStr)] string bstrUID);

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnActivateISO14443B([In][MarshalAs(UnmanagedType.BStr)] string bstrUID);

        [DispId(6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnActivateISO15693([In][MarshalAs(UnmanagedType.BStr)] string bstrUID);
    }

    [ComImport]
    [Guid("05F15819-713C-479E-B9AB-8979511C9CE1")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IXID_ManagerEvents
    {
    }

    /// <summary>
    /// The classes' event sides. Nothing subscribes to them, so they hold no events.
    /// </summary>
    [ComImport]
    [Guid("F87FF294-BC22-4274-9372-A64318FB4FF2")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IXID_ComplexFuncsEvents_Event
    {
    }

    [ComImport]
    [Guid("7B5E97F1-6851-4A6E-B7BF-B0F5FB8BF512")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IXID_SimpleReadersControlEvents_Event
    {
    }

    [ComImport]
    [Guid("3A838DA3-5741-4492-92CD-9AFE2FB35C0B")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IXID_ManagerEvents_Event
    {
    }

    /// <summary>
    /// ComVisible(false) keeps the delegate types out of what COM sees. Each one's parameters copy
    /// the matching event method's, and the sink helpers hold them in their m_On…Delegate fields.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IXID_ComplexFuncsEvents_OnActivateISO14443AEventHandler(string bstrUID);

    [ComVisible(false)]
    public delegate void _IXID_ComplexFuncsEvents_OnActivateISO14443BEventHandler(string bstrUID);

    [ComVisible(false)]
    public delegate void _IXID_ComplexFuncsEvents_OnActivateISO15693EventHandler(string bstrUID);

    /// <summary>
    /// The handler receives the list and flag exactly as OnTagEvent received them from COM.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IXID_SimpleReadersControlEvents_OnTagEventEventHandler(XID_TagsList TagsList, bool IsInserted);

    /// <summary>
    /// The paused and stopped handlers take no arguments, matching the parameterless
    /// OnSessionPaused and OnSessionStopped events.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IXID_SimpleReadersControlEvents_OnSessionPausedEventHandler();

    [ComVisible(false)]
    public delegate void _IXID_SimpleReadersControlEvents_OnSessionStoppedEventHandler();

    [ComVisible(false)]
    public delegate void _IXID_SimpleReadersControlEvents_OnActivateISO14443AEventHandler(string bstrUID);

    [ComVisible(false)]
    public delegate void _IXID_SimpleReadersControlEvents_OnActivateISO14443BEventHandler(string bstrUID);

    [ComVisible(false)]
    public delegate void _IXID_SimpleReadersControlEvents_OnActivateISO15693EventHandler(string bstrUID);

    /// <summary>
    /// Types that only stand in signatures: the program calls none of their members.
    /// </summary>
    [ComImport]
    [Guid("E53C9FC4-8D5A-46C6-8C73-64E7DE9C9234")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface XID_SmartControllerData
    {
    }

    /// <summary>
    /// Unlike the dual XID_SmartControllerData above, this one is IUnknown-only and FNonExtensible,
    /// so it is never reached by DispId.
    /// </summary>
    [ComImport]
    [Guid("9903FDD8-68BA-416C-A556-86279605EB86")]
    [TypeLibType(TypeLibTypeFlags.FNonExtensible)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface XID_MifareStandard_BlockAccessConditions
    {
    }

    /// <summary>
    /// An enum with no named members still holds any int, since a cast such as (XID_eTagType)2
    /// compiles. It still crosses COM as a 32-bit int.
    /// </summary>
    [Guid("EC20D5BC-8FFD-4DE1-8E2D-62051640499D")]
    public enum XID_eTagType
    {
    }

    [Guid("7E1D09D8-3A61-478E-970A-DC8954083798")]
    public enum XID_eMifareStandardAccessType
    {
    }

    [Guid("8A97937C-C1E7-41AC-BC38-6741E320D588")]
    public enum XID_eMifareStandardAccessConditionType
    {
    }

    [Guid("789F6AA1-4AB5-438C-BA0A-9C94302F122F")]
    public enum XID_eSignalTypes
    {
        /// <summary>
        /// Because x_eLed is 0, it is also the value of a default or uninitialised
        /// XID_eSignalTypes, such as a new field or default(XID_eSignalTypes).
        /// </summary>
        x_eLed = 0,
    }

    /// <summary>
    /// Four 4-byte ints with Pack = 4 give a 16-byte layout matching the Win32 RECT. right and
    /// bottom are edges, not a width and height.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 4)]
    public struct tagRECT
    {
        public int left;
        public int top;
        public int right;
        public int bottom;
    }

    /// <summary>
    /// Two ints, 8 bytes, matching the Win32 POINT. tagMSG embeds it as its last field.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 4)]
    public struct tagPOINT
    {
        public int x;
        public int y;
    }

    /// <summary>
    /// cx and cy are a width and height, 8 bytes in all; tagPROPPAGEINFO carries one as its size
    /// field.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 4)]
    public struct tagSIZE
    {
        public int cx;
        public int cy;
    }

    /// <summary>
    /// Default sequential packing with pointer-sized fields makes the size depend on the process.
    /// On 32-bit it is 4+4+4+4+4+8 = 28 bytes. On 64-bit, hwnd takes 8, message 4 plus 4 of
    /// padding, wParam and lParam 8 each, time 4 and pt 8, for 44 bytes rounded up to 48.
    /// </summary>
    [StructLayout(LayoutKind.Sequential)]
    public struct tagMSG
    {
        public IntPtr hwnd;
        public uint message;
        /// <summary>
        /// wParam is unsigned and lParam signed, matching the Win32 WPARAM and LPARAM types, so
        /// both keep pointer width on either bitness.
        /// </summary>
        public UIntPtr wParam;
        public IntPtr lParam;
        public uint time;
        public tagPOINT pt;
    }

    [StructLayout(LayoutKind.Sequential)]
    public struct tagPROPPAGEINFO
    {
        /// <summary>
        /// cb holds the struct's size in bytes, which the native side uses to check which layout it
        /// was given.
        /// </summary>
        public uint cb;
        /// <summary>
        /// The three strings are LPWStr pointers in native memory and are marshalled to and from
        /// managed strings.
        /// </summary>
        [MarshalAs(UnmanagedType.LPWStr)]
        public string pszTitle;
        public tagSIZE size;
        [MarshalAs(UnmanagedType.LPWStr)]
        public string pszDocString;
        [MarshalAs(UnmanagedType.LPWStr)]
        public string pszHelpFile;
        public uint dwHelpContext;
    }

    /// <summary>
    /// A window handle as it crosses processes: fContext tells which half of the union u holds,
    /// the in-process handle (hInproc) or the remote one (hRemote); both are 32-bit.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 4)]
    public struct _RemotableHandle
    {
        public int fContext;
        public int u;
    }
}
