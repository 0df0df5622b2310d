using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;
using TreeNode = System.Windows.Forms.TreeNode;

namespace VALREVEX
{
    /// <summary>
    /// The main window: the network tree of IServer.Root, the menus that reach the engine's
    /// windows, and the service's discovery and unit commands. The views of the main area
    /// (map, alarms, inventory, configuration history, unit windows) are shown in MainPanel.
    /// </summary>
    public partial class MainForm : Form, IClientForm
    {
        private const int WM_COPYDATA = 0x004A;
        private const string SelectUnitCommand = "select-unit:";

        private IServer m_H7System;
        private CH7Engine m_Engine;
        private Func<IMonitor> m_CreateMonitor;
        private DateTime m_EntityLastChanged = DateTime.MinValue;
        private DateTime m_EntityStateLastChanged = DateTime.MinValue;
        private string m_PendingSelectUnit;
        private bool m_ShowOnlyUnits;
        private bool m_ShowUnitsWithAlarms;

        private MenuStrip MainMenu;
        private ToolStripMenuItem NetworkMenu;
        private ToolStripMenuItem DiscoverNetworkMenuItem;
        private ToolStripMenuItem RediscoverMenuItem;
        private ToolStripMenuItem RediscoverWithTrafficMenuItem;
        private ToolStripMenuItem StopDiscoveryMenuItem;
        private ToolStripMenuItem EraseInventoryMenuItem;
        private ToolStripMenuItem ViewMenu;
        private ToolStripMenuItem RefreshTreeMenuItem;
        private ToolStripMenuItem ExpandMenuItem;
        private ToolStripMenuItem CollapseMenuItem;
        private ToolStripMenuItem ShowOnlyUnitsMenuItem;
        private ToolStripMenuItem ShowUnitsWithAlarmsMenuItem;
        private ToolStripMenuItem UnitMenu;
        private ToolStripMenuItem AcknowledgeMenuItem;
        private ToolStripMenuItem AckAllMenuItem;
        private ToolStripMenuItem SetAliasMenuItem;
        private ToolStripMenuItem SetTimeMenuItem;
        private ToolStripMenuItem ResetSUMenuItem;
        private ToolStripMenuItem RefreshSUDbMenuItem;
        private ToolStripMenuItem SetMaxHopsMenuItem;
        private ToolStripMenuItem AdministrationMenu;
        private ToolStripMenuItem OptionsMenuItem;
        private ToolStripMenuItem SerialAndModemConnMenuItem;
        private ToolStripMenuItem ActiveServicesMenuItem;
        private ToolStripMenuItem AudibleAlarmsMenuItem;
        private ToolStripMenuItem UserSessionMenuItem;
        private ToolStripMenuItem CloseVistaNETMenuItem;
        private ContextMenuStrip TreeContextMenu;
        private Splitter MainSplit;
        private TreeView NetworkTree;
        private Panel MainPanel;
        private StatusStrip MainStatus;
        private ToolStripStatusLabel SessionStatusLabel;
        private ToolStripStatusLabel MessageStatusLabel;

        public MainForm(IServer server, CH7Engine engine, Func<IMonitor> create_monitor)
        {
            m_H7System = server;
            m_Engine = engine;
            m_CreateMonitor = create_monitor;

            InitializeComponent();

            m_H7System.SignatureChanged += H7System_SignatureChanged;
            m_H7System.ServiceFailed += H7System_ServiceFailed;
            if (m_Engine != null && m_Engine.BTSynchro != null)
                m_Engine.BTSynchro.ChatMessage += BTSynchro_ChatMessage;

            // The views of the selected entity.
            m_MainControl = new MainControl { Dock = DockStyle.Fill };
            MainPanel.Controls.Add(m_MainControl);
            m_MainControl.H7System = m_H7System;
            NetworkTree.AfterSelect += (s, e) => m_MainControl.Entity = SelectedEntity;
            InitializeUnitWindow();   // the unit window (src/UnitWindow/MainForm.UnitWindow.cs)
            InitializeCapture();      // unit data capture (src/MainForm.Capture.cs)

            PopulateNetworkTree();
            OnSessionChanged(m_H7System.SessionID != 0);
        }

