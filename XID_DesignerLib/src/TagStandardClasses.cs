/*
 * Declares managed wrappers for COM classes, each bound by its Guid, so managed code can create
 * one with new and call members that the runtime forwards to the native object behind it. No
 * member has a managed body: every member is extern with a runtime-supplied implementation, and no
 * class declares fields, so all state lives in the COM object behind each instance. Get and set
 * methods sharing a DispId pair up as one indexed property keyed by a time-slot or block index. No
 * member sets PreserveSig, so a failing HRESULT from the native side reaches the caller as an
 * exception, not as a return value.
 */
namespace XID_DesignerLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes new activate the COM class registered under that identifier,
    /// and construction throws a COMException when it is not registered. ClassInterface None
    /// exposes no class interface of its own, so callers reach the members through either of the
    /// two interfaces it implements. Its dispatch IDs run 1 through 9 in declaration order.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("378C0873-36A7-43D6-8E1A-87E6F4B4CA77")]
    public class XID_SmartControllerFuncsClass : IXID_SmartControllerFuncs, XID_SmartControllerFuncs
    {
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime means the runtime supplies the body and
        /// forwards the call to the COM object. The byte parameter limits the ID to 0–255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void SelectApplication(byte ApplicationID);
        /// <summary>
        /// Takes no arguments and returns nothing, so the call carries no input of its own; any
        /// failure arrives only as an exception from the HRESULT.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void InitApplication();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void StartApplication();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void PauseApplication();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void EraseApplications();
        /// <summary>
        /// Returns void, so the only place for a result is the caller-supplied object, which is
        /// passed as a COM interface pointer rather than as a managed value type.
        /// </summary>
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void GetApplicationData([MarshalAs(UnmanagedType.Interface)] XID_SmartControllerData pApplicationData);
        /// <summary>
        /// Mirror of GetApplicationData: it takes the same data type, also as an interface pointer,
        /// with its own dispatch ID 7.
        /// </summary>
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetApplicationData([MarshalAs(UnmanagedType.Interface)] XID_SmartControllerData pApplicationData);
        /// <summary>
        /// Environment counterpart of GetApplicationData, with the same parameter type and the same
        /// void return.
        /// </summary>
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void GetEnvironmentData([MarshalAs(UnmanagedType.Interface)] XID_SmartControllerData pEnvironmentData);
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetEnvironmentData([MarshalAs(UnmanagedType.Interface)] XID_SmartControllerData pEnvironmentData);
    }

    /// <summary>
    /// Unlike several classes below, this class carries no TypeLibType(FCanCreate) flag, so it is
    /// not marked creatable in type-library metadata. Construction still goes through ComImport and
    /// the Guid.
    /// </summary>
    [ComImport, Guid("C1AFFFC4-E5F3-4F90-A3F1-B37919F89CE9"), ClassInterface(ClassInterfaceType.None)]
    public class XID_Std_EPCFuncsClass : IXID_Std_EPCFuncs, XID_Std_EPCFuncs
    {
        /// <summary>
        /// FHidden hides the member from browsers, but it can still be called.
        /// </summary>
        [DispId(0x60070016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_WriteBlock();
        /// <summary>
        /// Dispatch IDs in this class are not in declaration order: this one is higher than
        /// do_WriteBlock's above it. A late-bound call is matched by number, so each ID has to stay
        /// equal to the one the COM object reports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x6007001B)]
        public virtual extern void do_Destroy();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void do_Anticollision();
        /// <summary>
        /// SpecialName, the get_ prefix and a DispId shared with set_out_EPCs below make these two
        /// methods the getter and setter of one indexed property, out_EPCs. The BSTR result is
        /// turned into a managed string by the marshaler.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007000F), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_out_EPCs([In] short TimeSlotIndex);
        /// <summary>
        /// Following the COM property-put layout, the index comes first and the new value pVal
        /// last. Both parameters are [In], so the setter passes nothing back.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007000F), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void set_out_EPCs([In] short TimeSlotIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);
    }

    /// <summary>
    /// Same creation rules as the classes above. Its indexed properties take a short TimeSlotIndex,
    /// which is signed 16-bit, like the EPC class, while the ISO15693 class uses a byte.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), ComImport, Guid("18A11D7C-D3FE-42E5-9B16-6AE306B663C5")]
    public class XID_Std_ICodeFuncsClass : IXID_Std_ICodeFuncs, XID_Std_ICodeFuncs
    {
        /// <summary>
        /// Getter of the indexed property out_IDs, paired with set_out_IDs through the shared
        /// dispatch ID 0x60070013.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070013)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_out_IDs([In] short TimeSlotIndex);
        [TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, DispId(0x60070013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_out_IDs([In] short TimeSlotIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void do_Anticollision();
        /// <summary>
        /// out_BlocksAsTextString and out_BlocksAsHexString below are separate properties with
        /// their own dispatch IDs. Each is keyed by the same kind of time-slot index.
        /// </summary>
        [DispId(0x6007001A), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_out_BlocksAsTextString([In] short TimeSlotIndex);
        /// <summary>
        /// Setter half of out_BlocksAsTextString; the value is marshaled as a BSTR in one direction
        /// only.
        /// </summary>
        [DispId(0x6007001A), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void set_out_BlocksAsTextString([In] short TimeSlotIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        /// <summary>
        /// Getter of out_BlocksAsHexString; a failing HRESULT throws instead of returning a string.
        /// </summary>
        [DispId(0x6007001C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_out_BlocksAsHexString([In] short TimeSlotIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007001C), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName]
        public virtual extern void set_out_BlocksAsHexString([In] short TimeSlotIndex, [In, MarshalAs(UnmanagedType.BStr)] string pVal);
        /// <summary>
        /// Parameterless like every do_ method here, so nothing about which tags to read is passed
        /// in this call.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007001E)]
        public virtual extern void do_ReadSelected();
        [DispId(0x6007001F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadUnselected();
        /// <summary>
        /// bool in a COM interop signature is marshaled as VARIANT_BOOL by default, where true is
        /// -1 rather than 1. For example, a native getter returning -1 for slot 3 arrives here as
        /// true.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070020), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern bool get_in_SelectTimeSlot([In] short TimeSlotIndex);
        /// <summary>
        /// Setter of in_SelectTimeSlot; it shares dispatch ID 0x60070020 with the getter above,
        /// which is what joins the two into one property.
        /// </summary>
        [DispId(0x60070020), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_in_SelectTimeSlot([In] short TimeSlotIndex, [In] bool pVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070026)]
        public virtual extern void do_WriteBlock();
        /// <summary>
        /// The dispatch IDs from 0x60070026 to 0x60070029 are consecutive across do_WriteBlock,
        /// do_EAS, do_ResetQuietBit and do_Halt.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070027)]
        public virtual extern void do_EAS();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070028), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void do_ResetQuietBit();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070029), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_Halt();
    }

    /// <summary>
    /// TypeLibType(FCanCreate) marks this class creatable in type-library metadata. Its four
    /// members are parameterless, hidden and return nothing.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("75B8C192-D3D2-4FF0-B12E-6D3EE36993F7"), ComImport]
    public class XID_Std_ICodeSLIFuncsClass : IXID_Std_ICodeSLIFuncs, XID_Std_ICodeSLIFuncs
    {
        /// <summary>
        /// Like the other members here, it hands only the call itself to the COM object; any
        /// outcome other than success shows up as an exception.
        /// </summary>
        [DispId(0x6007000B), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void do_SetEAS();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007000C), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ResetEAS();
        [DispId(0x6007000D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_LockEAS();
        /// <summary>
        /// Its dispatch ID skips from 0x6007000D to 0x60070010, so the IDs cannot be rebuilt by
        /// counting members.
        /// </summary>
        [DispId(0x60070010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_EASAlarm();
    }

    /// <summary>
    /// Shares member names with XID_Std_EPCFuncsClass but not their numbers: out_EPCs is 0x6007000D
    /// here and 0x6007000F there. Dispatch IDs are scoped to each class's dispatch interface, so
    /// the same value can name different members in different classes without a clash.
    /// </summary>
    [ComImport, Guid("7BF777B3-372D-42C0-8E13-99ECBF158D0B"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class XID_Std_ICodeUIDFuncsClass : IXID_Std_ICodeUIDFuncs, XID_Std_ICodeUIDFuncs
    {
        /// <summary>
        /// Getter of out_EPCs for this class, keyed by a short time-slot index and returned as a
        /// BSTR converted to a string.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007000D)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_out_EPCs([In] short TimeSlotIndex);
        [DispId(0x6007000D), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void set_out_EPCs([In] short TimeSlotIndex, [In, MarshalAs(UnmanagedType.BStr)] string pVal);
        /// <summary>
        /// 0x6007000F here is do_Anticollision, the same number that names out_EPCs in the EPC
        /// class, which is allowed because each class has its own ID space.
        /// </summary>
        [DispId(0x6007000F), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void do_Anticollision();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070014)]
        public virtual extern void do_WriteBlock();
        [DispId(0x60070019), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_Destroy();
    }

    /// <summary>
    /// Marked creatable like the SLI and UID classes. Its three members take no arguments.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport, Guid("6E5DA857-409D-4E46-B375-038FB9571DE5")]
    public class XID_Std_ISO14443AFuncsClass : IXID_Std_ISO14443AFuncs, XID_Std_ISO14443AFuncs
    {
        [DispId(0x60070007), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void do_ActivateIdle();
        /// <summary>
        /// do_Halt is 0x60070008 here but 0x6007002B in the ISO14443B class and 0x60070029 in the
        /// ICode class, so a shared name never implies a shared ID.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070008)]
        public virtual extern void do_Halt();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x6007000B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void do_WakeUp();
    }

    /// <summary>
    /// Same shape as the ISO14443A class plus do_Attrib; its dispatch IDs jump from 0x6007001D to
    /// 0x6007002A.
    /// </summary>
    [Guid("84C8B5D1-D754-44CB-BA49-7E199EC9291F"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport]
    public class XID_Std_ISO14443BFuncsClass : IXID_Std_ISO14443BFuncs, XID_Std_ISO14443BFuncs
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x6007001D)]
        public virtual extern void do_ActivateIdle();
        [DispId(0x6007002A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_Attrib();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007002B)]
        public virtual extern void do_Halt();
        [DispId(0x6007002C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_WakeUp();
    }

    /// <summary>
    /// Its indexed properties take a byte index, so only 0–255 can be passed without a cast; for
    /// example, 256 does not fit. It carries no FCanCreate flag.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("90F76953-8DCC-4901-884E-D533FC3425D2")]
    public class XID_Std_ISO15693FuncsClass : IXID_Std_ISO15693Funcs, XID_Std_ISO15693Funcs
    {
        /// <summary>
        /// Getter of out_UIDs, paired with set_out_UIDs through dispatch ID 0x6007001D and keyed by
        /// a byte time-slot index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, DispId(0x6007001D)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_out_UIDs([In] byte TimeSlotIndex);
        [DispId(0x6007001D), SpecialName, TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_out_UIDs([In] byte TimeSlotIndex, [In, MarshalAs(UnmanagedType.BStr)] string pVal);
        /// <summary>
        /// The in_ properties here are keyed by BlockIndex rather than a time slot. Hex and text
        /// forms are separate properties, with IDs 0x6007002F and 0x60070031.
        /// </summary>
        [SpecialName, TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007002F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_in_BlocksAsHexStrings([In] byte BlockIndex);
        /// <summary>
        /// Setter half of in_BlocksAsHexStrings; index first, value last, both [In].
        /// </summary>
        [DispId(0x6007002F), SpecialName, TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_in_BlocksAsHexStrings([In] byte BlockIndex, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [DispId(0x60070031), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_in_BlocksAsTextStrings([In] byte BlockIndex);
        /// <summary>
        /// Setter half of in_BlocksAsTextStrings, sharing dispatch ID 0x60070031 with the getter
        /// above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, DispId(0x60070031)]
        public virtual extern void set_in_BlocksAsTextStrings([In] byte BlockIndex, [In, MarshalAs(UnmanagedType.BStr)] string pVal);
        /// <summary>
        /// From here to do_ResetToReady, the parameterless operations take consecutive IDs
        /// 0x6007004B through 0x60070059.
        /// </summary>
        [DispId(0x6007004B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_Anticollision();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x6007004C)]
        public virtual extern void do_Select();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x6007004D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void do_ReadBlock();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007004E), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadBlocks();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007004F)]
        public virtual extern void do_WriteBlock();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070050)]
        public virtual extern void do_WriteBlocks();
        [DispId(0x60070051), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_LockBlock();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070052)]
        public virtual extern void do_WriteAFI();
        /// <summary>
        /// Returns nothing, so a caller learns of a failure only through the exception raised from
        /// the HRESULT.
        /// </summary>
        [DispId(0x60070053), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_LockAFI();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070054)]
        public virtual extern void do_WriteDSFID();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070055)]
        public virtual extern void do_LockDSFID();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60070056), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void do_GetSystemInfo();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070057)]
        public virtual extern void do_GetBlocksSecurities();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070058)]
        public virtual extern void do_StayQuiet();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070059), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ResetToReady();
    }

    /// <summary>
    /// Marked creatable, with a single member that is not hidden from browsers, unlike the members
    /// of the other classes here that carry TypeLibFunc(FHidden).
    /// </summary>
    [ComImport, Guid("DB6A55D4-CCA9-4B23-B421-3C742092FF77"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class XID_Std_MifareDESfire_FuncsClass : IXID_Std_MifareDESfire_Funcs, XID_Std_MifareDESfire_Funcs
    {
        /// <summary>
        /// The only member here with an argument and no FHidden flag; the byte Val limits its input
        /// to 0–255, and a failing HRESULT throws.
        /// </summary>
        [DispId(0x6007000F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FreeCardNumber([In] byte Val);
    }
}
