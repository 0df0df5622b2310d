using System.Collections.Generic;
using System.Linq;
using TrafficAnalyser;
using TrafficAnalyser.Helpers;

namespace ReportAnalyser
{
    /// <summary>
    /// ATR: for each optic with a backup configuration image, each CBW (line) port's mode and
    /// assigned VTs in the active and the backup image.
    /// </summary>
    public class AtrByBandwidthLine : NodeReportBase
    {
        public AtrByBandwidthLine()
        {
            GenericTitle = "By Bandwidth (Line)";
            Category = "ATR";
            Description = "Active and backup configuration of each CBW port of ATR optics.";
            Orientation = ReportOrientation.ATR;
            ReportHierarchy = 1;
            ShowNodesList = true;
            AllowMultipleNodes = true;
        }

        protected override void Calculate(List<KeyValuePair<Ring, Node>> nodes, List<Parameter> parameters)
        {
            AddColumns("Node", "Optic", "CBW Port", "Active Mode", "Backup Mode", "Active VTs", "Backup VTs", "Same");
            Columns[7].NeedsValueValidation = true;

            foreach (var entry in nodes)
            {
                Node node = entry.Value;
                foreach (OpticUnit optic in node.OpticUnits.Where(o => o.ActiveConfigImage != null && o.BackupConfigImage != null))
                {
                    foreach (CbwPort active in optic.ActiveConfigImage.CbwPorts.Where(p => p != null && p.ID > 0))
                    {
                        CbwPort backup = optic.BackupConfigImage.CbwPorts.FirstOrDefault(p => p != null && p.ID == active.ID);
                        int activeVts = active.VTs.Count(vt => vt != null && vt.Assigned);
                        int backupVts = backup == null ? 0 : backup.VTs.Count(vt => vt != null && vt.Assigned);
                        bool same = backup != null && backup.CbwMode == active.CbwMode && backupVts == activeVts;
                        DataItems.Add(new List<object>
                        {
                            NodeName(node),
                            OpticName(optic),
                            CbwPort.GetCbwLetter(active.ID, true),
                            active.CbwMode.ToString(),
                            backup == null ? "-" : backup.CbwMode.ToString(),
                            activeVts,
                            backupVts,
                            same ? "Yes" : "No"
                        });
                    }
                }
            }
        }
    }

    /// <summary>
    /// Utilization: drop VTs of the chosen nodes' optics assigned to a JIF port against free ones,
    /// as a pie chart.
    /// </summary>
    public class DropVtUtilization : NodeReportBase
    {
        public DropVtUtilization()
        {
            GenericTitle = "Drop VT Usage";
            Category = "Utilization";
            Description = "Assigned and free drop VTs of the chosen nodes.";
            Orientation = ReportOrientation.Utilization;
            ReportType = ReportTypes.PieChart;
            ReportHierarchy = 1;
            ShowNodesList = true;
            AllowMultipleNodes = true;
        }

        protected override void Calculate(List<KeyValuePair<Ring, Node>> nodes, List<Parameter> parameters)
        {
            var dropVts = nodes.SelectMany(entry => entry.Value.OpticUnits)
                               .Where(optic => optic.ActiveConfigImage != null && optic.ActiveConfigImage.CbwPorts.Count > 0)
                               .SelectMany(optic => optic.ActiveConfigImage.CbwPorts[0].VTs)
                               .Where(vt => vt != null)
                               .ToList();
            int used = dropVts.Count(vt => vt.JifPortVtAssigned);

            Columns.Add(new Column("VT Usage", true));
            Columns.Add(new Column(GetReportTitle()));
            if (dropVts.Count > 0)
            {
                DataItems.Add(new List<object> { "Assigned", used });
                DataItems.Add(new List<object> { "Free", dropVts.Count - used });
            }
        }
    }

