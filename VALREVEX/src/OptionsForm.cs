/*
 * Extends two forms. For a user group, it prints the group's write permissions page by page, with
 * PrintPage keeping the page number and the next row index in fields between calls. It keeps the
 * unit-type list, the select-all box and the group node tree consistent with each other, and
 * enables Save and Cancel after any edit. For the data-capture form, it builds a network, ring and
 * node check tree from Networks and copies each node's check state back to the tree's Tag objects.
 * It also manages certificate settings: registry values, file dialogs, validation, expiry
 * warnings, and a Task Scheduler job that runs a generated batch file to copy the staged
 * certificates and restart the service at a chosen time.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using Microsoft.Win32;
using System.Security.Principal;


using G3Config;

using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;

using TaskScheduler;

using System.Security.Cryptography.X509Certificates;

// Windows Forms' TreeNode, not VALREVEX.Service.Structs.TreeNode (both namespaces are imported).
using TreeNode = System.Windows.Forms.TreeNode;


namespace VALREVEX
{
    public partial class OptionsForm : Form
    {
        /// <summary>
        /// Called once per printed page by the PrintDocument. State that spans pages lives in
        /// m_PageCounter (the page number shown in the header) and m_CurrentPrintIndex (the next
        /// permission row to draw); btnPrint_Click resets both before printing starts. The
        /// permission array is rebuilt on every call, so resuming at m_CurrentPrintIndex assumes
        /// group.WritePermissions yields the same order each time.
        /// </summary>
        void PrintPage(object sender, System.Drawing.Printing.PrintPageEventArgs ev) 
        {
            // m_Groups is indexed by the combo box position, so the two lists must stay in the
            // same order.
            IUserGroup group = m_Groups[comboGroups.SelectedIndex];

            Font printFontRegular = new Font("Tahoma", 9);      // membership items
            Font printFontBold = new Font("Tahoma", 9, FontStyle.Bold);
            Font printFontLocation = new Font("Tahoma", 9);     // Permissions Header items
            Font printFontLocationUnderline = new Font("Tahoma", 9, FontStyle.Underline);
            Font printFontPermissions = new Font("Tahoma", 8);

            Pen linePen = new Pen(Color.Black, 0.5f);

            float topMargin = ev.MarginBounds.Top;

            float leftMargin = ev.MarginBounds.Left;
            // MarginBounds are in hundredths of an inch, so the unit-type column ends two inches
            // right of the left margin.
            float unitTypeLeftMargin = ev.MarginBounds.Left + 200;
            // Leaves a 10-unit gap between the unit-type column and the node column.
            float nodesLeftMargin = unitTypeLeftMargin + 10;
            float rightMargin = ev.MarginBounds.Right;

            float lineHeight = printFontRegular.GetHeight(ev.Graphics);
            StringFormat format = new StringFormat();

            // Starts as the last page; only the overflow branch in the row loop sets it to true.
            ev.HasMorePages = false;
            // Incremented before anything is drawn, so the first call prints "Page 1".
            ++m_PageCounter;
            ev.Graphics.DrawString("Permissions for Group \"" + group.Name + ("\""), printFontRegular, Brushes.Black, leftMargin, topMargin, format);
            // Header row rectangle spanning the full printable width. The title above is drawn at
            // its left, and the date and page text below are right-aligned into the same row.
            RectangleF rf = new RectangleF(leftMargin, topMargin, rightMargin - leftMargin, lineHeight);
            RectangleF rfLeft = new RectangleF(leftMargin, topMargin, unitTypeLeftMargin - leftMargin, printFontRegular.GetHeight(ev.Graphics));
            RectangleF rfRight = new RectangleF(nodesLeftMargin, topMargin, rightMargin - nodesLeftMargin, printFontRegular.GetHeight(ev.Graphics));

            format.Alignment = StringAlignment.Far;
            ev.Graphics.DrawString(DateTime.Now.ToString("G") + "    Page " + Convert.ToString(m_PageCounter), printFontRegular, Brushes.Black, rf, format);
            // The rule is drawn 2 units below the header row, and the next content starts one
            // blank line lower.
            topMargin = rf.Bottom + 2;

            ev.Graphics.DrawLine(linePen, rf.Left, topMargin, rf.Right, topMargin);
            topMargin += (lineHeight * 1.0f);      // increase the topMargin by 1.0 lines

            format.Alignment = StringAlignment.Near;
            // Far line alignment bottom-aligns the text within each rectangle's height, so taller
            // local rows keep their text on the lower edge.
            format.LineAlignment = StringAlignment.Far;
            // Only the first page shows the Discovery setting and the plain section title; later
            // pages print the "(continued)" title instead.
            if ( m_PageCounter == 1 )
            {
                rf.X = leftMargin;
                rf.Y = topMargin;

                format.Alignment = StringAlignment.Near;
                ev.Graphics.DrawString("Discovery: ", printFontBold, Brushes.Black, rf, format); 
                // The value is drawn immediately after the bold label by moving X right by the
                // label's measured width.
                rf.X = rf.X + ev.Graphics.MeasureString("Discovery: ", printFontBold).Width;
                ev.Graphics.DrawString(group.CanDiscover ? "Permitted" : "Not Permitted", printFontRegular, Brushes.Black, rf, format);
                rf.X = leftMargin;
                 
                // With a 14-unit line height, for example, this moves down 21 units.
                topMargin += (lineHeight * 1.5f);      // increase the topMargin by 1.5 lines
                rf.Y = topMargin;

                ev.Graphics.DrawString("Configuration Permissions:" , printFontBold, Brushes.Black, rf, format);

                topMargin += (lineHeight * 1.5f);      // increase the topMargin by 1.5 lines
            }
            else
            {
                rf.Y = topMargin;

                ev.Graphics.DrawString("Configuration Permissions (continued):" , printFontBold, Brushes.Black, rf, format);

                topMargin += (lineHeight * 1.5f);      // increase the topMargin by 1.5 lines
            }

            // Draw configuration table.
            rfLeft.X = leftMargin;
            rfLeft.Y = topMargin;
            // The unit-type cell is half the space left of the node column; with a left margin of
            // 100 that is (300 - 100) / 2 = 100 units wide.
            rfLeft.Width = (unitTypeLeftMargin - leftMargin) / 2;

            ev.Graphics.DrawString("Unit Type", printFontLocationUnderline, Brushes.Black, rfLeft, format);

            rfRight.X = nodesLeftMargin;
            rfRight.Y = topMargin;
            rfRight.Width = rightMargin - nodesLeftMargin;

            ev.Graphics.DrawString("Node", printFontLocationUnderline, Brushes.Black, rfRight, format);

            // The first permission row starts 1.2 header lines below the column titles.
            topMargin += (lineHeight * 1.2f);

            // An Array of PermissionItems.
            var permissions = group.WritePermissions.Select(
                permission => new PermissionItem(
                    GetTypeName(m_TypeNames, permission.UnitType),
                    permission
                )
            );
            // Materializes the lazy Select, so GetTypeName runs once per permission on each page.
            var allPermissions = permissions.ToArray();

            // Row height comes from the smaller 8-point font; local rows change it below.
            lineHeight = printFontPermissions.GetHeight(ev.Graphics);

            while (m_CurrentPrintIndex < allPermissions.Length)
            {
                var p = allPermissions[m_CurrentPrintIndex];

                string nodeIdName = "";
                INode node = m_H7System.NodeByID(p.NodeID);
                // Local connections print a fixed label and get a row 1.25 times the normal
                // height; the looked-up node is used only for non-local IDs.
                if (NodeID.GetType(p.NodeID) == PathType.Local)
                {
                    nodeIdName = "Local connection";
                    lineHeight = 1.25f * printFontPermissions.GetHeight(ev.Graphics);
                }
                else
                {
                    // A node with an alias prints as "alias [id]"; without one, only the formatted
                    // ID is printed.
                    if (node.Alias.Length > 0)
                    {
                        nodeIdName = node.Alias + " [" + Static.GetNodeIDString(p.NodeID) + "]";
                    }
                    else
                    {
                        nodeIdName = Static.GetNodeIDString(p.NodeID);
                    }

                    lineHeight = printFontPermissions.GetHeight(ev.Graphics);
                }

                rfLeft.Y = topMargin;
                rfLeft.Height = lineHeight;

                // Checks the row's top edge before drawing it. A row starting past the bottom
                // margin is left for the next page, and the index is not advanced, so the next
                // PrintPage call draws that same row first. A row that starts exactly at the
                // bottom margin is still drawn here.
                if (topMargin > ev.MarginBounds.Bottom)
                {
                    // force the loop to restart and go to next page.
                    ev.HasMorePages = true;
                    return;
                }

                ev.Graphics.DrawString(p.UnitTypeName, printFontPermissions, Brushes.Black, rfLeft, format);

                rfRight.Y = topMargin;
                rfRight.Height = lineHeight;

                ev.Graphics.DrawString(nodeIdName, printFontPermissions, Brushes.Black, rfRight, format);

                topMargin += lineHeight;

                // Advanced only after both cells are drawn. When the loop ends, HasMorePages stays
                // false and the print job finishes.
                m_CurrentPrintIndex += 1;
            }
        }

        /// <summary>
        /// Wires PrintPage to a new PrintDocument and lets the user pick a printer. On OK it resets
        /// the page and row counters and prints; pd.Print() raises PrintPage once per page. Any
        /// exception is passed to OnException when a handler is attached and is otherwise dropped.
        /// </summary>
        private void btnPrint_Click(object sender, EventArgs e)
        {
            try
            {
                var pd = new System.Drawing.Printing.PrintDocument();

                pd.PrintPage += new System.Drawing.Printing.PrintPageEventHandler(PrintPage);

                // Allow user to choose printer.
                var ppd = new PrintDialog
                {
                    Document = pd
                };

                if (ppd.ShowDialog() == DialogResult.OK)
                {
                    // Both counters must be zero before Print; otherwise a second print job would
                    // start numbering and rows where the last one stopped.
                    m_PageCounter = 0;
                    m_CurrentPrintIndex = 0;

                    pd.Print();
                }
                else
                {
                    MessageBox.Show("Print Cancelled");  // If the user signaled false from the dialog box - they want to cancel.
                }

                // Removing a new delegate instance works because delegates compare equal by target
                // and method.
                pd.PrintPage -= new System.Drawing.Printing.PrintPageEventHandler(PrintPage);
            }
            catch (Exception exc)
            {
                if (OnException != null)
                {
                    OnException(exc);
                }
            }
        }

        /// <summary>
        /// Sends the new discovery permission only when the checkbox differs from the group's
        /// current value, using the H7 session ID from m_SessionDlg. The cursor is restored in
        /// finally, even when the call throws.
        /// </summary>
        private void DiscoveryCheckBox_CheckedChanged(object sender, EventArgs e)
        {
            try
            {
                this.Cursor = Cursors.WaitCursor;

                IUserGroup group = m_Groups[comboGroups.SelectedIndex];

                if (group.CanDiscover != LocalDiscovCheckBox.Checked)
                {
                    group.SetCanDiscover(LocalDiscovCheckBox.Checked, m_SessionDlg.GetSessionID(SessionType.H7));
                }
            }
            catch (Exception exc)
            {
                if (OnException != null)
                {
                    OnException(exc);
                }
            }
            finally
            {
                this.Cursor = Cursors.Default;
            }
        }

        private void btnSave_Click(object sender, EventArgs e)
        {
            SaveGroup(comboGroups.SelectedIndex);
        }

        /// <summary>
        /// Discards unsaved edits. It clears every unit-type check and both tree roots, reloads the
        /// stored permissions, and re-verifies each root that has children. This assumes TreeView
        /// has at least two root nodes.
        /// </summary>
        private void btnCancel_Click(object sender, EventArgs e)
        {
            // Set before LoadGroupPermissions runs, so the reload sees it.
            m_GroupFirstLoad = true;
            chkSelectAll.Checked = false;
            // Clearing items can raise ItemChecked, whose handler enables Save and Cancel.
            SetUnitCheckValue(false);
            UnitTypesListView.Refresh();

            SetAllTreeNodeChecks(TreeView.Nodes[0], false);
            SetAllTreeNodeChecks(TreeView.Nodes[1], false);
            TreeView.Refresh();

            LoadGroupPermissions();

            if (TreeView.Nodes[0].GetNodeCount(false) > 0)
            {
                VerifyTreeNodeChecks(TreeView.Nodes[0]);
            }
            if (TreeView.Nodes[1].GetNodeCount(false) > 0)
            {
                VerifyTreeNodeChecks(TreeView.Nodes[1]);
            }

            // Disabling the buttons must come last, because the check changes above can re-enable
            // them through the ItemChecked and AfterCheck handlers.
            btnSave.Enabled = false;
            btnCancel.Enabled = false;
        }

        /// <summary>
        /// The global:: qualifier is needed because the parameter named NodeID hides the NodeID
        /// type inside this method. Any path type other than Local is reported as "NMS".
        /// </summary>
        static string GetNodeType(ulong NodeID)
        {
            if (global::VALREVEX.Service.Structs.NodeID.GetType(NodeID) == PathType.Local)
            {
                return "LOCAL";
            }
            else
            {
                return "NMS";
            }
        }

        /// <summary>
        /// Only StartNodeID's type decides the result: the formatted NodeID is returned when the
        /// start node is not local, and an empty string when it is.
        /// </summary>
        static string GetNodeIDIfNotLocal(ulong StartNodeID, ulong NodeID)
        {
            if (global::VALREVEX.Service.Structs.NodeID.GetType(StartNodeID) != PathType.Local)
            {
                return Static.GetNodeIDString(NodeID);
            }
            return "";
        }

        /// <summary>
        /// Unit type 0 is the wildcard that UnitTypes returns when select-all is checked, so it
        /// prints as "&lt;ALL&gt;". Unknown types fall back to at least two uppercase hex digits:
        /// 10 gives "0A" and 300 gives "12C".
        /// </summary>
        static string GetTypeName(IDictionary<uint, string> TypeNames, uint UnitType)
        {
            if (UnitType == 0)
            {
                return "<ALL>";
            }
            else
            {
                string name;

                if (TypeNames.TryGetValue(UnitType, out name))
                {
                    return name;
                }
                else
                {
                    return string.Format("{0:X2}", UnitType);
                }
            }
        }

        /// <summary>
        /// Adds one list item per dictionary entry, showing the name and keeping the uint key in
        /// Tag for UnitTypes to read back. Existing items are not cleared first.
        /// </summary>
        void PopulateUnitTypes()
        {
            foreach (var t in m_TypeNames)
            {
                var item = UnitTypesListView.Items.Add(t.Value);
                item.Tag = t.Key;
            }
        }

        /// <summary>
        /// Retrieves a list of UnitTypeIDs.
        /// </summary>
        public HashSet<uint> UnitTypes
        {
            // With select-all checked, the result is only {0}, the all-types wildcard, whatever
            // the items show. Otherwise it holds the Tag of each checked item, and is empty when
            // none are checked.
            get
            {
                var utList = new HashSet<uint>();

                if (!chkSelectAll.Checked)
                {
                    foreach (ListViewItem item in UnitTypesListView.Items)
                    {
                        if (item.Checked)
                        {
                            utList.Add(Convert.ToUInt32(item.Tag));
                        }
                    }
                }
                else
                {
                    utList.Add(0);
                }

                return utList;
            }
        }

        /// <summary>
        /// Sets all list items to the passed in value.
        /// </summary>
        void SetUnitCheckValue(bool checkValue)
        {
            // Each item whose state changes can raise ItemChecked, which re-syncs select-all and
            // enables Save and Cancel.
            foreach (ListViewItem item in UnitTypesListView.Items)
            {
                item.Checked = checkValue;
            }
        }

        /// <summary>
        /// Copies the select-all state to every item and marks the form as edited.
        /// </summary>
        private void chkSelectAll_Click(object sender, EventArgs e)
        {
            SetUnitCheckValue(chkSelectAll.Checked);
            btnSave.Enabled = true;
            btnCancel.Enabled = true;
        }

        /// <summary>
        /// ListViewItem Checked Changed Event Handler.
        /// </summary>
        private void UnitTypesListView_ItemChecked(object sender, ItemCheckedEventArgs e)
        {
            // Select-all is checked exactly when every item is checked, so unchecking any one item
            // clears it. With no items, All returns true and select-all becomes checked. Any
            // exception is ignored, and the handler is reattached in finally.
            try
            {
                // temporarily unhook Item Checked so any checks during this time does not cause infinite loop.
                UnhookListItemCheckedEvent();

                btnSave.Enabled = true;
                btnCancel.Enabled = true;

                bool allChecked = UnitTypesListView.Items.OfType<ListViewItem>().All(i => i.Checked);
                chkSelectAll.Checked = allChecked;
            }
            catch
            {
            }
            finally
            {
                HookListItemCheckedEvent();
            }
        }

        /// <summary>
        /// Unhooks the ItemChecked event handler.
        /// </summary>
        void UnhookListItemCheckedEvent()
        {
            UnitTypesListView.ItemChecked -= new ItemCheckedEventHandler(UnitTypesListView_ItemChecked);
        }

        /// <summary>
        /// Hooks up the ItemChecked event handler.
        /// </summary>
        void HookListItemCheckedEvent()
        {
            // Removing first keeps the handler attached at most once; removing a handler that is
            // not attached does nothing.
            UnitTypesListView.ItemChecked -= new ItemCheckedEventHandler(UnitTypesListView_ItemChecked);
            UnitTypesListView.ItemChecked += new ItemCheckedEventHandler(UnitTypesListView_ItemChecked);
        }

    }

    // The capture node check-tree below (Networks ... TreeView_Load) is UnitDataCaptureNodeForm's logic;
    // the form itself is VALREVEX/src/UnitDataCaptureNodeForm.cs.
    public partial class UnitDataCaptureNodeForm
    {
        /// <summary>
        /// Source for TreeView_Load; when null, the tree is left empty.
        /// </summary>
        public List<UnitCapture.Network> Networks { get; set; }

        void UnhookTreeCheckEvent()
        {
            TreeView.AfterCheck -= new TreeViewEventHandler(treeView_AfterCheck);
        }

        void HookTreeCheckEvent()
        {
            // Same remove-then-add pattern, so the handler is never attached twice.
            TreeView.AfterCheck -= new TreeViewEventHandler(treeView_AfterCheck);
            TreeView.AfterCheck += new TreeViewEventHandler(treeView_AfterCheck);
        }

        /// <summary>
        /// Copies the check state from each tree level into the Network, Ring and Node objects in
        /// the Tags. A tree node whose Tag is not the expected type is skipped together with its
        /// whole subtree.
        /// </summary>
        void UpdateCaptureObjectChecked()
        {
            var tlNodes = TreeView.Nodes.OfType<TreeNode>();
            foreach (var n in tlNodes)
            {
                var caNet = n.Tag as UnitCapture.Network;
                if (caNet != null)
                {
                    caNet.Checked = n.Checked;

                    var ringNodes = n.Nodes.OfType<TreeNode>();
                    foreach (var r in ringNodes)
                    {
                        var caRing = r.Tag as UnitCapture.Ring;
                        if (caRing != null)
                        {
                            caRing.Checked = r.Checked;

                            var nodeNodes = r.Nodes.OfType<TreeNode>();
                            foreach (var d in nodeNodes)
                            {
                                var caNode = d.Tag as UnitCapture.Node;
                                if (caNode != null)
                                {
                                    caNode.Checked = d.Checked;
                                }
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Makes a node bold when it or any descendant is checked. The recursive lambda has to be
        /// declared as null before it is assigned so it can call itself.
        /// </summary>
        void VerifyBolds()
        {
            Func<TreeNode, bool> doBold = null;

            doBold = (node) =>
            {
                bool isBold = node.Checked;

                // Every child is visited, with no early exit, so each node in the tree gets its
                // font updated, not only the nodes up to the first checked one.
                foreach ( var child in node.Nodes.OfType<TreeNode>() )
                {
                    if (doBold(child))
                    {
                        isBold = true;
                    }
                }
                // Text is reassigned only when there was no font yet or the boldness changed, so
                // unchanged nodes are not redrawn.
                bool forceTextChange = (node.NodeFont == null || node.NodeFont.Bold != isBold);
                node.NodeFont = new Font(node.NodeFont ?? TreeView.Font, isBold ? FontStyle.Bold : FontStyle.Regular);
                if (forceTextChange) //.NET 'bug' where UI doesn't update when setting NodeFont property, force node redraw:
                {
                    node.Text = node.Text;
                }
                return isBold;
            };

            var tlNodes = TreeView.Nodes.OfType<TreeNode>();
            foreach (var n in tlNodes)
            {
                doBold(n);
            }
        }

        /// <summary>
        /// Detaches itself while it changes checks, so its own updates do not raise nested
        /// AfterCheck calls. It pushes the new state down to every descendant, then recomputes each
        /// ancestor up to the root. For example, checking the last unchecked node of a ring checks
        /// the ring, and the network too if all its rings are now checked. Exceptions are ignored;
        /// the buttons are enabled and the handler is reattached in finally.
        /// </summary>
        void treeView_AfterCheck(object sender, TreeViewEventArgs e)
        {
            try
            {
                UnhookTreeCheckEvent();

                var node = e.Node;

                Action<TreeNode, bool> CheckAllChildren = null;
                CheckAllChildren = (n, c) =>
                {
                    n.Checked = c;
                    var nodes = n.Nodes.OfType<TreeNode>();
                    foreach (var cn in nodes)
                    {
                        CheckAllChildren(cn, c);
                    }
                };

                Action<TreeNode> VerifyParentChecks = null;
                VerifyParentChecks = (n) =>
                {
                    var p = n.Parent;
                    if (p != null)
                    {
                        p.Checked = p.Nodes.OfType<TreeNode>().All(nn => nn.Checked);
                        VerifyParentChecks(p);
                    }
                };

                CheckAllChildren(node, node.Checked);
                VerifyParentChecks(node);

                // Runs after both passes, so the capture objects get the final tree state.
                UpdateCaptureObjectChecked();
            }
            catch
            {
            }
            finally
            {
                btnSave.Enabled = true;
                btnCancel.Enabled = true;
                HookTreeCheckEvent();
            }
        }

        /// <summary>
        /// Packs the ID as the path type shifted into bits 28 and up, the ring number shifted left
        /// by 20, and the node number in the low bits. A network named "SONET" maps to SonetSdh,
        /// "T1MX" to T1Path and any other name to Legacy. Ring 3, node 5 gives 0x00300005 below the
        /// type bits. The fields stay separate only while the ring is below 256 and the node below
        /// 2^20.
        /// </summary>
        uint MakeNodeID(UnitCapture.Network network, UnitCapture.Ring ring, UnitCapture.Node node)
        {
            uint nodeId = 0;
            nodeId  = (uint)((int)(network.Name == "SONET" ? PathType.SonetSdh : network.Name == "T1MX" ? PathType.T1Path : PathType.Legacy) << 28);
            nodeId |= (uint)(ring.Number << 20);
            nodeId |= (uint)node.Number;
            return nodeId;
        }

        /// <summary>
        /// Rebuilds the tree from Networks with the AfterCheck handler detached. The finally block
        /// reattaches it even on the early return for a null list. Check states flow down while
        /// building (a checked network checks its rings, a checked ring checks its nodes) and then
        /// up (all children checked checks the parent). Each result is also written back to the
        /// capture objects.
        /// </summary>
        private void TreeView_Load()
        {
            try
            {
                UnhookTreeCheckEvent();

                TreeView.Nodes.Clear();

                if (Networks == null)
                {
                    return;
                }

                foreach (var network in Networks)
                {
                    var networkNode = new TreeNode(network.Name);
                    networkNode.Tag = network;
                    networkNode.Checked = network.Checked;

                    foreach (var r in network.Rings)
                    {
                        string ringName = r.DisplayName != null ? r.DisplayName.Trim() : null;
                        // A null DisplayName is not trimmed and stays null. A null, empty or blank
                        // name falls back to the default name.
                        if (ringName == null || ringName == "")
                        {
                            // T1MX networks label unnamed rings "Group n"; all others use "Ring
                            // n".
                            ringName = (network.Name == "T1MX" ? "Group " : "Ring ") + r.Number.ToString();
                        }

                        var ringNode = new TreeNode(ringName);
                        ringNode.Tag = r;
                        ringNode.Checked = network.Checked || r.Checked;

                        foreach (var node in r.Nodes)
                        {
                            string nodeName = node.DisplayName != null ? node.DisplayName.Trim() : null;
                            if (nodeName == null || nodeName == "")
                            {
                                nodeName = "Node " + node.Number.ToString();
                            }

                            // Stores the computed ID on the capture node; its decimal string also
                            // becomes the tree node's Name, so the node can be found by key.
                            node.NodeID = MakeNodeID(network, r, node);

                            var childNode = new TreeNode(nodeName);
                            childNode.Tag = node;
                            childNode.Name = node.NodeID.ToString();
                            node.Checked = childNode.Checked = r.Checked || node.Checked;

                            ringNode.Nodes.Add(childNode);
                        }

                        // All() is true for a ring with no nodes, so an empty ring ends up
                        // checked.
                        ringNode.Checked = r.Checked = ringNode.Checked || ringNode.Nodes.OfType<TreeNode>().All(n => n.Checked);

                        networkNode.Nodes.Add(ringNode);
                    }

                    // The Count check stops an empty network from being checked just because it
                    // has no rings.
                    networkNode.Checked =
                        network.Checked = networkNode.Checked || networkNode.Nodes.Count > 0 && networkNode.Nodes.OfType<TreeNode>().All(n => n.Checked);

                    TreeView.Nodes.Add(networkNode);
                }

                // Re-syncs the capture objects from the finished tree.
                UpdateCaptureObjectChecked();

                TreeView.SelectedNode = null;
            }
            catch
            {
                // Any failure while building replaces the whole tree with a single "Internal
                // error" node.
                TreeView.Nodes.Clear();
                TreeView.Nodes.Add("Internal error");
            }
            finally
            {
                HookTreeCheckEvent();
            }
        }
    }

    public partial class OptionsForm
    {
        // The Groups tab's node tree: a check sets the node's subtree, parents follow their children.
        void UnhookTreeCheckEvent()
        {
            TreeView.AfterCheck -= new TreeViewEventHandler(GroupsTree_AfterCheck);
        }

        void HookTreeCheckEvent()
        {
            // Unhooking first keeps the handler attached at most once.
            UnhookTreeCheckEvent();
            TreeView.AfterCheck += new TreeViewEventHandler(GroupsTree_AfterCheck);
        }

        /// <summary>
        /// Parents end up checked only when all their children are checked, all the way to the
        /// root. The handler is detached while it runs so these changes do not call it again. There
        /// is no catch, so exceptions reach the caller, but finally still enables Save and Cancel
        /// and reattaches the handler.
        /// </summary>
        void GroupsTree_AfterCheck(object sender, TreeViewEventArgs e)
        {
            UnhookTreeCheckEvent();
            try
            {
                SetAllTreeNodeChecks(e.Node, e.Node.Checked);
                for (var p = e.Node.Parent; p != null; p = p.Parent)
                    p.Checked = p.Nodes.Cast<TreeNode>().All(n => n.Checked);
            }
            finally
            {
                btnSave.Enabled = true;
                btnCancel.Enabled = true;
                HookTreeCheckEvent();
            }
        }

        /// <summary>
        /// Recurses depth-first through tn's descendants; a null tn returns at once.
        /// </summary>
        void PrintTreeNodes(TreeNode tn)
        {
            if (tn != null)
            {
                foreach (TreeNode tnChild in tn.Nodes)
                {
                    PrintTreeNodes(tnChild);
                }
            }
        }

        private void comboGroup_SelectedIndexChanged(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Returns true after showing the modal warning when the process lacks administrator
        /// rights, and false when it has them. The dialog is disposed right after it closes.
        /// </summary>
        bool WinAdminIsRequiredWarning()
        {
            if (!Static.IsAdministrator())
            {
                // display message "Windows Administrator rights are required
                // to set up certificates. Please restart the program as 
                // Administrator and configure the certificate paths"
                var cw = new CertificateWarning();
                cw.ShowDialog();
                cw.Dispose();
                return true;
            }
            return false;
        }

        /// <summary>
        /// Resets all certificate values under CertsRegKey: the three selection flags become false,
        /// the three staged file names become empty, and the restart flag becomes false with the
        /// restart time set to now. With empty names, CreateScriptToRestart stages no files.
        /// </summary>
        void ClearRegistrySettings()
        {
            Extensions.Extensions.SaveToRegistry(CertsRegKey, CaRegChecked, false);
            Extensions.Extensions.SaveToRegistry(CertsRegKey, ServerRegChecked, false);
            Extensions.Extensions.SaveToRegistry(CertsRegKey, DhRegChecked, false);
            Extensions.Extensions.SaveToRegistry(CertsRegKey, CaRegValue, "");
            Extensions.Extensions.SaveToRegistry(CertsRegKey, ServerRegValue, "");
            Extensions.Extensions.SaveToRegistry(CertsRegKey, DhRegValue, "");
            Extensions.Extensions.SaveToRegistry(CertsRegKey, RestartServiceAt, DateTime.Now);
            Extensions.Extensions.SaveToRegistry(CertsRegKey, RestartService, false);
        }

        /// <summary>
        /// Resets the form's fields and controls before clearing the registry. The checkboxes
        /// become enabled but unchecked, and the browse buttons stay disabled until a box is
        /// checked again.
        /// </summary>
        void ResetCertificateSettings()
        {
            // Remove or reset settings.
            m_RestartService = false;
            m_RestartServiceAt = DateTime.Now;
            chkScheduler.Checked = m_RestartService;
            lblScheduleDate.Text = m_RestartServiceAt.ToString("yyyy-MM-dd HH:mm");

            chkCa.Enabled = true;           // allow user to choose CA file.
            chkServer.Enabled = true;       // allow user to choose server cert.
            chkDh.Enabled = true;           // allow user to choose dh file
            chkCa.Checked = false;          // clear CA checkbox
            chkServer.Checked = false;      // clear Server checkbox
            chkDh.Checked = false;          // clear DH checkbox
            btnCaBrowse.Enabled = false;    // don't allow user to browse/edit values
            btnServerBrowse.Enabled = false;
            btnDhBrowse.Enabled = false;

            ClearRegistrySettings();        // remove registry key settings. 
        }

        /// <summary>
        /// Deletes only the files directly inside m_TempPath; subdirectories are left alone, and a
        /// missing directory is a no-op.
        /// </summary>
        void CleanUpTempDir()
        {
            if (Directory.Exists(m_TempPath))
            {
                IEnumerable<string> fileNames = Directory.EnumerateFiles(m_TempPath);
                foreach (string fileName in fileNames)
                {
                    File.Delete(fileName);
                }
            }
        }

        // Creates and runs task scheduler to restart service when user checks re-start service later.
        void CreateScriptToRestart()
        {
            // Reads the staged certificate file names, which are relative to m_TempPath, from the
            // registry. For each non-empty one, it writes a copy command to a fixed name in
            // m_CertPath and a later delete command. The batch file and the scheduled task are
            // created only if at least one file is staged. Exceptions are passed to OnException
            // when a handler is attached.
            try
            {
                // Nine slots cover the largest script: three copies, a stop, a start, three
                // deletes and the self-delete.
                string[] s = new string[9];

                string certDeleteCa = "";
                string certDeleteServer = "";
                string certDeleteDh = "";
                int sIndex = 0;

                // Copy the CA Certificate and stage for deleting temp files and service restart.
                string caFilePath = Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, CaRegValue, ""));
                if (caFilePath != null && caFilePath.Length > 0)
                {
                    caFilePath = m_TempPath + "\\" + caFilePath;
                    string certCopyCa = m_CertPath + "\\ca.pem";
                    s[sIndex++] = "copy \"" + caFilePath + "\" \"" + certCopyCa + "\"\n";
                    certDeleteCa = "del \"" + caFilePath + "\"";
                }

                // Copy the Server Certificate and stage for deleting temp files and service restart.
                string serverFilePath = Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, ServerRegValue, ""));
                if (serverFilePath != null && serverFilePath.Length > 0)
                {
                    serverFilePath = m_TempPath + "\\" + serverFilePath;
                    string certCopyServer = m_CertPath + "\\server.pem";
                    s[sIndex++] = "copy \"" + serverFilePath + "\" \"" + certCopyServer + "\"\n";
                    certDeleteServer = "del \"" + serverFilePath + "\"";
                }

                // Copy the DH file and stage for deleting temp files and service restart.
                string dhFilePath = Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, DhRegValue, ""));
                if (dhFilePath != null && dhFilePath.Length > 0)
                {
                    dhFilePath = m_TempPath + "\\" + dhFilePath;
                    string certCopyDh = m_CertPath + "\\dh1024.pem";
                    s[sIndex++] = "copy \"" + dhFilePath + "\" \"" + certCopyDh + "\"\n";
                    certDeleteDh = "del \"" + dhFilePath + "\"";
                }

                // Order in the script: copy the files, stop and start the service, delete the
                // staged temp files, then delete the batch file itself last.
                if (sIndex > 0)
                {
                    string scriptFile = m_TempPath + "\\copy.bat";

                    Directory.CreateDirectory(m_TempPath);

                    s[sIndex++] = "net stop VistaNetService\n";        // stop the service

                    s[sIndex++] = "net start VistaNetService\n";       // start the service

                    // Delete the temporary certificate files
                    if (certDeleteCa.Length > 0)
                    {
                        s[sIndex++] = certDeleteCa;
                    }
                    if (certDeleteServer.Length > 0)
                    {
                        s[sIndex++] = certDeleteServer;
                    }
                    if (certDeleteDh.Length > 0)
                    {
                        s[sIndex++] = certDeleteDh;
                    }

                    // Delete the batch file
                    s[sIndex++] = "del \"" + scriptFile + "\"";

                    File.WriteAllLines(scriptFile, s);

                    // Create a new scheduled task to execute copy.bat.
                    ITaskService m_Task = new TaskScheduler.TaskScheduler();
                    // Connecting with all arguments missing uses the local computer and the
                    // current user.
                    m_Task.Connect(Type.Missing, Type.Missing, Type.Missing, Type.Missing);

                    // NewTask takes a flags argument that must be 0.
                    ITaskDefinition taskDefinition = m_Task.NewTask(0);

                    // local system for task.
                    taskDefinition.Settings.Enabled = true;
                    taskDefinition.Settings.Compatibility = _TASK_COMPATIBILITY.TASK_COMPATIBILITY_V2;
                    taskDefinition.Settings.DisallowStartIfOnBatteries = false;
                    taskDefinition.Settings.WakeToRun = true;
                    taskDefinition.Settings.StartWhenAvailable = true;
                    taskDefinition.RegistrationInfo.Description = "Restart VistaNET Service";
                    taskDefinition.Principal.RunLevel = _TASK_RUNLEVEL.TASK_RUNLEVEL_HIGHEST;

                    ITriggerCollection triggerCollection = taskDefinition.Triggers;
                    ITrigger trigger = triggerCollection.Create(_TASK_TRIGGER_TYPE2.TASK_TRIGGER_TIME);

                    trigger.Enabled = true;

                    // Two forms of input into string are possible: 2018-01-25T01:15:50 or 2018-01-25T01:15:50+00:00.
                    trigger.StartBoundary = m_ScheduleDate.ScheduleDateTime.ToString("yyyy-MM-ddTHH:mm:ss");

                    IActionCollection actionCollection = taskDefinition.Actions;
                    actionCollection.Context = "Author";     // set context for actions to run actions under.

                    IAction action = actionCollection.Create(_TASK_ACTION_TYPE.TASK_ACTION_EXEC);   // create a new action
                    IExecAction execAction = action as IExecAction;
                    execAction.Path = scriptFile;

                    ITaskFolder rootFolder = m_Task.GetFolder(@"\");

                    // TASK_CREATE_OR_UPDATE replaces any earlier task with the same name, so only
                    // one restart is ever registered under it.
                    rootFolder.RegisterTaskDefinition(
                        "Restart VistaNET Service",
                        taskDefinition,
                        (int)_TASK_CREATION.TASK_CREATE_OR_UPDATE,
                        "",
                        "",
                        _TASK_LOGON_TYPE.TASK_LOGON_INTERACTIVE_TOKEN,
                        Type.Missing);
                }
            }
            catch (Exception exc)
            {
                if (OnException != null)
                {
                    OnException(exc);
                }
            }
        }

        /// <summary>
        /// Looks for the restart task by name and deletes it only when one of its triggers is now
        /// or later, logging the removal. A task whose start time has already passed is left
        /// registered. Exceptions are passed to OnException when a handler is attached.
        /// </summary>
        void RemoveScheduledTask()
        {
            try
            {
                ITaskService m_Task = new TaskScheduler.TaskScheduler();
                m_Task.Connect(Type.Missing, Type.Missing, Type.Missing, Type.Missing);

                ITaskFolder rootFolder = m_Task.GetFolder(@"\");
                IRegisteredTaskCollection rtc = rootFolder.GetTasks(0);

                foreach (IRegisteredTask rt in rtc)
                {
                    if (rt.Name.Equals("Restart VistaNET Service"))
                    {
                        ITriggerCollection tc = rt.Definition.Triggers;
                        foreach (ITrigger tr in tc)
                        {
                            // trigger start times for tasks are returned as UTC time regardless
                            // of the time zone from which they are set.
                            DateTime startBoundy = Convert.ToDateTime(tr.StartBoundary);
                            if (startBoundy >= DateTime.Now)
                            {
                                rootFolder.DeleteTask("Restart VistaNET Service", 0);
                                m_H7System.LogActivity(ActionType.OperatorAlert, "Remove scheduled restart", ("Removing VistaNET Service restart scheduled at " + startBoundy.ToString()));
                            }
                        }
                    }
                }
            }
            catch (Exception exc)
            {
                if (OnException != null)
                {
                    OnException(exc);
                }
            }
        }

        /// <summary>
        /// A restart time that has already passed clears m_RestartService and defaults the
        /// scheduler to now; otherwise the stored time is shown. While a restart is pending, the
        /// file checkboxes are disabled, and a browse button is enabled only when its box is both
        /// enabled and checked.
        /// </summary>
        void PopulateCertificateDialog()
        {
            DateTime dtNow = DateTime.Now;     // populate scheduler
            if (dtNow >= m_RestartServiceAt)
            {
                m_RestartService = false;
                m_ScheduleDate.ScheduleDateTime = dtNow;
            }
            else
            {
                m_ScheduleDate.ScheduleDateTime = m_RestartServiceAt;
            }

            // flag expiring certificates w/ red color.
            DateTime expiryDate = Extensions.Extensions.CertificateExpiryDate("ca.pem");
            long numDays;
            TimeSpan diff = expiryDate - DateTime.Now;
            // The cast truncates toward zero: 60.9 days left gives 60 and is flagged, 61.2 gives
            // 61 and is not. An expired certificate gives a negative count and is always flagged.
            numDays = (int)diff.TotalDays;
            if (numDays <= 60)
            {
                lblCa.Text = lblCa.Text + "  Expires " + expiryDate.ToShortDateString();
                lblCa.ForeColor = Color.Red;
            }

            expiryDate = Extensions.Extensions.CertificateExpiryDate("server.pem");
            diff = expiryDate - DateTime.Now;
            numDays = (int)diff.TotalDays;
            if (numDays <= 60)
            {
                lblServer.Text = lblServer.Text + "  Expires " + expiryDate.ToShortDateString();
                lblServer.ForeColor = Color.Red;
            }


            chkCa.Enabled     = !m_RestartService;     // allow user to choose CA file.
            chkServer.Enabled = !m_RestartService;     // allow user to choose server cert.
            chkDh.Enabled     = !m_RestartService;     // allow user to choose DH file.

            btnCaBrowse.Enabled = chkCa.Enabled && chkCa.Checked;
            btnServerBrowse.Enabled = chkServer.Enabled && chkServer.Checked;
            btnDhBrowse.Enabled = chkDh.Enabled && chkDh.Checked;

            lblScheduleDate.Text = m_ScheduleDate.ScheduleDateTime.ToString("yyyy-MM-dd HH:mm");
        }


        /// <summary>
        /// Opens a .pem file picker prefilled with name. It returns the chosen path, or an empty
        /// string when the user cancels.
        /// </summary>
        string GetCertificateFile(string name)
        {
            string filePath = string.Empty;

            OpenFileDialog fd = new OpenFileDialog();
            fd.FileName = name;
            fd.DefaultExt = ".pem";
            fd.Filter = "SSL Certificate (.pem)|*.pem";

            DialogResult result = fd.ShowDialog();

            if (result == DialogResult.OK)
            {
                filePath = fd.FileName;
            }

            return filePath;
        }

        /// <summary>
        /// DirectoryInfo.Name is used here only to take the last path segment, the file name, for
        /// the log text. The copy overwrites an existing file of the same name.
        /// </summary>
        void SaveACopyOfCertificate(string sourcePath, string expectedFilename)
        {
            var saveFileDialog = new System.Windows.Forms.SaveFileDialog();

            saveFileDialog.Filter = "SSL Certificate (.pem)|*.pem";
            saveFileDialog.FileName = expectedFilename;
            saveFileDialog.FilterIndex = 1;

            if (DialogResult.OK == saveFileDialog.ShowDialog())
            {
                string saveFilePath = saveFileDialog.FileName;
                string targetFileName = (new DirectoryInfo(saveFilePath)).Name;

                CopyCertificateFileTo(sourcePath, saveFilePath);

                m_H7System.LogActivity(ActionType.OperatorAlert, "Save certificate", "Saving a copy of " + targetFileName + " to " + saveFilePath);
            }
        }

        /// <summary>
        /// Here a certificate counts as valid when X509Certificate2 can load the file; no chain or
        /// date checks are made. A null or empty path returns false with no message, and a load
        /// failure is both shown and logged.
        /// </summary>
        bool ValidateCertificate(string certFilePath)
        {
            bool isValidated = false;
            if ( certFilePath != null && certFilePath.Length > 0 )
            {
                try{
                    var cert = new X509Certificate2(certFilePath);
                    isValidated = true;
                }
                catch ( Exception exc )
                {
                    string targetFileName = (new DirectoryInfo(certFilePath)).Name;
                    string fullExcMsg = string.Concat("Error when validating certificate: ", targetFileName, "\r\n\r\n", exc.Message);
                    MessageBox.Show(fullExcMsg);
                    m_H7System.LogActivity(ActionType.OperatorAlert, "Validate certificate", fullExcMsg);
                }
            }

            return isValidated;
        }

        void CopyCertificateFileTo(string source, string target)
        {
            // Does nothing when either path is empty; an existing target file is overwritten.
            if ( source.Length > 0 && target.Length > 0 )
            {
                File.Copy(source, target, true);
            }
        }
    }
}
