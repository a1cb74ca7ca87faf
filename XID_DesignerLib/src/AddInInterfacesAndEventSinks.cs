/*
 * Declares managed views of COM types so .NET code can call a COM object and receive its events.
 * BV_RF_FEIG_BRMClass and the three IUnknown interfaces have no managed bodies: the runtime
 * marshals each call to the COM object, so their GUIDs, DispIds, method order and parameter
 * marshaling must match the COM definitions. The three sink helper classes work the other way: COM
 * calls their event methods, and each method passes its arguments on to a delegate field if one
 * has been assigned. Each sink also holds an integer cookie that starts at zero.
 */
namespace XID_DesignerLib {
    
    
    /// <summary>
    /// On a ComImport class the Guid is the CLSID, so constructing this class with new asks COM to
    /// create that object. FCanCreate marks it creatable in the type library.
    /// ClassInterfaceType.None means no class interface is generated, so callers reach the methods
    /// through the two implemented interfaces.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("E9FC57BE-24C9-458C-80C9-068F769566A4")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class BV_RF_FEIG_BRMClass : IXID_BV_RF_FEIG_BRM, XID_DesignerLib.BV_RF_FEIG_BRM {
        
        /// <summary>
        /// The DispId has to match the type library entry, because late-bound callers dispatch by
        /// this number rather than by name. FHidden hides the function from browsers, but it can
        /// still be called.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020005)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadBuffer();
        
