using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;

using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;

using TreeNode = System.Windows.Forms.TreeNode;

namespace VALREVEX
{
    /// <summary>
    /// Groups tab: user groups, discovery permission and NMS configuration permissions (the checked
    /// unit types on the checked nodes), restrictions added through AddRestrictionDlg, printing.
    /// The node tree has two top-level nodes, SONET/SDH and T1MX/E1MX, with the rings and nodes of
    /// the service's inventory below; a node's Tag is its node ID.
    /// </summary>
    public partial class OptionsForm
    {
        // The group whose permissions the list and the tree show.
        int m_LoadedGroupIndex = -1;

        void LoadGroupsTab()
        {
            try
            {
                PopulateUnitTypes();
                BuildNodeTree();

                var menu = new ContextMenuStrip(components);
                menu.Items.Add("Add Restriction...", null, AddRestriction_Click);
                TreeView.ContextMenuStrip = menu;

                HookListItemCheckedEvent();
                LoadGroups(0);
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        void LoadGroups(int select)
        {
            m_Groups = m_H7System.Passport.UserGroups.ToList();
            m_LoadedGroupIndex = -1;
            btnSave.Enabled = false;
            btnCancel.Enabled = false;
            comboGroups.Items.Clear();
            foreach (var g in m_Groups)
            {
                comboGroups.Items.Add(g.Name);
            }
            if (m_Groups.Count > 0)
            {
                comboGroups.SelectedIndex = Math.Max(0, Math.Min(select, m_Groups.Count - 1));
            }
            bool hasGroup = comboGroups.SelectedIndex >= 0;
            DelGroupButton.Enabled = hasGroup;
            btnPrint.Enabled = hasGroup;
            LocalDiscovCheckBox.Enabled = hasGroup;
        }

        void BuildNodeTree()
        {
            UnhookTreeCheckEvent();
            try
            {
                TreeView.Nodes.Clear();
                var sonet = TreeView.Nodes.Add("SONET/SDH");
                var t1 = TreeView.Nodes.Add("T1MX/E1MX");

                IPhysicalEntity root = m_H7System.Root;
                if (root == null)
                {
                    return;
                }
                foreach (var network in root.Descendants().OfType<INetwork>())
                {
                    var top = network.Type() == PathType.SonetSdh ? sonet : t1;
                    top.Text = network.DisplayName();
                    foreach (var ring in network.Rings())
                    {
                        var ringNode = top.Nodes.Add(ring.DisplayName());
                        foreach (var node in ring.Nodes())
                        {
                            var n = ringNode.Nodes.Add(node.DisplayName());
                            n.Tag = node.ID();
                        }
                    }
                }
            }
            finally
            {
                HookTreeCheckEvent();
            }
        }

        /// <summary>The node IDs (Tags) of the tree, checked ones only when onlyChecked.</summary>
        IEnumerable<ulong> TreeNodeIDs(bool onlyChecked)
        {
            var stack = new Stack<TreeNode>(TreeView.Nodes.Cast<TreeNode>());
            while (stack.Count > 0)
            {
                var n = stack.Pop();
                if (n.Tag is ulong && (!onlyChecked || n.Checked))
                {
                    yield return (ulong)n.Tag;
                }
                foreach (TreeNode c in n.Nodes)
                {
                    stack.Push(c);
                }
            }
        }

        void SetAllTreeNodeChecks(TreeNode node, bool value)
        {
            node.Checked = value;
            foreach (TreeNode child in node.Nodes)
            {
                SetAllTreeNodeChecks(child, value);
            }
        }

        /// <summary>A parent is checked when all its children are, from the leaves up.</summary>
        void VerifyTreeNodeChecks(TreeNode node)
        {
            foreach (TreeNode child in node.Nodes)
            {
                if (child.Nodes.Count > 0)
                {
                    VerifyTreeNodeChecks(child);
                }
            }
            if (node.Nodes.Count > 0)
            {
                node.Checked = node.Nodes.Cast<TreeNode>().All(c => c.Checked);
            }
        }

        void CheckPermittedNodes(TreeNode node, HashSet<ulong> permitted)
        {
            if (node.Tag is ulong)
            {
                node.Checked = permitted.Contains((ulong)node.Tag);
            }
            foreach (TreeNode child in node.Nodes)
            {
                CheckPermittedNodes(child, permitted);
            }
        }

        /// <summary>
        /// Shows the selected group's permissions: the unit types and nodes of its non-local
        /// permissions are checked, and its discovery permission.
        /// </summary>
        void LoadGroupPermissions()
        {
            if (comboGroups.SelectedIndex < 0)
            {
                return;
            }
            IUserGroup group = m_Groups[comboGroups.SelectedIndex];

            UnhookListItemCheckedEvent();
            UnhookTreeCheckEvent();
            try
            {
                var permissions = group.WritePermissions.Where(p => NodeID.GetType(p.NodeID) != PathType.Local).ToList();
                var types = new HashSet<uint>(permissions.Select(p => p.UnitType));
                var nodes = new HashSet<ulong>(permissions.Select(p => p.NodeID));

                chkSelectAll.Checked = types.Contains(0);
                foreach (ListViewItem item in UnitTypesListView.Items)
                {
                    item.Checked = chkSelectAll.Checked || types.Contains(Convert.ToUInt32(item.Tag));
                }

                foreach (TreeNode top in TreeView.Nodes)
                {
                    SetAllTreeNodeChecks(top, false);
                    CheckPermittedNodes(top, nodes);
                    if (top.Nodes.Count > 0)
                    {
                        VerifyTreeNodeChecks(top);
                    }
                }

                LocalDiscovCheckBox.Checked = group.CanDiscover;
                m_LoadedGroupIndex = comboGroups.SelectedIndex;
            }
            finally
            {
                HookListItemCheckedEvent();
                HookTreeCheckEvent();
                m_GroupFirstLoad = false;
            }
        }

        /// <summary>
        /// Writes the group's permissions as the list and the tree show them: every checked unit
        /// type (0 for all) on every checked node. Permissions of local access and of nodes not in
        /// the tree are kept.
        /// </summary>
        void SaveGroup(int index)
        {
            try
            {
                if (index < 0 || index >= m_Groups.Count)
                {
                    return;
                }
                IUserGroup group = m_Groups[index];
                int sessionID = GetAdminSession();
                if (sessionID == 0)
                {
                    return;
                }

                var treeIDs = new HashSet<ulong>(TreeNodeIDs(false));
                var wanted = new HashSet<WritePermission>(
                    from n in TreeNodeIDs(true)
                    from t in UnitTypes
                    select new WritePermission { UnitType = t, NodeID = n });
                var current = group.WritePermissions.Where(p => treeIDs.Contains(p.NodeID)).ToList();

                var delete = new HashSet<WritePermission>(current.Where(p => !wanted.Contains(p)));
                var add = new HashSet<WritePermission>(wanted.Where(p => !current.Contains(p)));
                group.SavePermissions(add, delete, sessionID);

                m_H7System.LogActivity(ActionType.UserConfig, "Group permissions changed", "Group " + group.Name + ": " + add.Count + " added, " + delete.Count + " removed");

                btnSave.Enabled = false;
                btnCancel.Enabled = false;
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void GrpsComboBox_Enter(object sender, EventArgs e)
        {
            // The group being left when the user picks another one.
            m_LoadedGroupIndex = comboGroups.SelectedIndex;
        }

        private void GrpsComboBox_SelectedIndexChanged(object sender, EventArgs e)
        {
            try
            {
                if (btnSave.Enabled && m_LoadedGroupIndex >= 0 && m_LoadedGroupIndex != comboGroups.SelectedIndex && m_LoadedGroupIndex < m_Groups.Count)
                {
                    if (MessageBox.Show("Save the changes to the permissions of group \"" + m_Groups[m_LoadedGroupIndex].Name + "\"?", Text, MessageBoxButtons.YesNo) == DialogResult.Yes)
                    {
                        SaveGroup(m_LoadedGroupIndex);
                    }
                }
                btnSave.Enabled = false;
                btnCancel.Enabled = false;
                LoadGroupPermissions();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void AddGroupButton_Click(object sender, EventArgs e)
        {
            try
            {
                using (var input = new TextInputBox())
                {
                    input.Title = "Add Group";
                    input.Prompt = "Group name:";
                    input.AllowBlank = false;
                    if (input.ShowDialog() != DialogResult.OK)
                    {
                        return;
                    }
                    string name = input.Result;
                    if (m_Groups.Any(g => string.Equals(g.Name, name, StringComparison.CurrentCultureIgnoreCase)))
                    {
                        MessageBox.Show("The group \"" + name + "\" already exists.", Text);
                        return;
                    }
                    int sessionID = GetAdminSession();
                    if (sessionID == 0)
                    {
                        return;
                    }
                    uint id = m_H7System.Passport.AddUserGroup(name, sessionID);
                    m_H7System.LogActivity(ActionType.UserConfig, "Group added", name);

                    var groups = m_H7System.Passport.UserGroups.ToList();
                    LoadGroups(groups.FindIndex(g => g.ID == id));
                    LoadUsersTab();
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void DelGroupButton_Click(object sender, EventArgs e)
        {
            try
            {
                if (comboGroups.SelectedIndex < 0)
                {
                    return;
                }
                IUserGroup group = m_Groups[comboGroups.SelectedIndex];
                int sessionID = GetAdminSession();
                if (sessionID == 0)
                {
                    return;
                }
                m_H7System.Passport.DeleteUserGroup(group.ID, sessionID);
                m_H7System.LogActivity(ActionType.UserConfig, "Group deleted", group.Name);
                LoadGroups(0);
                LoadUsersTab();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        /// <summary>T1MX/E1MX node IDs are packed as Legacy or as T1 path: one network kind.</summary>
        static bool SameNetworkKind(PathType a, PathType b)
        {
            Func<PathType, PathType> kind = t => t == PathType.T1Path ? PathType.Legacy : t;
            return kind(a) == kind(b);
        }

        static bool InRange(ulong id, ulong start, ulong end)
        {
            if (!SameNetworkKind(NodeID.GetType(id), NodeID.GetType(start)))
            {
                return false;
            }
            // Ring first, then node: the low 28 bits of a node ID.
            const ulong ringAndNode = 0xFFFFFFF;
            return (id & ringAndNode) >= (start & ringAndNode) && (id & ringAndNode) <= (end & ringAndNode);
        }

        /// <summary>
        /// Adds the restriction chosen in AddRestrictionDlg to the selected group: its unit types on
        /// local access or on the inventory's nodes in its ring/node range.
        /// </summary>
        void AddRestriction_Click(object sender, EventArgs e)
        {
            try
            {
                if (comboGroups.SelectedIndex < 0)
                {
                    return;
                }
                IUserGroup group = m_Groups[comboGroups.SelectedIndex];

                using (var dlg = new AddRestrictionDlg(m_H7System, m_TypeNames))
                {
                    if (dlg.ShowDialog() != DialogResult.OK)
                    {
                        return;
                    }

                    ulong start = dlg.StartNodeID;
                    ulong end = dlg.EndNodeID;
                    var nodes = NodeID.GetType(start) == PathType.Local
                        ? new List<ulong> { start }
                        : TreeNodeIDs(false).Where(id => InRange(id, start, end)).ToList();
                    var types = dlg.UnitTypes;
                    if (nodes.Count == 0 || types.Count == 0)
                    {
                        MessageBox.Show(nodes.Count == 0 ? "No node of the inventory lies in that range." : "No unit type is selected.", "Add Restriction");
                        return;
                    }

                    int sessionID = GetAdminSession();
                    if (sessionID == 0)
                    {
                        return;
                    }
                    var add = new HashSet<WritePermission>(
                        from n in nodes
                        from t in types
                        select new WritePermission { UnitType = t, NodeID = n });
                    group.SavePermissions(add, new HashSet<WritePermission>(), sessionID);
                    m_H7System.LogActivity(ActionType.UserConfig, "Group restriction added", "Group " + group.Name + ": " + add.Count + " permissions");
                    LoadGroupPermissions();
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }
    }
}
