// Stand-in for the readers' COM server and the readers themselves: CoCreateInstance (stubs/ole32.c)
// comes here. What the readers see, the field, is read from a text file: XID_FIELD, else field.txt
// beside this assembly. A "reader <Model> <ID> <Port>" line is a reader; the "tag <Type> <UID>
// [data text]" lines after it lie in its field; a line starting with # is a comment.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Text.RegularExpressions;
using XID_DesignerLib;

namespace XidStub
{
    /// <summary>
    /// Create turns a CLSID into one of five served objects and returns its interface pointer, or
    /// zero for any other CLSID. The field file is parsed into devices and their tags only when
    /// DetectDevices is called, and GetDevices copies that last result into the list passed in, so
    /// calling GetDevices before any DetectDevices leaves the list empty. FindCards, ReadData and
    /// WriteData see only tags of enabled standards that lie in readers that are both set as used
    /// and linked. Data written to a tag is kept per UID in one static table shared by all readers.
    /// Beep and do_Signal print to standard error, and only for a linked reader.
    /// </summary>
    public static class Server
    {
        public static IntPtr Create(IntPtr clsid)
        {
            var id = (Guid)Marshal.PtrToStructure(clsid, typeof(Guid));
            ComObject made = id == typeof(XID_ManagerClass).GUID ? new Manager()
                : id == typeof(XID_DevicesListClass).GUID ? new DevicesList()
                : id == typeof(XID_TagsListClass).GUID ? new TagsList()
                : id == typeof(XID_SimpleReadersControlClass).GUID ? new ReadersControl()
                : id == typeof(XID_ControlXClass).GUID ? (ComObject)new ControlX()
                : null;
            return made?.Pointer ?? IntPtr.Zero;
        }
    }

    /// <summary>A tag lying in a reader's field. What is written to it stays for the life of the process.</summary>
    class FieldTag
    {
        static readonly Dictionary<string, string> written = new Dictionary<string, string>();
        public string Type, UID, Text;

        public string Data
        {
            get => written.TryGetValue(UID, out var data) ? data : Text;
            set => written[UID] = value;
        }
    }

    class Manager : ComObject
    {
        List<Device> detected = new List<Device>();

        public Manager() : base(typeof(IXID_Manager))
        {
            Do("DetectDevices", () => detected = Detect());
            Take("GetDevices", list =>
            {
                var devices = Of<DevicesList>(list).Items;
                devices.Clear();
                devices.AddRange(detected);
            });
        }

        static List<Device> Detect()
        {
            string path = Environment.GetEnvironmentVariable("XID_FIELD")
                ?? Path.Combine(Path.GetDirectoryName(typeof(Manager).Assembly.Location), "field.txt");
            var readers = new List<Device>();
            if (!File.Exists(path))
                return readers;
            foreach (string line in File.ReadAllLines(path))
            {
                var item = Regex.Match(line, @"^\s*(reader|tag)\s+(\S+)\s+(\S+)(?:\s+(.*))?$");
                if (item.Groups[1].Value == "reader")
                    readers.Add(new Device(item.Groups[2].Value, item.Groups[3].Value, item.Groups[4].Value.Trim()));
                else if (item.Success && readers.Count > 0)
                    readers.Last().Field.Add(new FieldTag { Type = item.Groups[2].Value, UID = item.Groups[3].Value, Text = item.Groups[4].Value });
            }
            return readers;
        }
    }

    class Device : ComObject
    {
        public readonly string ID;
        public readonly List<FieldTag> Field = new List<FieldTag>();

        public Device(string model, string id, string port) : base(typeof(IXID_Device))
        {
            ID = id;
            Text("Model", () => model).Text("ID", () => id).Text("Port", () => port);
        }
    }

    class DevicesList : ComObject
    {
        public readonly List<Device> Items = new List<Device>();

        public DevicesList() : base(typeof(IXID_DevicesList))
        {
            Serve("get_Count", new ShortOut((IntPtr self, out short count) => { count = (short)Items.Count; return 0; }));
            Serve("get_Item", new ShortIndex((IntPtr self, short index, out IntPtr item) => ItemAt(Items, index, out item)));
            Serve("GetEnumerator", new PointerOut((IntPtr self, out IntPtr enumerator) => { enumerator = new Enumerator(Items).Pointer; return 0; }));
        }
    }

    class Tag : ComObject
    {
        public readonly string Type, UID;
        public string Data = "";

        public Tag(FieldTag found) : base(typeof(IXID_Tag))
        {
            Type = found.Type;
            UID = found.UID;
            Text("TypeStr", () => Type).Text("ID", () => UID).Text("AllDataAsTextString", () => Data);
        }
    }

    class TagsList : ComObject
    {
        public readonly List<Tag> Items = new List<Tag>();

        public TagsList() : base(typeof(IXID_TagsList))
        {
            Serve("get_Count", new IntOut((IntPtr self, out int count) => { count = Items.Count; return 0; }));
            Serve("get_Item", new IntIndex((IntPtr self, int index, out IntPtr item) => ItemAt(Items, index, out item)));
        }
    }