        /// <summary>
        /// Its DispId follows on from do_ReadBuffer's, and the same DispId rule applies. Like the
        /// others, it has no managed body; InternalCall lets the runtime pass the call to the COM
        /// object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020006)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ReadDataBufferInfo();
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60020007)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern void do_ClearDataBuffer();
        
        /// <summary>
        /// Takes no arguments and returns nothing, so the only way it can report failure to managed
        /// code is an HRESULT, which the runtime turns into an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020008)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern void do_InitBuffer();
        
        /// <summary>
        /// do_SystemReset has the highest DispId of the five; a new method added here needs the id
        /// the type library gives it, not simply the next number.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020009)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern void do_SystemReset();
    }
    
    /// <summary>
    /// InterfaceIsIUnknown means calls go through vtable slots in declaration order, not by DispId.
    /// Reordering, inserting or removing a method moves every later call onto the wrong slot.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("AB634004-F13D-11D0-A459-004095E1DAEA")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
    public interface IAsyncEvent {
        
        /// <summary>
        /// The buffer depth is passed by value as a 32-bit int. Nothing here checks its range.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetEventBufferDepth(int lDepth);
        
        /// <summary>
        /// The ref parameter marshals as a pointer to an int, so the callee's value is written back
        /// into the caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetEventBufferDepth(ref int plDepth);
        
        /// <summary>
        /// Each string is marshaled as a BSTR. The callee receives three separate strings, and the
        /// order of source, message and data is fixed by the COM signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ExternalEvent(
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string bstrSource, 
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string bstrMessage, 
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string bstrData);
        
        /// <summary>
        /// CleanBuffer must stay in the fourth slot, after ExternalEvent, to keep the vtable order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CleanBuffer();
    }
    
    
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("3127CA40-446E-11CE-8135-00AA004BB851")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
    public interface IErrorLog {
        
        /// <summary>
        /// The property name is passed in as a wide, null-terminated string. The EXCEPINFO struct
        /// is passed by reference for the pointer the COM signature expects, and In means changes
        /// the callee makes are not copied back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AddError(
            [System.Runtime.InteropServices.In()] 
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)] 
            string pszPropName, 
            [System.Runtime.InteropServices.In()] 
            ref stdole.EXCEPINFO pExcepInfo);
    }
    
    
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("AB634001-F13D-11D0-A459-004095E1DAEA")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
    public interface IInitDone {
        
        /// <summary>
        /// The connection object is marshaled as an IDispatch pointer, so it must be a COM-visible
        /// object that supports late binding.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Init(
            [System.Runtime.InteropServices.In()] 
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            object pConnection);
        
        /// <summary>
        /// Done takes no arguments and sits between Init and GetInfo, and must keep that vtable
        /// position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Done();
        
        /// <summary>
        /// In and Out on the ref array let the caller send an array and receive the callee's
        /// possibly replaced or filled array back. In COM interop an object[] marshals by default
        /// as a SAFEARRAY of VARIANTs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetInfo(
            [System.Runtime.InteropServices.In()] 
            [System.Runtime.InteropServices.Out()] 
            ref object[] pInfo);
    }

    /// <summary>
    /// Sealed and hidden from type library browsers. ClassInterfaceType.None means COM sees only
    /// the event interface this class implements, and that is what it calls.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _IXID_ComplexFuncsEvents_SinkHelper : XID_DesignerLib._IXID_ComplexFuncsEvents {
        
        /// <summary>
        /// Each delegate field holds the handler for one event. A field left null makes that event
        /// a silent no-op.
        /// </summary>
        public XID_DesignerLib._IXID_ComplexFuncsEvents_OnActivateISO14443AEventHandler m_OnActivateISO14443ADelegate;
        
        public XID_DesignerLib._IXID_ComplexFuncsEvents_OnActivateISO14443BEventHandler m_OnActivateISO14443BDelegate;
        
        public XID_DesignerLib._IXID_ComplexFuncsEvents_OnActivateISO15693EventHandler m_OnActivateISO15693Delegate;
        
        /// <summary>
        /// The cookie starts at zero; nothing in this class reads or changes it.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// The null check means COM can raise the event before any handler is attached without an
        /// exception reaching the COM caller. The string reaches the handler unchanged.
        /// </summary>
        public void OnActivateISO14443A(string param1) {
            if (this.m_OnActivateISO14443ADelegate != null) {
                this.m_OnActivateISO14443ADelegate(param1);
            }
        }
        
        public void OnActivateISO14443B(string param1) {
            if (this.m_OnActivateISO14443BDelegate != null) {
                this.m_OnActivateISO14443BDelegate(param1);
            }
        }
        
        public void OnActivateISO15693(string param1) {
            if (this.m_OnActivateISO15693Delegate != null) {
                this.m_OnActivateISO15693Delegate(param1);
            }
        }
        
        /// <summary>
        /// The internal constructor means only code in this assembly creates sinks. Setting each
        /// field to its default makes it explicit that a new sink forwards nothing until a delegate
        /// is assigned.
        /// </summary>
        internal _IXID_ComplexFuncsEvents_SinkHelper() {
            this.m_dwCookie = 0;
            this.m_OnActivateISO14443ADelegate = null;
            this.m_OnActivateISO14443BDelegate = null;
            this.m_OnActivateISO15693Delegate = null;
        }
    }

    /// <summary>
    /// This sink implements no event methods and carries only the cookie, so it passes no events on
    /// to managed handlers.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _IXID_ManagerEvents_SinkHelper : XID_DesignerLib._IXID_ManagerEvents {
        
        /// <summary>
        /// The cookie is set to zero here, and no code in this class reads or changes it.
        /// </summary>
        public int m_dwCookie;
        
        internal _IXID_ManagerEvents_SinkHelper() {
            this.m_dwCookie = 0;
        }
    }

    /// <summary>
    /// Combines the three activation events of the ComplexFuncs sink with tag and session events.
    /// The activation delegate types belong to this event interface, so handlers cannot be shared
    /// between the two sinks without conversion.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _IXID_SimpleReadersControlEvents_SinkHelper : XID_DesignerLib._IXID_SimpleReadersControlEvents {
        
        /// <summary>
        /// The OnTagEvent handler receives both the tag list and the flag. The two session
        /// delegates take no arguments.
        /// </summary>
        public XID_DesignerLib._IXID_SimpleReadersControlEvents_OnTagEventEventHandler m_OnTagEventDelegate;
        
        public XID_DesignerLib._IXID_SimpleReadersControlEvents_OnSessionPausedEventHandler m_OnSessionPausedDelegate;
        
        public XID_DesignerLib._IXID_SimpleReadersControlEvents_OnSessionStoppedEventHandler m_OnSessionStoppedDelegate;
        
        public XID_DesignerLib._IXID_SimpleReadersControlEvents_OnActivateISO14443AEventHandler m_OnActivateISO14443ADelegate;
        
        public XID_DesignerLib._IXID_SimpleReadersControlEvents_OnActivateISO14443BEventHandler m_OnActivateISO14443BDelegate;
        
        public XID_DesignerLib._IXID_SimpleReadersControlEvents_OnActivateISO15693EventHandler m_OnActivateISO15693Delegate;
        
        /// <summary>
        /// The cookie starts at zero like the other sinks' cookies, and nothing in this class reads
        /// or changes it.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// The tag list and the boolean are passed on to the handler in the same order. If no
        /// handler is set, the event is dropped.
        /// </summary>
        public void OnTagEvent(XID_TagsList param1, bool param2) {
            if (this.m_OnTagEventDelegate != null) {
                this.m_OnTagEventDelegate(param1, param2);
            }
        }
        
        /// <summary>
        /// Both session events carry no data, so the handler learns only that the event happened.
        /// </summary>
        public void OnSessionPaused() {
            if (this.m_OnSessionPausedDelegate != null) {
                this.m_OnSessionPausedDelegate();
            }
        }
        
        public void OnSessionStopped() {
            if (this.m_OnSessionStoppedDelegate != null) {
                this.m_OnSessionStoppedDelegate();
            }
        }
        
        public void OnActivateISO14443A(string param1) {
            if (this.m_OnActivateISO14443ADelegate != null) {
                this.m_OnActivateISO14443ADelegate(param1);
            }
        }
        
        public void OnActivateISO14443B(string param1) {
            if (this.m_OnActivateISO14443BDelegate != null) {
                this.m_OnActivateISO14443BDelegate(param1);
            }
        }
        
        public void OnActivateISO15693(string param1) {
            if (this.m_OnActivateISO15693Delegate != null) {
                this.m_OnActivateISO15693Delegate(param1);
            }
        }
        
        /// <summary>
        /// All six delegates start null, so no event reaches managed code until its delegate field
        /// is assigned.
        /// </summary>
        internal _IXID_SimpleReadersControlEvents_SinkHelper() {
            this.m_dwCookie = 0;
            this.m_OnTagEventDelegate = null;
            this.m_OnSessionPausedDelegate = null;
            this.m_OnSessionStoppedDelegate = null;
            this.m_OnActivateISO14443ADelegate = null;
            this.m_OnActivateISO14443BDelegate = null;
            this.m_OnActivateISO15693Delegate = null;
        }
    }
}