        private MainControl m_MainControl;
        private global::GUIDebug.IGUIDebugForm m_DebugForm;

        /// <summary>The views of the main area.</summary>
        public MainControl MainControl
        {
            get { return m_MainControl; }
        }

        /// <summary>
        /// Opens the developer debug window (Ctrl+Shift+D) through its factory; it logs the messages
        /// sent through GUIDebug.AddMessage while it is open.
        /// </summary>
        public global::GUIDebug.IGUIDebugForm ShowDebugWindow()
        {
            if (m_DebugForm == null || m_DebugForm.IsDisposed)
            {
                global::GUIDebug.IGUIDebugForm form = new VALREVEXDebug.GUIDebugForm.Factory().CreateForm(m_H7System, m_CreateMonitor);
                GUIDebug.MessageAdded += form.AddDebugMessage;
                ((Form)form).FormClosed += (s, e) => GUIDebug.MessageAdded -= form.AddDebugMessage;
                m_DebugForm = form;
            }
            m_DebugForm.ShowForm();
            return m_DebugForm;
        }

        protected override bool ProcessCmdKey(ref Message msg, Keys keyData)
        {
            if (keyData == (Keys.Control | Keys.Shift | Keys.D))
            {
                ShowDebugWindow();
                return true;
            }
            return base.ProcessCmdKey(ref msg, keyData);
        }

        #region IClientForm

        bool IClientForm.Disposed
        {
            get { return IsDisposed; }
        }

        /// <summary>
        /// "select-unit:&lt;unit&gt;" selects the unit (by name or alias) in the network tree; when
        /// the inventory is not read yet, the selection waits for it.
        /// </summary>
        public void UserMessage(string message)
        {
            if (message == null) return;
            if (message.StartsWith(SelectUnitCommand))
            {
                string unit = message.Substring(SelectUnitCommand.Length);
                if (!SelectUnit(unit))
                    m_PendingSelectUnit = unit;
                if (WindowState == FormWindowState.Minimized)
                    WindowState = FormWindowState.Normal;
                Activate();
            }
        }

        /// <summary>
        /// A second instance started with --select-unit sends its command as WM_COPYDATA.
        /// </summary>
        protected override void WndProc(ref Message m)
        {
            if (m.Msg == WM_COPYDATA)
            {
                UserMessage(Static.ReadCopyData(m.LParam));
                m.Result = (IntPtr)1;
                return;
            }
            base.WndProc(ref m);
        }

        #endregion

        #region Engine events

        public void OnError(Exception ex)
        {
            m_H7System.LogFile.LogError(ex);
            MessageStatusLabel.Text = ex.Message;
        }

        public void OnSessionChanged(bool IsActive)
        {
            string user = null;
            try
            {
                if (IsActive) user = m_H7System.SessionUser;
            }
            catch (Exception e)
            {
                m_H7System.LogFile.LogError(e);
            }
            SessionStatusLabel.Text = MainFormStrings.UserSession + ": " + (IsActive ? user : "-");
            UserSessionMenuItem.Checked = IsActive;
        }

        private void H7System_SignatureChanged()
        {
            // Raised on the server's signature thread.
            if (IsDisposed || !IsHandleCreated) return;
            try
            {
                BeginInvoke(new MethodInvoker(RefreshIfChanged));
            }
            catch (InvalidOperationException)
            {
            }
        }

        private void H7System_ServiceFailed(string message)
        {
            if (IsDisposed || !IsHandleCreated) return;
            BeginInvoke(new MethodInvoker(() =>
            {
                MessageBox.Show(this, message, "VistaNetService");
                Close();
            }));
        }

