using System;
using System.Collections.Generic;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;
using Ens = ExternalNetworkStructure;

namespace VALREVEX.Tests.Analyser
{
    /// <summary>
    /// Builds a small traffic inventory the way the capture writes it: ring 1 with two nodes
    /// (OC3 optics with ATR images, a JIF and a CDAX, a channel unit with an alternative channel,
    /// a video unit, a SPE-JIF and a unit not used for traffic) and ring 2 with one node (an old
    /// OC12). Drop VTs: optic 101 has VT 1 on JIF port 1 slot 2 (the JIF unit 103) and VT 3 on JIF
    /// port 1 slot 3, 102 none, 201 VT 1 on JIF port 2 slot 3; 0x1F marks a free drop VT.
    /// </summary>
    internal static class TestInventory
    {
        public const ulong Ring1 = 0x00100000, Ring2 = 0x00200000;
        public const ulong Node11 = Ring1 | 1, Node12 = Ring1 | 2, Node21 = Ring2 | 1;

        /// <summary>
        /// The version check compares with the entry assembly, which the test runner's AppDomain
        /// lacks. Mono makes the first assembly executed in a domain its entry assembly, so the
        /// analyser's own exe is executed once here: its WPF Main cannot run under Mono and throws,
        /// leaving TrafficAnalyser.exe as the entry assembly, as when the analyser runs (the first
        /// attempt fails while loading the App class, before Mono records the entry assembly).
        /// </summary>
        public static void EnsureEntryAssembly()
        {
            for (int attempt = 0; attempt < 3 && Assembly.GetEntryAssembly() == null; attempt++)
            {
                try
                {
                    AppDomain.CurrentDomain.ExecuteAssembly(typeof(global::TrafficAnalyser.LoadManager).Assembly.Location);
                }
                catch (Exception)
                {
                }
            }
        }

        /// <summary>
        /// The version string the analyser accepts in this process (same build as the entry assembly).
        /// </summary>
        public static string CurrentVersion(int buildOffset = 0)
        {
            EnsureEntryAssembly();
            Version v = Assembly.GetEntryAssembly().GetName().Version;
            return new Version(Math.Max(v.Major, 0), Math.Max(v.Minor, 0), v.Build + buildOffset, Math.Max(v.Revision, 0)).ToString();
        }

        public static string Save(Ens.Network network, string fileName)
        {
            string path = Path.Combine(Path.GetTempPath(), "ta-tests-" + Guid.NewGuid().ToString("N") + "-" + fileName);
            using (var writer = new StreamWriter(path))
            {
                new XmlSerializer(typeof(Ens.Network)).Serialize(writer, network);
            }
            return path;
        }

        public static Ens.Network Build(DateTime timestamp)
        {
            var network = new Ens.Network { CompanyName = "Test Company", LastUpdated = timestamp, VistaNETVersion = CurrentVersion() };

            var ring1 = new Ens.Ring { ID = Ring1, Number = 1, Alias = "North", Timestamp = timestamp };
            var node11 = new Ens.Node { ID = Node11, Number = 1, Alias = "Alpha", RightNodeID = Node12, LeftOpticID = 101, RightOpticID = 102, Timestamp = timestamp };
            node11.NodeTies.Add(new Ens.NodeTie { NodeID = Node11, UnitIdNear = 101, PortIdNear = 1, UnitIdFar = 201, PortIdFar = 2 });
            node11.Units.Add(Oc3(101, 1, new[] { 1, 0x1F, 2 }, 56));
            node11.Units.Add(Oc3(102, 2, new[] { 0x1F, 0x1F, 0x1F }, 0x80));
            node11.Units.Add(Jif(103));
            node11.Units.Add(Channel(104));
            node11.Units.Add(Video(105));
            node11.Units.Add(SpeJif(106));
            node11.Units.Add(new Ens.Unit { ID = 107, TypeID = 8, Alias = "unused", UsedForTM = false });
            node11.Units.Add(Cdax(108));

            var node12 = new Ens.Node { ID = Node12, Number = 2, Alias = "Beta", RightNodeID = Node11, LeftOpticID = 201, Timestamp = timestamp };
            node12.NodeTies.Add(new Ens.NodeTie { NodeID = Node12, UnitIdNear = 201, PortIdNear = 2, UnitIdFar = 101, PortIdFar = 1 });
            node12.Units.Add(Oc3(201, 1, new[] { 0x0A, 0x1F, 0x1F }, 56));
            ring1.Nodes.Add(node11);
            ring1.Nodes.Add(node12);

            var ring2 = new Ens.Ring { ID = Ring2, Number = 2, Alias = "South", Timestamp = timestamp };
            var node21 = new Ens.Node { ID = Node21, Number = 1, Alias = "Gamma", LeftOpticID = 301, Timestamp = timestamp };
            node21.Units.Add(Oc12Old(301));
            ring2.Nodes.Add(node21);

            network.Rings.Add(ring1);
            network.Rings.Add(ring2);
            return network;
        }

