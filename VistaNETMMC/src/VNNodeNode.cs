/*
 * Represents a tree node whose behaviour depends on the primary entity being an INode. TL1 nodes
 * offer ResetSU and error clearing unless their current icon is GreenQuestion or RedBlueBigX.
 * Session-bound actions (clear yellow, set max hops, ResetSU) return early when the session ID is
 * 0. UCF saves cascade to children under a path extended by the node text, gated by the left-most
 * entity being Operational.
 */
using System;
using System.Windows.Forms;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET
{
	internal class VNNodeNode : VNNodeBase
	{
		public VNNodeNode()
            : base(false)
		{
		}

        public override void AddViews()
        {
            AddView("Node", typeof(VNNodeView), typeof(VALREVEX.NodeControl));
            AddView("Alarms", typeof(VNAlarmsView), typeof(VALREVEX.AlarmsView));
            AddView("Inventory", typeof(VNInventoryView), typeof(VALREVEX.InventoryView));
            AddView("Log", typeof(VNLogView), typeof(VALREVEX.ConfigHistory));
        }

		public override bool SupportsErase
        {
            get { return true; }
        }

		public override bool SupportsResetSU
        {
            get
            {
                try
                {
                    var node = PrimaryEntity as INode;
                    if (node != null && node.Type() == PathType.TL1)
                    {
                        // The decision reads the icon index currently set on the tree node rather
                        // than the entity state. Any exception during the check yields false.
                        return ImageIndex != (int)TreeNodeImages.GreenQuestion && ImageIndex != (int)TreeNodeImages.RedBlueBigX;
                    }
                }
                catch
                {
                }

                return false;
            }
        }

        public override VALREVEX.TreeNodeTypes TreeNodeType
        {
            get
            {
                try
                {
                    var node = PrimaryEntity as INode;
                    if (node != null)
                    {
						// TL1 maps to NodeTL1 and IEEE to Node802_11; other types, a non-INode
						// entity or an exception all give Unknown.
						switch (node.Type())
						{
							case PathType.TL1:
								return VALREVEX.TreeNodeTypes.NodeTL1;
							case PathType.IEEE:
								return VALREVEX.TreeNodeTypes.Node802_11;
							default:
								return VALREVEX.TreeNodeTypes.Unknown;
						}
                    }
                }
                catch
                {
                }

                return VALREVEX.TreeNodeTypes.Unknown;
            }
        }

        public override bool SupportsSaveUCF
        {
			get { return true; }
        }

        public override void OnSaveUCF(VALREVEX.UnitControlForm UnitControlForm, TreeNode CurrentNode, string path)
        {
            // The path grows by one segment for this node before children receive it, as in the
            // network and ring nodes.
            path += "\\" + Text;
            foreach (VNNode node in Nodes)
            {
                IPhysicalEntity entity = this.Data.LeftMost();
                if (entity.OperationalState == EntityOperState.Operational && node.SupportsSaveUCF)
                {
                    node.OnSaveUCF(UnitControlForm, CurrentNode, path);
                }
            }
        }

        public override void OnClearYellow(IServer system, int SessionID)
        {
            if (SessionID == 0)
                return;

            // The yellow clear is sent only when the session ID is non-zero and
            // SupportsClearYellow allows it, and only to INode entities.
            if (!SupportsClearYellow)
            {
                return;
            }

            INode node = PrimaryEntity as INode;
            if (node != null)
            {
                node.ClearAck(system, SessionID);
            }
        }

        public override void OnSetMaxHops(IServer system, int SessionID, int value)
        {
            if (SessionID == 0)
                return;

            // This is a direct cast rather than "as", so the primary entity is expected to be an
            // INode. The max hops are sent only when the operational state is set and at least
            // Operational.
            var node = (INode)PrimaryEntity;
            if (node != null)
            {
                if (node.OperationalState != null)
                {
                    if (node.OperationalState >= EntityOperState.Operational)
                    {
                        node.SetMaxHops(system, SessionID, value);
                    }
                }
            }
        }

        public override void OnResetSU(int SessionID, string Message, string Caption)
        {
            if (SessionID == 0)
                return;

            if (!SupportsResetSU)
            {
                return;
            }

            if (PrimaryEntity == null)
            {
                return;
            }

            // The reset runs only after the user confirms with OK in the warning box built from
            // the given message and caption; Cancel leaves the unit untouched.
            if (MessageBox.Show(Message, Caption, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) == DialogResult.OK)
            {
                var node = (INode)PrimaryEntity;
                if (node != null)
                {
                    node.ResetServUnit(SessionID);
                }
            }
        }

		public override string WindowCaption(bool side)
        {
            return string.Format("{0}/{1}", ((VNNode)Parent).WindowCaption(side), Text);
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon
        {
            get { return IconTables.Node[(int)this.PrimaryEntity.OperationalAlarmStatus()]; }
        }

        public override string NodeText
        {
            get
            {
                IPhysicalEntity node = PrimaryEntity;
                // The entity name is rewritten by the shared node regex, keeping its third capture
                // group after "Node ".
                return Utility.m_NodeRegex.Replace(node.Name, "Node $3");
            }
        }

        public override bool SupportsClearErrors
        {
            get
            {
                try
                {
                    var node = PrimaryEntity as INode;
                    if (node != null && node.Type() == PathType.TL1)
                    {
                        // Same rule as SupportsResetSU: TL1 only, and not while the icon is
                        // GreenQuestion or RedBlueBigX.
                        return ImageIndex != (int)TreeNodeImages.GreenQuestion && ImageIndex != (int)TreeNodeImages.RedBlueBigX;
                    }
                }
                catch
                {
                }

                return false;
            }
        }
	}
}