        private void BTSynchro_ChatMessage(int From, string Msg)
        {
            // A message with no chat window open opens it; an open one shows it by itself.
            if (IsDisposed || !IsHandleCreated || m_Engine == null) return;
            BeginInvoke(new MethodInvoker(() =>
            {
                if (m_Engine.RemoteChatForm != null) return;
                ChatForm chat = m_Engine.ShowChat();
                if (chat != null) chat.Receive(From, Msg);
            }));
        }

        #endregion

        #region Network tree

        /// <summary>
        /// Rebuilds the tree when the inventory or its states changed since the last build.
        /// </summary>
        public void RefreshIfChanged()
        {
            if (IsDisposed) return;
            try
            {
                if (m_H7System.EntityLastChanged != m_EntityLastChanged || m_H7System.EntityStateLastChanged != m_EntityStateLastChanged)
                    PopulateNetworkTree();
            }
            catch (Exception e)
            {
                OnError(e);
            }
        }

        /// <summary>
        /// Builds the tree from IServer.Root, keeping the expanded nodes and the selection.
        /// </summary>
        public void PopulateNetworkTree()
        {
            try
            {
                m_EntityLastChanged = m_H7System.EntityLastChanged;
                m_EntityStateLastChanged = m_H7System.EntityStateLastChanged;

                var expanded = new HashSet<int>(AllTreeNodes().Where(n => n.IsExpanded).Select(n => ((IPhysicalEntity)n.Tag).PhysicalID));
                bool firstBuild = NetworkTree.Nodes.Count == 0;
                int? selected = NetworkTree.SelectedNode != null ? ((IPhysicalEntity)NetworkTree.SelectedNode.Tag).PhysicalID : (int?)null;

                NetworkTree.BeginUpdate();
                try
                {
                    NetworkTree.Nodes.Clear();
                    IPhysicalEntity root = m_H7System.Root;
                    if (root != null)
                    {
                        TreeNode node = CreateTreeNode(root);
                        if (node != null) NetworkTree.Nodes.Add(node);
                    }
                    foreach (TreeNode node in AllTreeNodes())
                    {
                        var entity = (IPhysicalEntity)node.Tag;
                        if (expanded.Contains(entity.PhysicalID) || (firstBuild && !(entity is INode)))
                            node.Expand();
                        if (selected == entity.PhysicalID)
                            NetworkTree.SelectedNode = node;
                    }
                }
                finally
                {
                    NetworkTree.EndUpdate();
                }

                if (m_PendingSelectUnit != null && SelectUnit(m_PendingSelectUnit))
                    m_PendingSelectUnit = null;
            }
            catch (Exception e)
            {
                OnError(new Exception(MainFormStrings.TreeRefreshFailed + " " + e.Message, e));
            }
        }

        private TreeNode CreateTreeNode(IPhysicalEntity entity)
        {
            var children = entity.Children.Values
                .OrderBy(c => c.ParentRelPosition)
                .Select(CreateTreeNode)
                .Where(c => c != null)
                .ToArray();

            bool container = entity is INetwork || entity is IRing || entity is INode;
            bool show;
            if (entity is IUnit)
                show = !m_ShowUnitsWithAlarms || HasAlarm(entity);
            else if (container)
                show = !m_ShowUnitsWithAlarms || children.Length > 0;
            else
                show = !m_ShowOnlyUnits && !m_ShowUnitsWithAlarms;
            if (!show && children.Length == 0) return null;

            var node = new TreeNode(DisplayName(entity), children);
            node.Tag = entity;
            node.Name = entity.PhysicalID.ToString();
            node.ForeColor = StateColor(entity);
            return node;
        }

        public static string DisplayName(IPhysicalEntity entity)
        {
            return string.IsNullOrEmpty(entity.Alias) ? entity.Name : entity.Alias + " (" + entity.Name + ")";
        }

