using System.Collections.Generic;
using System.Linq;
using TrafficAnalyser;
using TrafficAnalyser.Helpers;

namespace ReportAnalyser
{
    /// <summary>
    /// Circuit trace of the drop bandwidth: every drop VT of the optics' drop port that is assigned
    /// to a JIF port, with the JIF unit it drops to (found by its subpath).
    /// </summary>
    public class CircuitTraceByBandwidthDrop : NodeReportBase
    {
        public CircuitTraceByBandwidthDrop()
        {
            GenericTitle = "By Bandwidth (Drop)";
            Category = "Circuit Trace";
            Description = "Drop VTs of each optic and the JIF unit and port they drop to.";
            Orientation = ReportOrientation.CircuitTrace;
            ReportHierarchy = 1;
            ShowNodesList = true;
            AllowMultipleNodes = true;
        }

        protected override void Calculate(List<KeyValuePair<Ring, Node>> nodes, List<Parameter> parameters)
        {
            AddColumns("Node", "Optic", "Drop VT", "STS-1", "JIF Port", "JIF Slot", "JIF Unit");

            foreach (var entry in nodes)
            {
                Node node = entry.Value;
                foreach (OpticUnit optic in node.OpticUnits)
                {
                    if (optic.ActiveConfigImage == null || optic.ActiveConfigImage.CbwPorts.Count == 0)
                        continue;

                    CbwPort dropPort = optic.ActiveConfigImage.CbwPorts[0];
                    var rate = OpticUnit.OpticRateByUnitTypeID(optic.TypeID);
                    foreach (VT vt in dropPort.VTs.Where(vt => vt != null && vt.JifPortVtAssigned))
                    {
                        JifUnit jifUnit = node.FindJifUnit(optic, dropPort.ID, vt, null);
                        DataItems.Add(new List<object>
                        {
                            NodeName(node),
                            OpticName(optic),
                            vt.ID + 1,
                            Sts1.Sts1FromCbwVt(vt, rate) + 1,
                            vt.JifPort + 1,
                            vt.JifSlot + 1,
                            jifUnit == null ? "-" : (string.IsNullOrEmpty(jifUnit.Alias) ? Unit.UnitTypeNameByUnitTypeID(jifUnit.TypeID) : jifUnit.Alias)
                        });
                    }
                }
            }
        }
    }

    /// <summary>
    /// Circuit trace of the line bandwidth: every assigned VT of the optics' CBW (line) ports with
    /// the STS-1 that carries it.
    /// </summary>
    public class CircuitTraceByBandwidthLine : NodeReportBase
    {
        public CircuitTraceByBandwidthLine()
        {
            GenericTitle = "By Bandwidth (Line)";
            Category = "Circuit Trace";
            Description = "Assigned line VTs of each CBW port and the STS-1 carrying them.";
            Orientation = ReportOrientation.CircuitTrace;
            ReportHierarchy = 2;
            ShowNodesList = true;
            AllowMultipleNodes = true;
        }

        protected override void Calculate(List<KeyValuePair<Ring, Node>> nodes, List<Parameter> parameters)
        {
            AddColumns("Node", "Optic", "CBW Port", "Mode", "VT", "STS-1", "Hairpinned");

            foreach (var entry in nodes)
            {
                Node node = entry.Value;
                foreach (OpticUnit optic in node.OpticUnits)
                {
                    if (optic.ActiveConfigImage == null)
                        continue;

                    var rate = OpticUnit.OpticRateByUnitTypeID(optic.TypeID);
                    foreach (CbwPort port in optic.ActiveConfigImage.CbwPorts.Where(p => p != null && p.ID > 0))
                    {
                        foreach (VT vt in port.VTs.Where(vt => vt != null && vt.Assigned))
                        {
                            DataItems.Add(new List<object>
                            {
                                NodeName(node),
                                OpticName(optic),
                                CbwPort.GetCbwLetter(port.ID, true),
                                port.CbwMode.ToString(),
                                vt.Vt + 1,
                                Sts1.Sts1FromCbwVt(vt, rate) + 1,
                                vt.Hairpinned ? "Yes" : "No"
                            });
                        }
                    }
                }
            }
        }
    }

    /// <summary>
    /// Circuit trace by unit: the units of the chosen types with their path address and the DS0
    /// JIF units (parents) a channel unit is carried on.
    /// </summary>
    public class CircuitTraceByUnitAndPort : NodeReportBase
    {
        public CircuitTraceByUnitAndPort()
        {
            GenericTitle = "By Unit and Port";
            Category = "Circuit Trace";
            Description = "Units of the chosen types, their path address and parent units.";
            Orientation = ReportOrientation.CircuitTrace;
            ReportHierarchy = 3;
            ShowNodesList = true;
            AllowMultipleNodes = true;
            ShowUnitsList = true;
            UnitLevel = Unit.UnitLevels.Physical;
        }

        protected override void Calculate(List<KeyValuePair<Ring, Node>> nodes, List<Parameter> parameters)
        {
            AddColumns("Node", "Unit", "Type", "Side", "CBW", "JIF", "VT", "Channel", "Parents");

            var unitTypeIds = parameters.Where(p => p.Type == Parameter.ParamType.UnitType).Select(p => (int)p.Value).ToList();
            foreach (var entry in nodes)
            {
                Node node = entry.Value;
                foreach (int unitTypeId in unitTypeIds)
                {
                    foreach (Unit unit in node.GetUnitsByUnitTypeID(unitTypeId).OrderBy(u => u.ID))
                    {
                        DataItems.Add(new List<object>
                        {
                            NodeName(node),
                            string.IsNullOrEmpty(unit.Alias) ? unit.ID.ToString() : unit.Alias,
                            Unit.UnitTypeNameByUnitTypeID(unit.TypeID),
                            Unit.SideAsString((Sides)unit.Subpath.Side, false, unit.GetUnitLevel()),
                            unit.Subpath.Cbw,
                            unit.Subpath.Jif,
                            unit.Subpath.Vt,
                            unit.Subpath.Channel,
                            string.Join(", ", node.GetParents(unit).Select(parent => string.IsNullOrEmpty(parent.Alias) ? parent.ID.ToString() : parent.Alias))
                        });
                    }
                }
            }
        }
    }
}
