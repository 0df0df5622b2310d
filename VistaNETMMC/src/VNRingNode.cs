/*
 * Represents a ring in the tree, labelled "Ring" plus the left-most entity's position under its
 * parent and captioned beneath its parent's caption. Setting max hops and clearing errors are both
 * offered only when the left-most entity's operational state is at least Operational. UCF saves
 * cascade to children under a path extended by the ring's text.
 */
using System;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET
{
	internal class VNRingNode : VNNodeBase
	{
		public VNRingNode()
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
            get { return VALREVEX.TreeNodeTypes.Ring; }
        }

        public override string WindowCaption(bool side)
        {
            // The parent must be a VNNode; for example, a parent caption "P" and text "Ring 3"
            // give "P/Ring 3".
            return string.Format("{0}/{1}", ((VNNode)Parent).WindowCaption(side), Text);
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon
        {
            get { return IconTables.Ring[(int)this.PrimaryEntity.OperationalAlarmStatus()]; }
        }

        public override string NodeText
        {
            get
            {
                if (Data == null)
                    throw new Exception("Data not set");

                IPhysicalEntity entity = Data.LeftMost();
                if (entity == null)
                    throw new Exception("Data has no entities");
                // A left-most entity at relative position 3 yields "Ring 3"; missing Data or
                // entities throw rather than returning text.
                return string.Format("Ring {0}", entity.ParentRelPosition);
            }
        }

        public override bool SupportsErase
        {
            get { return true; }
        }

        public override bool SupportsSetMaxHops
        {
            get
            {
                // A missing Data or an empty entity set throws instead of answering false, so
                // callers get an exception rather than a disabled action.
                if (this.Data == null)
                {
                    throw new NullReferenceException("Data");
                }
                var entity = this.Data.LeftMost();
                if (entity == null)
                {
                    throw new Exception("TreeNode has no entities");
                }

                // A null state fails the first test and states ordered below Operational fail the
                // second; both return false.
                if (entity.OperationalState != null)
                {
                    if (entity.OperationalState >= EntityOperState.Operational)
                    {
                        return true;
                    }
                }

                return false;
            }
        }

        public override void OnSaveUCF(VALREVEX.UnitControlForm UnitControlForm, TreeNode CurrentNode, string path)
        {
            path += "\\" + Text;
            foreach (VNNode node in Nodes)
            {
                IPhysicalEntity entity = this.Data.LeftMost();
                // Children are passed the extended path only while the left-most entity is exactly
                // Operational, a stricter test than the at-least-Operational checks in the
                // Supports properties.
                if (entity.OperationalState == EntityOperState.Operational && node.SupportsSaveUCF)
                {
                    node.OnSaveUCF(UnitControlForm, CurrentNode, path);
                }
            }
        }

        public override bool SupportsClearErrors
        {
            get
            {
                if (this.Data == null)
                {
                    throw new NullReferenceException("Data");
                }
                var entity = this.Data.LeftMost();
                if (entity == null)
                {
                    throw new Exception("TreeNode has no entities");
                }

                // Same gate as SupportsSetMaxHops.
                if (entity.OperationalState != null)
                {
                    if (entity.OperationalState >= EntityOperState.Operational)
                    {
                        return true;
                    }
                }

                return false;
            }
        }
	}
}
