/*
 * Gives a network its tree behaviour. TreeNodeType maps the primary entity's path type, TL1 to
 * NetworkSonet and IEEE to Network802_11. OnSaveUCF passes a save down to child nodes under a path
 * extended by this node's text. The views add a map ahead of alarms, inventory and log, and the
 * icon follows the entity's operational alarm status.
 */
using System;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET
{
	/// <summary>
	/// Represents a network in the console tree.
	/// </summary>
	internal class VNNetworkNode : VNNodeBase
	{
		public VNNetworkNode()
            : base(false)
		{
		}

        public override void AddViews()
        {
            AddView("Map", typeof(VNSonetMapView), typeof(VALREVEX.SystemMap));
            AddView("Alarms", typeof(VNAlarmsView), typeof(VALREVEX.AlarmsView));
            AddView("Inventory", typeof(VNInventoryView), typeof(VALREVEX.InventoryView));
            AddView("Log", typeof(VNLogView), typeof(VALREVEX.ConfigHistory));
        }

        public override VALREVEX.TreeNodeTypes TreeNodeType
        {
            get
            {
                // A primary entity that is not an INetwork, or a path type other than TL1 or IEEE,
                // falls through to Unknown.
                var myNetwork = PrimaryEntity as INetwork;

                if (myNetwork != null)
                {
                    switch (myNetwork.Type())
                    {
                        case PathType.TL1:
                            return VALREVEX.TreeNodeTypes.NetworkSonet;

                        case PathType.IEEE:
                            return VALREVEX.TreeNodeTypes.Network802_11;
                    }
                }

                return VALREVEX.TreeNodeTypes.Unknown;
            }
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon
        {
            get { return IconTables.Network[(int)this.PrimaryEntity.OperationalAlarmStatus()]; }
        }

        public override string NodeText
        {
            get { return PrimaryEntity.Name; }
        }

        public override bool SupportsErase
        {
            get { return true; }
        }

        public override void OnSaveUCF(VALREVEX.UnitControlForm UnitControlForm, TreeNode CurrentNode, string path)
        {
            // Each network level adds one path segment, so a base path "C:\out" and text "Net1"
            // become "C:\out\Net1" for the children.
            path += "\\" + Text;
            foreach (VNNode node in Nodes)
            {
                IPhysicalEntity entity = this.Data.LeftMost();
                // Children are skipped entirely unless this node's left-most entity is exactly
                // Operational; the check is repeated for each child.
                if (entity.OperationalState == EntityOperState.Operational && node.SupportsSaveUCF)
                {
                    node.OnSaveUCF(UnitControlForm, CurrentNode, path);
                }
            }
        }
	}
}
