using System.Collections.Generic;
using System.Linq;
using TrafficAnalyser;
using TrafficAnalyser.Helpers;
using TrafficAnalyser.ReportBase;

namespace ReportAnalyser
{
    /// <summary>
    /// Common part of the reports: picks the rings and nodes the wizard chose (every node of the
    /// chosen rings when the report shows no node list) and names them for the rows.
    /// </summary>
    public abstract class NodeReportBase : ReportAnalyserBase
    {
        public override void Calculate(Dictionary<ulong, Ring> rings, List<Parameter> parameters)
        {
            var selectedRings = parameters.Where(p => p.Type == Parameter.ParamType.Ring)
                                          .Select(p => rings.ContainsKey(p.Value) ? rings[p.Value] : null)
                                          .Where(ring => ring != null)
                                          .OrderBy(ring => ring.RingNumber)
                                          .ToList();
            var nodeIds = parameters.Where(p => p.Type == Parameter.ParamType.Node).Select(p => p.Value).ToList();

            var nodes = new List<KeyValuePair<Ring, Node>>();
            foreach (var ring in selectedRings)
            {
                foreach (var node in ring.Nodes.Values.Where(n => n != null).OrderBy(n => n.NodeNumber))
                {
                    if (!ShowNodesList || nodeIds.Contains(node.ID))
                        nodes.Add(new KeyValuePair<Ring, Node>(ring, node));
                }
            }

            RingAlias = string.Join(", ", selectedRings.Select(ring => ring.Alias).Where(alias => !string.IsNullOrEmpty(alias)));
            Columns = new List<Column>();
            DataItems = new List<List<object>>();
            Calculate(nodes, parameters);
        }

        /// <summary>
        /// Fills Columns and DataItems for the chosen nodes (ring and node, in ring and node order).
        /// </summary>
        protected abstract void Calculate(List<KeyValuePair<Ring, Node>> nodes, List<Parameter> parameters);

        protected static string NodeName(Node node)
        {
            return string.IsNullOrEmpty(node.Alias) ? string.Format("Node {0}", node.NodeNumber) : string.Format("Node {0} [{1}]", node.NodeNumber, node.Alias);
        }

        protected static string OpticName(OpticUnit optic)
        {
            return string.Format("{0} {1}", Unit.UnitTypeNameByUnitTypeID(optic.TypeID), Unit.SideAsString((Sides)optic.Side, true, Unit.UnitLevels.Optic));
        }

        protected void AddColumns(params string[] headers)
        {
            foreach (string header in headers)
                Columns.Add(new Column(header, Columns.Count == 0));
        }
    }
}