    /// <summary>
    /// Physical availability: how many units of each type every chosen node holds, one column per
    /// node (showing the node alias when node aliases are on).
    /// </summary>
    public class UnitsPerNode : NodeReportBase
    {
        public UnitsPerNode()
        {
            GenericTitle = "Units per Node";
            Category = "Physical";
            Description = "Number of units of each type in each chosen node.";
            Orientation = ReportOrientation.Physical;
            ReportType = ReportTypes.NodeDetails;
            ReportHierarchy = 1;
            ShowNodesList = true;
            AllowMultipleNodes = true;
        }

        protected override void Calculate(List<KeyValuePair<Ring, Node>> nodes, List<Parameter> parameters)
        {
            Columns.Add(new Column("Unit Type", true));
            foreach (var entry in nodes)
            {
                Columns.Add(new Column(string.Format("Node {0}", entry.Value.NodeNumber))
                {
                    ColumnType = Column.ColumnTypes.NodeCounter,
                    NodeInfo = new Column.NodeInformation { NodeID = entry.Value.ID, NodeAlias = entry.Value.Alias }
                });
            }
            Columns.Add(new Column("Total"));

            var typeNames = nodes.SelectMany(entry => entry.Value.Units.Values)
                                 .Where(unit => unit != null)
                                 .Select(unit => Unit.UnitTypeNameByUnitTypeID(unit.TypeID))
                                 .Distinct()
                                 .OrderBy(name => name)
                                 .ToList();
            foreach (string typeName in typeNames)
            {
                var row = new List<object> { typeName };
                var counts = nodes.Select(entry => entry.Value.Units.Values.Count(unit => unit != null && Unit.UnitTypeNameByUnitTypeID(unit.TypeID) == typeName)).ToList();
                row.AddRange(counts.Cast<object>());
                row.Add(counts.Sum());
                DataItems.Add(row);
            }
        }
    }

    /// <summary>
    /// Traffic availability: the units with ports of the chosen type and their free ports, where
    /// new traffic can be added.
    /// </summary>
    public class AvailablePorts : NodeReportBase
    {
        public AvailablePorts()
        {
            GenericTitle = "Available Ports";
            Category = "Traffic";
            Description = "Free ports of the chosen port type on the chosen nodes.";
            Orientation = ReportOrientation.Traffic;
            ReportType = ReportTypes.NodeDetails;
            ReportHierarchy = 1;
            ShowNodesList = true;
            AllowMultipleNodes = true;
            ShowPortsList = true;
        }

        protected override void Calculate(List<KeyValuePair<Ring, Node>> nodes, List<Parameter> parameters)
        {
            AddColumns("Node", "Unit", "Type", "Port Type", "Ports", "Free Ports");

            var portTypes = parameters.Where(p => p.Type == Parameter.ParamType.PortType).Select(p => (PathElement.PortTypes)p.Value).ToList();
            foreach (var entry in nodes)
            {
                Node node = entry.Value;
                foreach (var portType in portTypes)
                {
                    foreach (Unit unit in node.GetUnitsByPortTypeID(portType).OrderBy(u => u.ID))
                    {
                        List<string> ports;
                        List<string> free;
                        GetPorts(unit, portType, out ports, out free);
                        DataItems.Add(new List<object>
                        {
                            NodeName(node),
                            string.IsNullOrEmpty(unit.Alias) ? unit.ID.ToString() : unit.Alias,
                            Unit.UnitTypeNameByUnitTypeID(unit.TypeID),
                            PathElement.PortTypeAsString(portType, true),
                            ports.Count,
                            string.Join(", ", free)
                        });
                    }
                }
            }
        }