        private static bool HasAlarm(IPhysicalEntity entity)
        {
            EntityAlarmStatus? status = entity.AlarmStatus;
            return status.HasValue && status.Value != EntityAlarmStatus.noAlarm && status.Value != EntityAlarmStatus.invalidAlarmStatus;
        }

        private static Color StateColor(IPhysicalEntity entity)
        {
            EntityAlarmStatus? alarm = entity.AlarmStatus;
            if (alarm.HasValue && alarm.Value != EntityAlarmStatus.invalidAlarmStatus)
            {
                if ((alarm.Value & (EntityAlarmStatus.critical | EntityAlarmStatus.major)) != 0) return Color.Red;
                if ((alarm.Value & (EntityAlarmStatus.minor | EntityAlarmStatus.warning | EntityAlarmStatus.yellow)) != 0) return Color.DarkOrange;
            }
            if (entity.OperationalState.HasValue && entity.OperationalState.Value < EntityOperState.Operational) return Color.Gray;
            return SystemColors.WindowText;
        }

        private IEnumerable<TreeNode> AllTreeNodes()
        {
            var stack = new Stack<TreeNode>(NetworkTree.Nodes.Cast<TreeNode>().Reverse());
            while (stack.Count > 0)
            {
                TreeNode node = stack.Pop();
                yield return node;
                foreach (TreeNode child in node.Nodes.Cast<TreeNode>().Reverse()) stack.Push(child);
            }
        }

        /// <summary>
        /// The entity of the selected tree node, or null.
        /// </summary>
        public IPhysicalEntity SelectedEntity
        {
            get { return NetworkTree.SelectedNode != null ? (IPhysicalEntity)NetworkTree.SelectedNode.Tag : null; }
        }

        /// <summary>
        /// Selects the unit whose name or alias is given (case-insensitive).
        /// </summary>
        public bool SelectUnit(string unit)
        {
            TreeNode found = AllTreeNodes().FirstOrDefault(n => n.Tag is IUnit &&
                (string.Equals(((IUnit)n.Tag).Name, unit, StringComparison.OrdinalIgnoreCase) ||
                 string.Equals(((IUnit)n.Tag).Alias, unit, StringComparison.OrdinalIgnoreCase)));
            if (found == null) return false;
            NetworkTree.SelectedNode = found;
            found.EnsureVisible();
            return true;
        }

        public bool ShowOnlyUnits
        {
            get { return m_ShowOnlyUnits; }
            set { m_ShowOnlyUnits = value; ShowOnlyUnitsMenuItem.Checked = value; PopulateNetworkTree(); }
        }

        public bool ShowUnitsWithAlarms
        {
            get { return m_ShowUnitsWithAlarms; }
            set { m_ShowUnitsWithAlarms = value; ShowUnitsWithAlarmsMenuItem.Checked = value; PopulateNetworkTree(); }
        }

        public TreeView Tree
        {
            get { return NetworkTree; }
        }

        #endregion

        #region Service commands

        /// <summary>
        /// The current session when it allows the command, otherwise the login dialog's.
        /// </summary>
        private int GetSessionID(SessionType type)
        {
            return SessionDlg.GetSessionID(m_H7System, type);
        }

        /// <summary>
        /// The node of the selection: the selected node, or the node a selected unit or port
        /// belongs to.
        /// </summary>
        private INode SelectedNode()
        {
            IPhysicalEntity entity = SelectedEntity;
            while (entity != null && !(entity is INode))
                entity = entity.Parents.FirstOrDefault();
            return entity as INode;
        }

        /// <summary>
        /// The discovery range of the selection: empty for the whole network, else the name of
        /// the selected ring or node.
        /// </summary>
        private string SelectedRange()
        {
            IPhysicalEntity entity = SelectedEntity;
            while (entity != null && !(entity is INode) && !(entity is IRing) && !(entity is INetwork))
                entity = entity.Parents.FirstOrDefault();
            return entity == null || entity is INetwork ? "" : entity.Name;
        }

