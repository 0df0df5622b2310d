/*
 * Sets up the tree node for a group. It registers the alarm, inventory and log views and takes its
 * icon from the primary entity's operational alarm status. It labels itself by the left-most
 * entity's position under its parent and builds its window caption by appending its own text to
 * the parent's caption.
 */
using System;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET
{
	internal class VNGroupNode : VNNodeBase
	{
		public VNGroupNode()
            : base(false)
		{
		}

        public override void AddViews()
        {
            AddView("Alarms", typeof(VNAlarmsView), typeof(VALREVEX.AlarmsView));
            AddView("Inventory", typeof(VNInventoryView), typeof(VALREVEX.InventoryView));
            AddView("Log", typeof(VNLogView), typeof(VALREVEX.ConfigHistory));
        }

		public override VALREVEX.TreeNodeTypes TreeNodeType
        {
			get { return VALREVEX.TreeNodeTypes.Group; }
        }

        public override string WindowCaption(bool side)
        {
            // Captions are built recursively up the tree, and the parent must be a VNNode. For
            // example, a parent caption "P" and text "Group 2" give "P/Group 2".
            return string.Format("{0}/{1}", ((VNNode)Parent).WindowCaption(side), Text);
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon
        {
            get { return IconTables.Group[(int)this.PrimaryEntity.OperationalAlarmStatus()]; }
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
                return string.Format("Group {0}", entity.ParentRelPosition);
            }
        }

        public override bool SupportsErase
        {
            get { return true; }
        }
	}
}
