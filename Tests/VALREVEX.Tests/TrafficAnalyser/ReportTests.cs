using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using ReportAnalyser;
using TrafficAnalyser;
using TrafficAnalyser.Helpers;
using TrafficAnalyser.ReportBase;
using Xunit;

namespace VALREVEX.Tests.Analyser
{
    /// <summary>
    /// Each report of the ReportAnalyser plug-in computed on the loaded test inventory (see
    /// TestInventory for the counts by hand).
    /// </summary>
    public class ReportTests
    {
        private static readonly Lazy<Dictionary<ulong, Ring>> Rings = new Lazy<Dictionary<ulong, Ring>>(
            () => LoadManager.LoadInventory(TestInventory.Save(TestInventory.Build(new DateTime(2026, 1, 2)), "reports.xml")));

        private static List<Parameter> Select(ulong ring, params ulong[] nodes)
        {
            var parameters = new List<Parameter> { new Parameter { Type = Parameter.ParamType.Ring, Value = ring } };
            parameters.AddRange(nodes.Select(node => new Parameter { Type = Parameter.ParamType.Node, Value = node }));
            return parameters;
        }

        private static object[][] Calculate(ReportAnalyserBase report, List<Parameter> parameters)
        {
            report.Calculate(Rings.Value, parameters);
            var rows = report.GetDataItems();
            Assert.All(rows, row => Assert.Equal(report.GetColumns().Count, row.Count));
            return rows.Select(row => row.ToArray()).ToArray();
        }

        private const string Alpha = "Node 1 [Alpha]", Beta = "Node 2 [Beta]";

        [Fact]
        public void PlugIn_OffersTheRibbonsReportsInEveryMenu()
        {
            var reports = typeof(NodeReportBase).Assembly.GetTypes()
                                                .Where(t => !t.IsAbstract && t.IsSubclassOf(typeof(ReportAnalyserBase)))
                                                .Select(t => (ReportAnalyserBase)Activator.CreateInstance(t))
                                                .ToList();

            Assert.Equal(Enum.GetValues(typeof(ReportAnalyserBase.ReportOrientation)).Cast<ReportAnalyserBase.ReportOrientation>().OrderBy(o => o),
                         reports.Select(r => r.Orientation).Distinct().OrderBy(o => o));
            var names = reports.Select(r => r.Orientation + ": " + r.GenericTitle).ToList();
            Assert.Contains("CircuitTrace: By Bandwidth (Drop)", names);
            Assert.Contains("CircuitTrace: By Bandwidth (Line)", names);
            Assert.Contains("CircuitTrace: By Unit and Port", names);
            Assert.Contains("ATR: By Bandwidth (Line)", names);
            Assert.Equal(reports.Count, reports.Select(r => r.Name).Distinct().Count());
        }

        /// <summary>The ribbon's Help opens help.chm beside the exe: a compiled help file (ITSF) holding the help page.</summary>
        [Fact]
        public void RibbonHelp_HelpFileShipsBesideTheExe()
        {
            string chm = Path.Combine(Path.GetDirectoryName(typeof(LoadManager).Assembly.Location), "help.chm");
            string content = System.Text.Encoding.ASCII.GetString(File.ReadAllBytes(chm));

            Assert.StartsWith("ITSF", content);
            Assert.Contains("/help.html", content);
        }

        [Fact]
        public void CircuitTraceByBandwidthDrop_ListsAssignedDropVtsWithTheirJifUnit()
        {
            var report = new CircuitTraceByBandwidthDrop();
            var rows = Calculate(report, Select(TestInventory.Ring1, TestInventory.Node11, TestInventory.Node12));

            Assert.Equal(new[] { "Node", "Optic", "Drop VT", "STS-1", "JIF Port", "JIF Slot", "JIF Unit" }, report.GetColumns().Select(c => c.Header));
            Assert.Equal(new[]
            {
                new object[] { Alpha, "OC-3 Right", 1, 1, 1, 2, "jif-a" },
                new object[] { Alpha, "OC-3 Right", 3, 1, 1, 3, "-" },
                new object[] { Beta, "OC-3 Right", 1, 1, 2, 3, "-" }
            }, rows);
            Assert.Equal("North", report.RingAlias);
        }

