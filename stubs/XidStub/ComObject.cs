// Stand-in for the readers' COM server: a COM object made in C#, as Mono's runtime-callable
// wrapper calls it. Not the real server; it serves only the members that the program calls.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;

namespace XidStub
{
    // The shapes of the slots: each returns an HRESULT, a getter's value is its last argument.
    delegate int QueryInterface(IntPtr self, IntPtr iid, out IntPtr value);
    delegate int NoArgs(IntPtr self);
    delegate int PointerArg(IntPtr self, IntPtr value);
    delegate int IntArg(IntPtr self, int value);
    delegate int ShortArg(IntPtr self, short value);
    delegate int ByteArg(IntPtr self, byte value);
    delegate int PointerOut(IntPtr self, out IntPtr value);
    delegate int IntOut(IntPtr self, out int value);
    delegate int ShortOut(IntPtr self, out short value);
    delegate int IntIndex(IntPtr self, int index, out IntPtr value);
    delegate int ShortIndex(IntPtr self, short index, out IntPtr value);
    delegate int EnumNext(IntPtr self, int count, IntPtr variants, IntPtr fetched);

    /// <summary>
    /// One object behind one interface of the interop library: a block holding the address of a
    /// vtable, whose slots follow that interface's methods in declaration order after IUnknown
    /// (and IDispatch, unless the interface is IUnknown-only). Methods no one serves answer E_NOTIMPL.
    /// </summary>
    class ComObject
    {
        const int E_NOTIMPL = unchecked((int)0x80004001);
        const int DISP_E_BADINDEX = unchecked((int)0x8002000B);

        static readonly Dictionary<IntPtr, ComObject> made = new Dictionary<IntPtr, ComObject>();
        static readonly QueryInterface query = (IntPtr self, IntPtr iid, out IntPtr value) => { value = self; return 0; };
        static readonly NoArgs one = self => 1, notImplemented = self => E_NOTIMPL;

        readonly Type itf;
        readonly Dictionary<string, Delegate> slots = new Dictionary<string, Delegate>();
        IntPtr pointer;

        public ComObject(Type itf) => this.itf = itf;

        /// <summary>The object behind a pointer that the program hands back.</summary>
        public static T Of<T>(IntPtr pointer) where T : ComObject => (T)made[pointer];

        public ComObject Serve(string method, Delegate slot)
        {
            slots[method] = slot;
            return this;
        }

        public ComObject Do(string method, Action action) =>
            Serve(method, new NoArgs(self => { action(); return 0; }));

        public ComObject Take(string method, Action<IntPtr> action) =>
            Serve(method, new PointerArg((self, value) => { action(value); return 0; }));

        public ComObject Object(string property, Func<ComObject> get) =>
            Serve("get_" + property, new PointerOut((IntPtr self, out IntPtr value) => { value = get().Pointer; return 0; }));

        public ComObject Text(string property, Func<string> get) =>
            Serve("get_" + property, new PointerOut((IntPtr self, out IntPtr value) => { value = Marshal.StringToBSTR(get()); return 0; }));

        /// <summary>A list's Item: the object at an index, or DISP_E_BADINDEX.</summary>
        protected static int ItemAt<T>(List<T> items, int index, out IntPtr item) where T : ComObject
        {
            item = index >= 0 && index < items.Count ? items[index].Pointer : IntPtr.Zero;
            return item == IntPtr.Zero ? DISP_E_BADINDEX : 0;
        }

        public IntPtr Pointer
        {
            get
            {
                if (pointer != IntPtr.Zero)
                    return pointer;
                var table = new List<Delegate> { query, one, one };
                if (itf.GetCustomAttribute<InterfaceTypeAttribute>()?.Value != ComInterfaceType.InterfaceIsIUnknown)
                    table.AddRange(Enumerable.Repeat(notImplemented, 4));
                table.AddRange(itf.GetMethods().OrderBy(m => m.MetadataToken)
                    .Select(m => slots.TryGetValue(m.Name, out var slot) ? slot : notImplemented));
                IntPtr vtable = Marshal.AllocHGlobal(table.Count * IntPtr.Size);
                for (int i = 0; i < table.Count; i++)
                    Marshal.WriteIntPtr(vtable, i * IntPtr.Size, Marshal.GetFunctionPointerForDelegate(table[i]));
                pointer = Marshal.AllocHGlobal(IntPtr.Size);
                Marshal.WriteIntPtr(pointer, vtable);
                made[pointer] = this; // keeps the object and its slots' delegates for the life of the process
                return pointer;
            }
        }
    }

    /// <summary>IEnumVARIANT over a list's objects, as For Each asks for it.</summary>
    class Enumerator : ComObject
    {
        public Enumerator(IEnumerable<ComObject> items) : base(typeof(System.Runtime.InteropServices.ComTypes.IEnumVARIANT))
        {
            var rest = new Queue<ComObject>(items);
            Serve("Next", new EnumNext((self, count, variants, fetched) =>
            {
                int n = 0;
                for (; n < count && rest.Count > 0; n++)
                {
                    IntPtr variant = variants + n * (8 + 2 * IntPtr.Size);
                    Marshal.WriteInt16(variant, (short)VarEnum.VT_DISPATCH);
                    Marshal.WriteIntPtr(variant, 8, rest.Dequeue().Pointer);
                }
                if (fetched != IntPtr.Zero)
                    Marshal.WriteInt32(fetched, n);
                return n == count ? 0 : 1;
            }));
        }
    }
}