        public bool Discover(bool erase, bool rediscover, bool traffic)
        {
            int sessionID = GetSessionID(SessionType.PowerUser);
            if (sessionID == 0) return false;
            m_H7System.QueueDiscovery(erase, rediscover, traffic, erase || !rediscover ? "" : SelectedRange(), sessionID);
            MessageStatusLabel.Text = erase ? MainFormStrings.EraseInventory : MainFormStrings.StartingDisc;
            return true;
        }

        /// <summary>
        /// Stops the queued and running discoveries.
        /// </summary>
        public int StopDiscovery()
        {
            int sessionID = GetSessionID(SessionType.PowerUser);
            if (sessionID == 0) return 0;
            int stopped = 0;
            foreach (Discovery d in m_H7System.Discoveries() ?? Enumerable.Empty<Discovery>())
            {
                if (d.State == DiscoveryState.Queued || d.State == DiscoveryState.Running)
                {
                    m_H7System.SetDiscoveryState(d.ID, DiscoveryState.Stopped, sessionID);
                    stopped++;
                }
            }
            MessageStatusLabel.Text = MainFormStrings.MsgDiscCancelled;
            return stopped;
        }

        /// <summary>
        /// Acknowledges the alarms of the selected node, or of every node.
        /// </summary>
        public bool Acknowledge(bool all)
        {
            int sessionID = GetSessionID(SessionType.PowerUser);
            if (sessionID == 0) return false;
            IEnumerable<INode> nodes = all
                ? AllEntities(m_H7System.Root).OfType<INode>()
                : new[] { SelectedNode() }.Where(n => n != null);
            foreach (INode node in nodes)
                node.ClearAck(sessionID);
            return true;
        }

        private static IEnumerable<IPhysicalEntity> AllEntities(IPhysicalEntity root)
        {
            if (root == null) yield break;
            yield return root;
            foreach (IPhysicalEntity child in root.Children.Values)
                foreach (IPhysicalEntity e in AllEntities(child))
                    yield return e;
        }

        public bool SetAlias(string alias)
        {
            IPhysicalEntity entity = SelectedEntity;
            if (entity == null || !entity.CanSetAlias) return false;
            entity.Alias = alias;
            PopulateNetworkTree();
            return true;
        }

        /// <summary>
        /// Sets the clock of the selected unit to this PC's time (UTC).
        /// </summary>
        public bool SetTime()
        {
            var unit = SelectedEntity as IUnit;
            if (unit == null) return false;
            unit.SetTime(DateTime.UtcNow);
            return true;
        }

        public bool ResetSU()
        {
            INode node = SelectedNode();
            if (node == null) return false;
            int sessionID = GetSessionID(SessionType.PowerUser);
            if (sessionID == 0) return false;
            node.ResetServUnit(sessionID);
            return true;
        }

        /// <summary>
        /// Drops the stored group data of the selected unit and subscribes to its groups again.
        /// </summary>
        public bool RefreshSUDb()
        {
            var unit = SelectedEntity as IUnit;
            if (unit == null) return false;
            unit.DeleteGroupData();
            int groups = unit.Groups().Count;
            for (int i = 0; i < groups; i++)
                unit.RefreshSubscription(i);
            return true;
        }

        public bool SetMaxHops(int maxHops)
        {
            INode node = SelectedNode();
            if (node == null) return false;
            int sessionID = GetSessionID(SessionType.PowerUser);
            if (sessionID == 0) return false;
            node.SetMaxHops(maxHops, sessionID);
            return true;
        }

        public void ToggleUserSession()
        {
            if (m_H7System.SessionID != 0)
                m_H7System.KillConfigSession();
            else
                GetSessionID(SessionType.ViewOnly);
            OnSessionChanged(m_H7System.SessionID != 0);
        }

        #endregion

        #region Menu handlers