        [Fact]
        public void CircuitTraceByBandwidthLine_ListsAssignedLineVtsWithTheirSts1()
        {
            var rows = Calculate(new CircuitTraceByBandwidthLine(), Select(TestInventory.Ring1, TestInventory.Node12));

            Assert.Equal(new[]
            {
                new object[] { Beta, "OC-3 Right", "CBW-A", "VT_Tie", 10, 1, "No" },
                new object[] { Beta, "OC-3 Right", "CBW-A", "VT_Tie", 11, 1, "No" },
                new object[] { Beta, "OC-3 Right", "CBW-A", "VT_Tie", 5, 2, "No" },
                new object[] { Beta, "OC-3 Right", "CBW-B", "CBW_3", 20, 1, "No" },
                new object[] { Beta, "OC-3 Right", "CBW-B", "CBW_3", 21, 1, "No" }
            }, rows);
        }

        [Fact]
        public void CircuitTraceByUnitAndPort_ListsUnitsOfTheChosenTypesWithTheirParents()
        {
            var parameters = Select(TestInventory.Ring1, TestInventory.Node11);
            parameters.Add(new Parameter { Type = Parameter.ParamType.UnitType, Value = 8 });
            parameters.Add(new Parameter { Type = Parameter.ParamType.UnitType, Value = 40 });

            var rows = Calculate(new CircuitTraceByUnitAndPort(), parameters);

            Assert.Equal(new[]
            {
                new object[] { Alpha, "104", "4W VF", "-", (byte)1, (byte)1, (byte)1, (byte)5, "cdax" },
                new object[] { Alpha, "cdax", "CDAX", "L", (byte)1, (byte)1, (byte)1, (byte)0, "" }
            }, rows);
        }

        [Fact]
        public void AtrByBandwidthLine_ComparesActiveAndBackupImagePerCbwPort()
        {
            var rows = Calculate(new AtrByBandwidthLine(), Select(TestInventory.Ring1, TestInventory.Node11));

            Assert.Equal(new[]
            {
                new object[] { Alpha, "OC-3 Right", "CBW-A", "VT_Tie", "VT_Tie", 3, 3, "Yes" },
                new object[] { Alpha, "OC-3 Right", "CBW-B", "CBW_3", "VT_Tie", 2, 0, "No" },
                new object[] { Alpha, "OC-3 Left", "CBW-A", "VT_Tie", "VT_Tie", 3, 3, "Yes" },
                new object[] { Alpha, "OC-3 Left", "CBW-B", "Disabled", "VT_Tie", 2, 0, "No" }
            }, rows);
        }

        /// <summary>On an OC-48, Mode 72 (bit 6 with bit 3) is a CBW-24 port; Mode 8 stays CBW-12.</summary>
        [Fact]
        public void AtrByBandwidthLine_Oc48Mode72_IsCbw24()
        {
            Assert.Equal(CbwPort.CbwModes.CBW_24, new CbwPort { ParentUnitType = Unit.UnitTypes.Oc48, Mode = 72 }.CbwMode);
            Assert.Equal(CbwPort.CbwModes.CBW_12, new CbwPort { ParentUnitType = Unit.UnitTypes.Oc48, Mode = 8 }.CbwMode);
        }

        [Fact]
        public void DropVtUtilization_CountsAssignedAndFreeDropVtsForThePieChart()
        {
            var report = new DropVtUtilization();
            var rows = Calculate(report, Select(TestInventory.Ring1, TestInventory.Node11, TestInventory.Node12));

            Assert.Equal(ReportAnalyserBase.ReportTypes.PieChart, report.ReportType);
            // The pie chart plots the column named by the report title.
            Assert.Equal(report.GetReportTitle(), report.GetColumns()[1].Header);
            Assert.Equal(new[] { new object[] { "Assigned", 3 }, new object[] { "Free", 6 } }, rows);
        }

        /// <summary>A drop VT whose VtAssign is missing keeps JifPortValue -1, the empty value: free, on no JIF port.</summary>
        [Fact]
        public void DropVtUtilization_DropVtWithoutVtAssign_CountsAsFree()
        {
            var vt = new VT { ParentUnitType = Unit.UnitTypes.Oc3, ParentUnitOption = 5, IsDrop = true };

            Assert.False(vt.JifPortVtAssigned);
            Assert.Equal(-1, vt.JifPort);
        }