    /// <summary>The Use... switches: each enables the tags of its Type.</summary>
    class Standards : ComObject
    {
        public readonly HashSet<string> Enabled = new HashSet<string>();

        public Standards() : base(typeof(IXID_UseStandards))
        {
            foreach (string type in new[] { "ISO14443A", "ISO14443B", "ISO15693", "EPC_G2C1UHF" })
                Serve("set_Use" + type, new ShortArg((self, on) =>
                {
                    if (on != 0) Enabled.Add(type); else Enabled.Remove(type);
                    return 0;
                }));
        }
    }

    class ReadersControl : ComObject
    {
        public readonly List<Device> Linked = new List<Device>();

        public ReadersControl() : base(typeof(IXID_SimpleReadersControl))
        {
            ComObject find = new FindCards(this), read = new ReadData(this), write = new WriteData(this);
            Take("LinkReaders", list => Linked.AddRange(Of<DevicesList>(list).Items));
            Do("UnlinkAllReaders", Linked.Clear);
            Take("Beep", reader =>
            {
                if (Linked.Contains(Of<Device>(reader)))
                    Console.Error.WriteLine(Of<Device>(reader).ID + " beep");
            });
            Object("FindCards", () => find).Object("ReadData", () => read).Object("WriteData", () => write);
        }
    }

    /// <summary>What FindCards, ReadData and WriteData share: the standards and the readers they use.</summary>
    class TagTask : ComObject
    {
        readonly ReadersControl control;
        protected readonly Standards Standards = new Standards();
        DevicesList used = new DevicesList();

        protected TagTask(Type itf, ReadersControl control) : base(itf)
        {
            this.control = control;
            Object("ExpectedCardsStandards", () => Standards);
            Take("set_UsedReaders", list => used = Of<DevicesList>(list));
        }

        /// <summary>The tags in the field of the readers that are both used and linked.</summary>
        protected IEnumerable<FieldTag> Field => used.Items.Where(control.Linked.Contains).SelectMany(reader => reader.Field);

        /// <summary>Each tag of a list whose standard is enabled and that lies in the field.</summary>
        protected void EachInField(IntPtr list, Action<Tag, FieldTag> act)
        {
            foreach (var tag in Of<TagsList>(list).Items.Where(t => Standards.Enabled.Contains(t.Type)))
            {
                var lying = Field.FirstOrDefault(t => t.UID == tag.UID);
                if (lying != null)
                    act(tag, lying);
            }
        }
    }

    class FindCards : TagTask
    {
        int expected;

        public FindCards(ReadersControl control) : base(typeof(IXID_SRC_FindCards), control)
        {
            Serve("set_ExpectedCardsCount", new IntArg((self, count) => { expected = count; return 0; }));
            Take("Execute", list =>
            {
                var tags = Of<TagsList>(list).Items;
                tags.Clear();
                tags.AddRange(Field.Where(t => Standards.Enabled.Contains(t.Type)).Take(expected).Select(t => new Tag(t)));
            });
        }
    }

    class ReadData : TagTask
    {
        public ReadData(ReadersControl control) : base(typeof(IXID_SRC_ReadData), control) =>
            Take("Execute", list => EachInField(list, (tag, lying) => tag.Data = lying.Data));
    }

    class WriteData : TagTask
    {
        string text = "";

        public WriteData(ReadersControl control) : base(typeof(IXID_SRC_WriteData), control)
        {
            Take("set_AllDataAsTextString", value => text = Marshal.PtrToStringBSTR(value));
            Take("Execute", list => EachInField(list, (tag, lying) => lying.Data = text));
        }
    }

    class ControlX : ComObject
    {
        readonly List<Device> linked = new List<Device>();
        Device selected;
        bool blink;
        byte count;
        XID_eSignalTypes type;
        XID_eLedColor color;

        public ControlX() : base(typeof(IXID_ControlX))
        {
            var signal = new ComObject(typeof(IXID_SignalFuncs))
                .Serve("set_in_LedBlink", new ShortArg((self, on) => { blink = on != 0; return 0; }))
                .Serve("set_in_SignalsCount", new ByteArg((self, value) => { count = value; return 0; }))
                .Serve("set_in_SignalType", new IntArg((self, value) => { type = (XID_eSignalTypes)value; return 0; }))
                .Serve("set_in_LedColor", new IntArg((self, value) => { color = (XID_eLedColor)value; return 0; }))
                .Do("do_Signal", () =>
                {
                    if (selected != null && linked.Contains(selected))
                        Console.Error.WriteLine($"{selected.ID} signal {type} {color} {(blink ? "blink" : "steady")} {count}");
                });
            var anyType = new ComObject(typeof(IXID_AnyTypeFuncs)).Object("Signal", () => signal);
            var query = new ComObject(typeof(IXID_QueryDevices)).Object("AnyType", () => anyType);
            Take("LinkDevices", list => linked.AddRange(Of<DevicesList>(list).Items));
            Do("UnlinkAllDevices", linked.Clear);
            Take("SelectDevice", device => selected = Of<Device>(device));
            Object("QueryDevices", () => query);
        }
    }
}