        private void Run(Action action)
        {
            try
            {
                action();
            }
            catch (Exception e)
            {
                OnError(e);
                MessageBox.Show(this, e.Message, Text);
            }
        }

        private bool Confirm(string message)
        {
            return MessageBox.Show(this, message, Text, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) == DialogResult.OK;
        }

        /// <summary>
        /// A one-line input dialog; null when cancelled.
        /// </summary>
        private string Prompt(string title, string value)
        {
            using (var form = new Form())
            using (var box = new TextBox())
            using (var ok = new Button())
            using (var cancel = new Button())
            {
                form.Text = title;
                form.FormBorderStyle = FormBorderStyle.FixedDialog;
                form.MinimizeBox = form.MaximizeBox = false;
                form.StartPosition = FormStartPosition.CenterParent;
                form.ClientSize = new Size(300, 70);
                box.SetBounds(12, 12, 276, 20);
                box.Text = value;
                ok.SetBounds(132, 40, 75, 23);
                ok.Text = "OK";
                ok.DialogResult = DialogResult.OK;
                cancel.SetBounds(213, 40, 75, 23);
                cancel.Text = "Cancel";
                cancel.DialogResult = DialogResult.Cancel;
                form.Controls.AddRange(new Control[] { box, ok, cancel });
                form.AcceptButton = ok;
                form.CancelButton = cancel;
                return form.ShowDialog(this) == DialogResult.OK ? box.Text : null;
            }
        }

        private void EraseInventory_Click(object sender, EventArgs e)
        {
            if (Confirm(MainFormStrings.EraseInventory + "?"))
                Run(() => Discover(true, false, false));
        }

        private void SetAlias_Click(object sender, EventArgs e)
        {
            IPhysicalEntity entity = SelectedEntity;
            if (entity == null) return;
            string alias = Prompt(MainFormStrings.SetAlias, entity.Alias);
            if (alias != null) Run(() => SetAlias(alias));
        }

        private void ResetSU_Click(object sender, EventArgs e)
        {
            if (Confirm(MainFormStrings.MsgResetSU))
                Run(() => ResetSU());
        }

        private void RefreshSUDb_Click(object sender, EventArgs e)
        {
            if (Confirm(MainFormStrings.MsgRefreshSUDb))
                Run(() => RefreshSUDb());
        }

        private void SetMaxHops_Click(object sender, EventArgs e)
        {
            string text = Prompt(MainFormStrings.SetMaxHops, "");
            int value;
            if (text != null && int.TryParse(text, out value))
                Run(() => SetMaxHops(value));
        }

        private void AudibleAlarms_Click(object sender, EventArgs e)
        {
            if (m_Engine == null) return;
            m_Engine.AlarmsSound = !m_Engine.AlarmsSound;
            AudibleAlarmsMenuItem.Checked = m_Engine.AlarmsSound;
        }

        private void AdministrationMenu_DropDownOpening(object sender, EventArgs e)
        {
            if (m_Engine != null) AudibleAlarmsMenuItem.Checked = m_Engine.AlarmsSound;
        }

        private void UnitMenu_DropDownOpening(object sender, EventArgs e)
        {
            IPhysicalEntity entity = SelectedEntity;
            bool unit = entity is IUnit;
            bool node = SelectedNode() != null;
            AcknowledgeMenuItem.Enabled = node;
            SetAliasMenuItem.Enabled = entity != null && entity.CanSetAlias;
            SetTimeMenuItem.Enabled = unit;
            ResetSUMenuItem.Enabled = node;
            RefreshSUDbMenuItem.Enabled = unit;
            SetMaxHopsMenuItem.Enabled = node;
        }

        private void NetworkTree_NodeMouseClick(object sender, TreeNodeMouseClickEventArgs e)
        {
            if (e.Button == MouseButtons.Right)
                NetworkTree.SelectedNode = e.Node;
        }