        /// <summary>
        /// The unit's ports of the port type (an optic has CBW and JIF ports) and the free ones among them.
        /// </summary>
        private static void GetPorts(Unit unit, PathElement.PortTypes portType, out List<string> ports, out List<string> free)
        {
            ports = new List<string>();
            free = new List<string>();

            var optic = unit as OpticUnit;
            var jif = unit as JifUnit;
            var channelUnit = unit as ChannelUnit;
            var etherUnit = unit as EtherUnit;
            var vmapper = unit as VMapperUnit;

            if (optic != null && portType == PathElement.PortTypes.JifPort)
            {
                // JIF ports 1 to 4 (VT.JifPort decodes 0 to 3); free: no drop VT of the drop port is assigned to it.
                var dropVts = optic.ActiveConfigImage == null || optic.ActiveConfigImage.CbwPorts.Count == 0 ? new List<VT>() : optic.ActiveConfigImage.CbwPorts[0].VTs;
                ports.AddRange(Enumerable.Range(1, 4).Select(i => i.ToString()));
                free.AddRange(Enumerable.Range(0, 4).Where(i => !dropVts.Any(vt => vt != null && vt.JifPort == i)).Select(i => (i + 1).ToString()));
            }
            else if (optic != null && optic.ActiveConfigImage != null)
            {
                foreach (CbwPort port in optic.ActiveConfigImage.CbwPorts.Where(p => p != null && p.ID > 0))
                {
                    ports.Add(CbwPort.GetCbwLetter(port.ID, false));
                    if (port.CbwMode == CbwPort.CbwModes.Disabled)
                        free.Add(CbwPort.GetCbwLetter(port.ID, false));
                }
            }
            else if (jif != null)
            {
                ports.AddRange(jif.JvtPorts.Where(p => p != null).Select(p => JvtPort.GetJvtLetter(p.ID, false)));
                free.AddRange(jif.JvtPorts.Where(p => p != null && !p.Assigned).Select(p => JvtPort.GetJvtLetter(p.ID, false)));
            }
            else if (channelUnit != null)
            {
                int capacity = channelUnit.PortCapacityByTypeID(channelUnit.TypeID);
                ports.AddRange(Enumerable.Range(1, capacity).Select(i => i.ToString()));
                free.AddRange(channelUnit.GetAvailablePorts().Select(i => (i + 1).ToString()));
            }
            else if (etherUnit != null)
            {
                free.AddRange(etherUnit.GetAvailableEtherPorts().Select(p => (p.ID + 1).ToString()));
            }
            else if (vmapper != null && vmapper.VideoPorts != null)
            {
                ports.AddRange(vmapper.VideoPorts.Where(p => p != null).Select(p => (p.ID + 1).ToString()));
                free.AddRange(vmapper.GetAvailableVideoPorts().Select(p => (p.ID + 1).ToString()));
            }
        }
    }

    /// <summary>
    /// Performance: the optical levels, temperatures and error counts of each optic.
    /// </summary>
    public class OpticPerformance : NodeReportBase
    {
        public OpticPerformance()
        {
            GenericTitle = "Optic Levels and Errors";
            Category = "Performance";
            Description = "Transmit and receive levels, laser, temperatures and error counts of the optics.";
            Orientation = ReportOrientation.Performance;
            ReportHierarchy = 1;
            ShowNodesList = true;
            AllowMultipleNodes = true;
        }

        protected override void Calculate(List<KeyValuePair<Ring, Node>> nodes, List<Parameter> parameters)
        {
            AddColumns("Node", "Optic", "Serial Number", "Xmt Level", "Rcv Level", "Laser", "Unit Temp", "CV-S", "CV-L", "BER-S", "BER-L");
            Columns[4].NeedsValueValidation = true;

            foreach (var entry in nodes)
            {
                Node node = entry.Value;
                foreach (OpticUnit optic in node.OpticUnits)
                {
                    DataItems.Add(new List<object>
                    {
                        NodeName(node),
                        OpticName(optic),
                        Unit.UnitSerialNumToString(optic.SerialNumber),
                        optic.XmtLevel,
                        optic.RcvLevel,
                        optic.Laser,
                        optic.UnitTemp,
                        optic.CvSection,
                        optic.CvLine,
                        optic.BerSection ?? string.Empty,
                        optic.BerLine ?? string.Empty
                    });
                }
            }
        }
    }
}
