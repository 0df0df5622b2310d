/*
 * Represents a unit tree node that may hold a left and a right unit entity. Its icon, side-window
 * support and window captions depend on which sides are present. Captions append a compound alias
 * gathered by walking up to the enclosing VNNodeNode and its parent. Saving a UCF first recurses
 * into child nodes under a sanitized path segment, then asks the unit view to save both sides at
 * the incoming path.
 */
using System;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Data;

namespace Microsoft.ManagementConsole.VistaNET
{
	internal class VNNmsUnitNode : VNUnitNode
	{
		public VNNmsUnitNode()
		{
		}

		public override void AddViews()
		{
			AddView("Unit", typeof(VNUnitView), typeof(VALREVEX.UnitDataContainer));
			AddView("Alarms", typeof(VNAlarmsView), typeof(VALREVEX.AlarmsView));
			AddView("Inventory", typeof(VNInventoryView), typeof(VALREVEX.InventoryView));
            AddView("Log", typeof(VNLogView), typeof(VALREVEX.ConfigHistory));
		}

		public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon
        {
            get
            {
                if (Data == null)
                    throw new ArgumentNullException("Data");

                if (Data.Left != null && Data.Right != null)
                {
                    // With both sides present, the two-dimensional Double table is indexed by left
                    // status then right status. With one side the single-unit table is used, and
                    // with neither an ArgumentOutOfRangeException is thrown.
                    return IconTables.Double[(int)Data.Left.OperationalAlarmStatus(), (int)Data.Right.OperationalAlarmStatus()];
                }
                else
                {
                    if (Data.Left != null)
                    {
                        return IconTables.Unit[(int)Data.Left.OperationalAlarmStatus()];
                    }
                    else if (Data.Right != null)
                    {
                        return IconTables.Unit[(int)Data.Right.OperationalAlarmStatus()];
                    }
                    else throw new ArgumentOutOfRangeException("Data.Left and Data.Right are both null");
                }
            }
        }

        public override string NodeText
        {
            get
            {
                return PrimaryEntity.ModelName;
            }
        }

        public override string ShortPathElements
        {
            get
            {
                var unit = PrimaryEntity as IUnit;
                // Null when the primary entity is not an IUnit.
                return unit == null ? (null) : (unit.GetShortPathElements());
            }
        }

        public override bool Level0
        {
            get
            {
                if (Data == null)
                    throw new Exception("Data not set");
                // True when the relative position is 1000 or higher; a null Data throws instead of
                // returning false.
                return Data.ParentRelPos >= 1000;
            }
        }

        public override string AlternateNodeText
        {
            get
            {
                if (Data == null)
                    throw new Exception("Data not set");

                // Returns null rather than throwing when there is no alternate.
                if (Data.Alternate == null)
                    return null;

                return Data.Alternate.NodeName();
            }
        }

        public override bool SupportsLeftUnitWindow
        {
            get
            {
                if (Data == null)
                    throw new Exception("Data not set");

                // Each side window is offered only when that side's entity exists.
                return (Data.Left != null);
            }
        }

        public override bool SupportsRightUnitWindow
        {
            get
            {
                if (Data == null)
                    throw new Exception("Data not set");

                return (Data.Right != null);
            }
        }

        public override VALREVEX.TreeNodeTypes TreeNodeType
        {
            get { return VALREVEX.TreeNodeTypes.Unit; }
        }

        public override void OnOpenLeftUnitWindow(VALREVEX.UnitControlForm control)
        {
            if (control == null) return;
            if (Data == null) return;
            // Both open handlers share this sequence and differ only in the side flag: false here
            // for the left, true for the right. A null form or null Data makes them do nothing.
            control.SelectedRightSide = false;
            control.TreeNode = this.Data;
            control.Activate();
        }

        public override void OnOpenRightUnitWindow(VALREVEX.UnitControlForm control)
        {
            if (control == null) return;
            if (Data == null) return;
            control.SelectedRightSide = true;
            control.TreeNode = this.Data;
            control.Activate();
        }

        public override bool SupportsSaveUCF
        {
            get { return true; }
        }