        [Fact]
        public void UnitsPerNode_CountsUnitTypesPerNodeInNodeColumns()
        {
            var report = new UnitsPerNode();
            var rows = Calculate(report, Select(TestInventory.Ring1, TestInventory.Node11, TestInventory.Node12));

            Assert.Equal(ReportAnalyserBase.ReportTypes.NodeDetails, report.ReportType);
            var columns = report.GetColumns();
            Assert.Equal(new[] { "Unit Type", "Node 1", "Node 2", "Total" }, columns.Select(c => c.Header));
            Assert.Equal(new[] { "", "Alpha", "Beta", "" }, columns.Select(c => c.ColumnType == Column.ColumnTypes.NodeCounter ? c.NodeInfo.NodeAlias : ""));
            Assert.Equal(new[]
            {
                new object[] { "4W VF", 1, 0, 1 },
                new object[] { "CDAX", 1, 0, 1 },
                new object[] { "JIF", 1, 0, 1 },
                new object[] { "OC-3", 2, 1, 3 },
                new object[] { "SPE-JIF", 1, 0, 1 },
                new object[] { "VIDEO I/O", 1, 0, 1 }
            }, rows);
        }

        [Fact]
        public void AvailablePorts_ListsFreePortsOfTheChosenPortTypes()
        {
            var report = new AvailablePorts();
            var parameters = Select(TestInventory.Ring1, TestInventory.Node11);
            parameters.Add(new Parameter { Type = Parameter.ParamType.PortType, Value = (ulong)PathElement.PortTypes.Cbw });
            parameters.Add(new Parameter { Type = Parameter.ParamType.PortType, Value = (ulong)PathElement.PortTypes.JifPort });
            parameters.Add(new Parameter { Type = Parameter.ParamType.PortType, Value = (ulong)PathElement.PortTypes.Chan });

            var rows = Calculate(report, parameters);

            Assert.Equal(ReportAnalyserBase.ReportTypes.NodeDetails, report.ReportType);
            Assert.Equal(new[]
            {
                new object[] { Alpha, "oc3-101", "OC-3", "CBW", 2, "" },
                new object[] { Alpha, "oc3-102", "OC-3", "CBW", 2, "B" },
                // JIF ports: 101 drops VTs 1 and 3 to JIF port 1, 102 drops none.
                new object[] { Alpha, "oc3-101", "OC-3", "JIF", 4, "2, 3, 4" },
                new object[] { Alpha, "oc3-102", "OC-3", "JIF", 4, "1, 2, 3, 4" },
                new object[] { Alpha, "104", "4W VF", "Channel", 2, "" }
            }, rows);
        }

        /// <summary>An Ether 1000 (-94 paddleboard, valid module A) offers its ports 1 to 4 except the assigned one.</summary>
        [Fact]
        public void AvailablePorts_EtherUnit_OffersOnlyUnassignedPorts()
        {
            var ether = new EtherUnit(401) { TypeID = 41, PaddleboardValue = 180, ModuleAValue = 40 };
            ether.EtherPorts = Enumerable.Range(0, 5).Select(i => new EtherPort { ID = i, Assigned = i == 2 }).ToList();

            Assert.Equal(new[] { 1, 3, 4 }, ether.GetAvailableEtherPorts().Select(p => p.ID).ToArray());
        }

        [Fact]
        public void OpticPerformance_ListsLevelsAndErrorCountsPerOptic()
        {
            var rows = Calculate(new OpticPerformance(), Select(TestInventory.Ring2, TestInventory.Node21));

            Assert.Equal(new[] { new object[] { "Node 1 [Gamma]", "OC-12 Left", "XX-00-00", 0.0, 0.0, 0.0, 0.0, 0u, 0u, "", "" } }, rows);

            rows = Calculate(new OpticPerformance(), Select(TestInventory.Ring1, TestInventory.Node11));
            Assert.Equal(new object[] { Alpha, "OC-3 Right", "05-21-101", -3.0, -12.0, 0.0, 0.0, 7u, 0u, "", "1E-9" }, rows[0]);
            Assert.Equal(2, rows.Length);
        }
    }
}