        public static ulong Subpath(byte level, byte side = 0, byte cbw = 0, byte jif = 0, byte vt = 0, byte channel = 0)
        {
            return level | ((ulong)channel << 16) | ((ulong)vt << 32) | ((ulong)jif << 40) | ((ulong)cbw << 48) | ((ulong)side << 56);
        }

        private static Ens.Group Group(string name, params Ens.Datapoint[] datapoints)
        {
            var group = new Ens.Group { Name = name };
            group.Datapoints.AddRange(datapoints);
            return group;
        }

        private static Ens.Datapoint Dp(string name, int arrayIndex, object value)
        {
            return new Ens.Datapoint { Name = name, ArrayIndex = arrayIndex, Value = Convert.ToString(value) };
        }

        /// <summary>
        /// An OC3 with Option 5 (new layout, ATR): drop port X with three VTs (JIF assignments
        /// vtAssign), CBW port A (VT tie, Mode 2; VTs 10 and 11 on STS-1 1, VT 5 on STS-1 2) and
        /// port B (Mode portBMode; VTs 20 and 21 on STS-1 1, the third free), three slots each; STS-1
        /// 3 is bulk. The backup image has port A alike and port B as a VT tie without VTs.
        /// </summary>
        private static Ens.Unit Oc3(ulong id, byte side, int[] vtAssign, int portBMode)
        {
            var unit = new Ens.Unit { ID = id, TypeID = 32, Type = "OC-3", Alias = "oc3-" + id, Option = 5, Side = side, UsedForTM = true, Subpath = Subpath(3, side), SerialNumber = (5UL << 20) | (21UL << 13) | id };
            unit.Groups.Add(Group("Base", Dp("Rack", 0, 1), Dp("Shelf", 0, 2), Dp("Slot", 0, side), Dp("AllowConfigTwo", 0, "True"), Dp("ActiveConfig", 0, "1"), Dp("BackupConfig", 0, "2"),
                                  Dp("StsTypeValue", 0, 1), Dp("StsTypeValue", 1, 1), Dp("StsTypeValue", 2, 0), Dp("XmtPower", 0, "-3"), Dp("OpticRcvLevel", 0, "-12")));
            var tsi = Group("Tsi", Dp("CbwPort", 0, 2), Dp("CbwPort", 1, portBMode), Dp("StsTypeValue", 0, 1));
            var backup = Group("TsiBackup", Dp("CbwPort", 0, 2), Dp("CbwPort", 1, 2));
            for (int i = 0; i < 3; i++)
            {
                tsi.Datapoints.Add(Dp("PortX", i, i + 1));
                tsi.Datapoints.Add(Dp("PortA", i, i == 2 ? 0x20 | 5 : i + 10));
                tsi.Datapoints.Add(Dp("PortB", i, i == 2 ? 255 : i + 20));
                tsi.Datapoints.Add(Dp("SlotA", i, 255));
                tsi.Datapoints.Add(Dp("SlotB", i, i == 0 ? 1 : 255));
                backup.Datapoints.Add(Dp("PortX", i, i + 1));
                backup.Datapoints.Add(Dp("PortA", i, i == 2 ? 0x20 | 5 : i + 10));
                backup.Datapoints.Add(Dp("VtAssign", i, vtAssign[i]));
            }
            unit.Groups.Add(tsi);
            unit.Groups.Add(backup);
            unit.Groups.Add(Group("CBW", Dp("CbwStatus", 0, "OK"), Dp("CbwStatus", 1, "OK"), Dp("CbwTypeID", 0, 32), Dp("CbwTypeID", 1, 21)));
            var vtGroup = Group("VT");
            for (int i = 0; i < 3; i++)
            {
                vtGroup.Datapoints.Add(Dp("VtAssign", i, vtAssign[i]));
                vtGroup.Datapoints.Add(Dp("VtStatus", i, "OK"));
                vtGroup.Datapoints.Add(Dp("VtTypeID", i, vtAssign[i] == 0x1F ? 0 : 21));
            }
            unit.Groups.Add(vtGroup);
            unit.Groups.Add(Group("Errors", Dp("CvS", 0, 7), Dp("BerL", 0, "1E-9")));
            return unit;
        }