        public override void OnSaveUCF(VALREVEX.UnitControlForm UnitControlForm, TreeNode CurrentNode, string path)
        {
            // The child count only decides whether children are visited. Both branches end by
            // saving the left and right units at the incoming path, not the extended one.
            int nodeCount = GetNodeCount(false);
            if (nodeCount > 0)
            {
                foreach (VNNode node in Nodes)
                {
                    if (Data.LeftMost().OperationalState == EntityOperState.Operational && node.SupportsSaveUCF)
                    {
                        string newPath = Text;
                        // Slashes and backslashes in the node text become dashes so the text stays
                        // one path segment. For example, "A/B" becomes "A-B" and the child path is
                        // path + "\A-B".
                        newPath = Regex.Replace(newPath, @"[\\/]", "-");
                        string finalPath = path + "\\" + newPath;
                        if (node.SupportsSaveUCF)
                        {
                            node.OnSaveUCF(UnitControlForm, CurrentNode, finalPath);
                        }
                    }
                }
                UnitControlForm.UnitView.SaveUCF(path, Data.Left, true);
                UnitControlForm.UnitView.SaveUCF(path, Data.Right, true);
            }
            else
            {
                UnitControlForm.UnitView.SaveUCF(path, Data.Left, true);
                UnitControlForm.UnitView.SaveUCF(path, Data.Right, true);
            }
        }

        public override string WindowCaption(bool side)
        {
            try
            {
                if (Data == null)
                    throw new Exception("Data is NULL");

                var unit = (side ? Data.Right : Data.Left) as IUnit;  // try:  Left if !side, Right if side
                if (!side && unit == null)
                    unit = Data.Right as IUnit;  // fallback if Left side is not available

                // No usable unit, a null Data, or any exception thrown while building the caption
                // all end in an empty string.
                if (unit != null)
                {
                    return GetUnitCaption(unit, GetCompoundAlias());
                }
            }
            catch
            {
            }

            return "";
        }

        private static string GetUnitCaption(IUnit h7Unit, string treeAlias)
        {
            if (h7Unit == null)
                throw new ArgumentNullException("h7Unit");

            // For example, model "M", address "A1" and alias "P\Q" give "M at A1 [P\Q]"; an empty
            // address or alias drops its part.
            string sUnitCaption = h7Unit.ModelName;
            string address = h7Unit.Address;
            if (!string.IsNullOrEmpty(address))
            {
                sUnitCaption += " at " + address;
            }
            if(!string.IsNullOrEmpty(treeAlias))
            {
                sUnitCaption += " [" + treeAlias + "]";
            }
            
            return sUnitCaption;
        }

        // Starting from the specified (exclusive) node, traverse up the chain of parent nodes
        // until there are no more parents or the node selected is of type VNNodeNode.
        // Returns the parent node that is typed VNNodeNode, if it exists.
        private static VNNode GetNode(VNNode entity)
        {
            // A null start or a root node yields null. The start node itself is never tested, only
            // its ancestors, and each parent is cast to VNNode.
            if (entity == null || entity.Parent == null)
                return null;

            if (entity.Parent as VNNodeNode != null)
                return (VNNode)entity.Parent;

            return GetNode((VNNode)entity.Parent);
        }

        private static string CombineAlias(string parent_alias, string my_alias)
        {
            // Empty and null count alike: "P" and "U" give "P\U", "P" and "" give "P", and "" with
            // "U" gives "U", so two empty inputs return the second as given.
            if (!string.IsNullOrEmpty(parent_alias) &&
                !string.IsNullOrEmpty(my_alias))
            {
                return string.Format("{0}\\{1}", parent_alias, my_alias);
            }
            else if (!string.IsNullOrEmpty(parent_alias))
                return parent_alias;
            else
                return my_alias;
        }

        // Returns a compound of the aliases of the containing VNNodeNode and its parent,
        // seperating each alias with a "\" character in between.
        private string GetNodeCompoundAlias()
        {
            // Select the node element containing this element and all sibblings
            VNNode selectedNode = GetNode(this);

            if (selectedNode == null)
                return "";

            // This adds at most one level above the VNNodeNode. The node-level compound is
            // therefore the parent alias plus the node alias, or the node alias alone at the root.
            VNNode parent = selectedNode.Parent != null ? (VNNode)selectedNode.Parent : null;

            if (parent == null)
                return selectedNode.Alias;

            return CombineAlias(parent.Alias, selectedNode.Alias);
        }

        private string GetCompoundAlias()
        {
            // Appending this unit's own alias gives up to three levels; for example, "N", "R" and
            // "U" become "N\R\U".
            return CombineAlias(GetNodeCompoundAlias(), this.Alias);
        }
    }
}