        protected override void OnFormClosed(FormClosedEventArgs e)
        {
            m_H7System.SignatureChanged -= H7System_SignatureChanged;
            m_H7System.ServiceFailed -= H7System_ServiceFailed;
            if (m_Engine != null && m_Engine.BTSynchro != null)
                m_Engine.BTSynchro.ChatMessage -= BTSynchro_ChatMessage;
            base.OnFormClosed(e);
            // CEntry runs the message loop without a main form: closing the main window ends it.
            Application.Exit();
        }

        #endregion

        private static ToolStripMenuItem Item(string text, EventHandler click)
        {
            var item = new ToolStripMenuItem(text);
            if (click != null) item.Click += click;
            return item;
        }

        private void InitializeComponent()
        {
            MainMenu = new MenuStrip();
            TreeContextMenu = new ContextMenuStrip();
            MainSplit = new Splitter();
            NetworkTree = new TreeView();
            MainPanel = new Panel();
            MainStatus = new StatusStrip();
            SessionStatusLabel = new ToolStripStatusLabel();
            MessageStatusLabel = new ToolStripStatusLabel();
            SuspendLayout();

            DiscoverNetworkMenuItem = Item(MainFormStrings.DiscoverNetwork, (s, e) => Run(() => Discover(false, false, false)));
            RediscoverMenuItem = Item(MainFormStrings.Rediscover, (s, e) => Run(() => Discover(false, true, false)));
            RediscoverWithTrafficMenuItem = Item(MainFormStrings.RediscoverWithTraffic, (s, e) => Run(() => Discover(false, true, true)));
            StopDiscoveryMenuItem = Item(MainFormStrings.StopDiscovery, (s, e) => Run(() => StopDiscovery()));
            EraseInventoryMenuItem = Item(MainFormStrings.EraseInventory, EraseInventory_Click);
            NetworkMenu = Item(MainFormStrings.Network, null);
            NetworkMenu.DropDownItems.AddRange(new ToolStripItem[] {
                DiscoverNetworkMenuItem, RediscoverMenuItem, RediscoverWithTrafficMenuItem, StopDiscoveryMenuItem,
                new ToolStripSeparator(), EraseInventoryMenuItem });

            RefreshTreeMenuItem = Item(MainFormStrings.RefreshTree, (s, e) => PopulateNetworkTree());
            ExpandMenuItem = Item(MainFormStrings.Expand, (s, e) => NetworkTree.ExpandAll());
            CollapseMenuItem = Item(MainFormStrings.Collapse, (s, e) => NetworkTree.CollapseAll());
            ShowOnlyUnitsMenuItem = Item(MainFormStrings.ShowOnlyUnits, (s, e) => ShowOnlyUnits = !ShowOnlyUnits);
            ShowUnitsWithAlarmsMenuItem = Item(MainFormStrings.ShowUnitsWithAlarms, (s, e) => ShowUnitsWithAlarms = !ShowUnitsWithAlarms);
            ViewMenu = Item(MainFormStrings.View, null);
            ViewMenu.DropDownItems.AddRange(new ToolStripItem[] {
                RefreshTreeMenuItem, ExpandMenuItem, CollapseMenuItem, new ToolStripSeparator(),
                ShowOnlyUnitsMenuItem, ShowUnitsWithAlarmsMenuItem });

            AcknowledgeMenuItem = Item(MainFormStrings.Acknowledge, (s, e) => Run(() => Acknowledge(false)));
            AckAllMenuItem = Item(MainFormStrings.AckAll, (s, e) => Run(() => Acknowledge(true)));
            SetAliasMenuItem = Item(MainFormStrings.SetAlias, SetAlias_Click);
            SetTimeMenuItem = Item(MainFormStrings.SetTime, (s, e) => Run(() => SetTime()));
            ResetSUMenuItem = Item(MainFormStrings.ResetSU, ResetSU_Click);
            RefreshSUDbMenuItem = Item(MainFormStrings.RefreshSUDb, RefreshSUDb_Click);
            SetMaxHopsMenuItem = Item(MainFormStrings.SetMaxHops, SetMaxHops_Click);
            UnitMenu = Item(MainFormStrings.Unit, null);
            UnitMenu.DropDownItems.AddRange(new ToolStripItem[] {
                AcknowledgeMenuItem, AckAllMenuItem, new ToolStripSeparator(), SetAliasMenuItem, SetTimeMenuItem,
                ResetSUMenuItem, RefreshSUDbMenuItem, SetMaxHopsMenuItem });
            UnitMenu.DropDownOpening += UnitMenu_DropDownOpening;

            OptionsMenuItem = Item(MainFormStrings.Configuration + "...", (s, e) => m_Engine.ShowOptions());
            SerialAndModemConnMenuItem = Item(MainFormStrings.SerialAndModemConn + "...", (s, e) => m_Engine.ShowPortConnections());
            ActiveServicesMenuItem = Item(MainFormStrings.ActiveServices + "...", (s, e) => m_Engine.ShowActiveServices());
            AudibleAlarmsMenuItem = Item(MainFormStrings.AudibleAlarms, AudibleAlarms_Click);
            UserSessionMenuItem = Item(MainFormStrings.ToggleUserSession, (s, e) => Run(ToggleUserSession));
            CloseVistaNETMenuItem = Item(MainFormStrings.CloseVistaNET, (s, e) => Close());
            AdministrationMenu = Item(MainFormStrings.Administration, null);
            AdministrationMenu.DropDownItems.AddRange(new ToolStripItem[] {
                OptionsMenuItem, SerialAndModemConnMenuItem, ActiveServicesMenuItem, AudibleAlarmsMenuItem,
                UserSessionMenuItem, new ToolStripSeparator(), CloseVistaNETMenuItem });
            AdministrationMenu.DropDownOpening += AdministrationMenu_DropDownOpening;

            MainMenu.Items.AddRange(new ToolStripItem[] { NetworkMenu, ViewMenu, UnitMenu, AdministrationMenu });
            MainMenu.Name = "MainMenu";

            TreeContextMenu.Items.AddRange(new ToolStripItem[] {
                Item(MainFormStrings.Acknowledge, (s, e) => Run(() => Acknowledge(false))),
                Item(MainFormStrings.Rename, SetAlias_Click),
                Item(MainFormStrings.SetTime, (s, e) => Run(() => SetTime())),
                Item(MainFormStrings.ResetSU, ResetSU_Click),
                Item(MainFormStrings.Rediscover, (s, e) => Run(() => Discover(false, true, false))) });

            NetworkTree.Dock = DockStyle.Left;
            NetworkTree.Width = 260;
            NetworkTree.HideSelection = false;
            NetworkTree.Name = "NetworkTree";
            NetworkTree.ContextMenuStrip = TreeContextMenu;
            NetworkTree.NodeMouseClick += NetworkTree_NodeMouseClick;

            MainPanel.Dock = DockStyle.Fill;
            MainPanel.Name = "MainPanel";

            // MainPanel is a child of the form itself: GUIDebugForm finds the unit screen along
            // MainForm -> MainPanel -> MainControl -> ... (its UnitControlPath).
            MainSplit.Dock = DockStyle.Left;
            MainSplit.Name = "MainSplit";

            SessionStatusLabel.Name = "SessionStatusLabel";
            MessageStatusLabel.Name = "MessageStatusLabel";
            MainStatus.Items.AddRange(new ToolStripItem[] { SessionStatusLabel, MessageStatusLabel });
            MainStatus.Name = "MainStatus";

            ClientSize = new Size(900, 600);
            Controls.Add(MainPanel);
            Controls.Add(MainSplit);
            Controls.Add(NetworkTree);
            Controls.Add(MainStatus);
            Controls.Add(MainMenu);
            MainMenuStrip = MainMenu;
            Name = "MainForm";
            Text = "VistaNET";
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