        /// <summary>
        /// An OC12 with Option 2 (old layout, no ATR): seven ports, STS types in Base.
        /// </summary>
        private static Ens.Unit Oc12Old(ulong id)
        {
            var unit = new Ens.Unit { ID = id, TypeID = 51, Type = "OC-12", Option = 2, Side = 2, UsedForTM = true, Subpath = Subpath(3, 2) };
            var baseGroup = Group("Base");
            for (int i = 0; i < 12; i++)
                baseGroup.Datapoints.Add(Dp("StsTypeValue", i, 1));
            unit.Groups.Add(baseGroup);
            unit.Groups.Add(Group("Tsi", Dp("CbwSlot", 0, 2), Dp("PortX", 0, 1), Dp("PortX", 1, 2), Dp("SpePort", 0, 0x21)));
            unit.Groups.Add(Group("CBW", Dp("CbwStatus", 0, "OK")));
            unit.Groups.Add(Group("VT", Dp("VtAssign", 0, 1), Dp("VtAssign", 1, 0)));
            return unit;
        }

        /// <summary>
        /// A JIF on side 1, CBW 1 (the drop port), JIF port 1, VT 1.
        /// </summary>
        private static Ens.Unit Jif(ulong id)
        {
            var unit = new Ens.Unit { ID = id, TypeID = 21, Type = "JIF", Alias = "jif-a", Option = 1, Side = 1, UsedForTM = true, Subpath = Subpath(6, 1, 1, 1, 1) };
            unit.Groups.Add(Group("Base", Dp("Rack", 0, 1), Dp("Shelf", 0, 1), Dp("Slot", 0, 7), Dp("JvtConfig", 0, 8)));
            return unit;
        }

        /// <summary>
        /// A 4W VF channel unit on channel 5 with path elements 5 (its own) and 9 (an alternative).
        /// </summary>
        private static Ens.Unit Channel(ulong id)
        {
            var unit = new Ens.Unit { ID = id, TypeID = 8, Type = "4W VF", Option = 12, Side = 1, UsedForTM = true, Subpath = Subpath(8, 1, 1, 1, 1, 5) };
            unit.PathElements.Add(new Ens.PathElement { ID = 0, Value = 5 });
            unit.PathElements.Add(new Ens.PathElement { ID = 1, Value = 9 });
            unit.Groups.Add(Group("Base", Dp("Rack", 0, 1), Dp("Shelf", 0, 1), Dp("Slot", 0, 9)));
            return unit;
        }

        /// <summary>
        /// A CDAX (a DS0 JIF) on side 2 at the channel unit's CBW, JIF and VT: its parent.
        /// </summary>
        private static Ens.Unit Cdax(ulong id)
        {
            var unit = new Ens.Unit { ID = id, TypeID = 40, Type = "CDAX", Alias = "cdax", Option = 1, Side = 2, UsedForTM = true, Subpath = Subpath(6, 2, 1, 1, 1) };
            unit.Groups.Add(Group("Base", Dp("Rack", 0, 1), Dp("Shelf", 0, 1), Dp("Slot", 0, 8)));
            return unit;
        }

        private static Ens.Unit Video(ulong id)
        {
            var unit = new Ens.Unit { ID = id, TypeID = 39, Type = "VIDEO I/O", Option = 1, Side = 1, UsedForTM = true, Subpath = Subpath(7, 1) };
            unit.Groups.Add(Group("Base", Dp("Rack", 0, 1), Dp("Shelf", 0, 3), Dp("Slot", 0, 1)));
            return unit;
        }

        private static Ens.Unit SpeJif(ulong id)
        {
            var unit = new Ens.Unit { ID = id, TypeID = 144, Type = "SPE-JIF", Option = 1, Side = 1, UsedForTM = true, Subpath = Subpath(5, 1, 2) };
            var baseGroup = Group("Base");
            for (int i = 0; i < 28; i++)
                baseGroup.Datapoints.Add(Dp("VtAssign", i, i < 2 ? 1 : 0));
            unit.Groups.Add(baseGroup);
            return unit;
        }
    }
}
