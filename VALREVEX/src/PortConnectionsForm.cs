using System;
using System.Collections.Generic;
using System.Configuration;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Threading;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;

namespace VALREVEX
{
    /// <summary>
    /// Serial and modem connections: the service's local ports (local COM port, modem line or
    /// serial over IP), listed, added, edited and removed through IServer with
    /// PortConnectionsEditForm. The connection is kept in the port's address text:
    /// "COM&lt;n&gt;", "Modem=&lt;line&gt;;Number=..;Pulse=0|1;Terminal=0|1;Location=.." or
    /// "IP=&lt;address&gt;;Port=..;Encrypted=0|1;Location=..".
    /// </summary>
    public class PortConnectionsForm : Form
    {
        private IServer m_H7System;
        private XPortDiscovery m_XPortDiscovery;
        private readonly Dictionary<IPAddress, UInt64> m_XPorts = new Dictionary<IPAddress, UInt64>();

        private ListView PortsListView;
        private ColumnHeader PortColumn;
        private ColumnHeader ConnectionColumn;
        private ColumnHeader EnabledColumn;
        private ColumnHeader StatusColumn;
        private Button AddButton;
        private Button EditButton;
        private Button RemoveButton;
        private Button RefreshButton;
        private Button CloseButton;

        public PortConnectionsForm(IServer H7)
        {
            InitializeComponent();
            m_H7System = H7;

            m_XPortDiscovery = new XPortDiscovery(DiscoveryEndPoint());
            m_XPortDiscovery.XPortAdded += XPortDiscovery_XPortAdded;
            try
            {
                m_XPortDiscovery.Start();
            }
            catch (Exception e)
            {
                m_H7System.LogFile.LogError(e);
            }

            RefreshList();
        }

        /// <summary>
        /// The address the XPort query goes to: the setting XPortDiscoveryAddress (the LAN
        /// broadcast address in App.config), else this machine.
        /// </summary>
        private static IPEndPoint DiscoveryEndPoint()
        {
            IPAddress address;
            if (!IPAddress.TryParse(ConfigurationManager.AppSettings["XPortDiscoveryAddress"] ?? "", out address))
                address = IPAddress.Loopback;
            return new IPEndPoint(address, XPortDiscovery.DiscoveryPort);
        }

        #region Connection text

        /// <summary>
        /// One connection as the edit form shows it.
        /// </summary>
        public class Connection
        {
            public string Type = "Local";
            public int LocalComPort;
            public uint ModemLineID;
            public string ModemNumber = "";
            public bool ModemPulse;
            public bool ModemTerminal;
            public string LocationName = "";
            public string RemoteAddress = "";
            public UInt16 RemotePort;
            public bool RemoteEncrypted;

            public string ToAddress()
            {
                switch (Type)
                {
                    case "Local":
                        return "COM" + LocalComPort;
                    case "Modem":
                        return string.Format("Modem={0};Number={1};Pulse={2};Terminal={3};Location={4}",
                            ModemLineID, ModemNumber, ModemPulse ? 1 : 0, ModemTerminal ? 1 : 0, LocationName);
                    default:
                        return string.Format("IP={0};Port={1};Encrypted={2};Location={3}",
                            RemoteAddress, RemotePort, RemoteEncrypted ? 1 : 0, LocationName);
                }
            }

            public static Connection Parse(string address)
            {
                var c = new Connection();
                address = address ?? "";
                if (address.StartsWith("COM", StringComparison.OrdinalIgnoreCase))
                {
                    c.Type = "Local";
                    int.TryParse(address.Substring(3), out c.LocalComPort);
                    return c;
                }
                var values = address.Split(';')
                    .Select(p => p.Split(new[] { '=' }, 2))
                    .Where(p => p.Length == 2)
                    .GroupBy(p => p[0])
                    .ToDictionary(g => g.Key, g => g.First()[1]);
                Func<string, string> get = k => values.ContainsKey(k) ? values[k] : "";
                c.LocationName = get("Location");
                if (values.ContainsKey("Modem"))
                {
                    c.Type = "Modem";
                    uint.TryParse(get("Modem"), out c.ModemLineID);
                    c.ModemNumber = get("Number");
                    c.ModemPulse = get("Pulse") == "1";
                    c.ModemTerminal = get("Terminal") == "1";
                }
                else
                {
                    c.Type = "Remote";
                    c.RemoteAddress = get("IP");
                    UInt16.TryParse(get("Port"), out c.RemotePort);
                    c.RemoteEncrypted = get("Encrypted") == "1";
                }
                return c;
            }

            public void ToForm(PortConnectionsEditForm form)
            {
                form.Type = Type;
                switch (Type)
                {
                    case "Local":
                        form.LocalComPort = LocalComPort;
                        break;
                    case "Modem":
                        form.ModemLineID = ModemLineID;
                        form.ModemNumber = ModemNumber;
                        form.ModemPulse = ModemPulse;
                        form.ModemTerminal = ModemTerminal;
                        form.LocationName = LocationName;
                        break;
                    default:
                        form.RemoteAddress = RemoteAddress;
                        form.RemoteEncrypted = RemoteEncrypted;
                        form.RemotePort = RemotePort;
                        form.IPRemoteLocation = LocationName;
                        break;
                }
            }

            public static Connection FromForm(PortConnectionsEditForm form)
            {
                var c = new Connection { Type = form.Type };
                switch (c.Type)
                {
                    case "Local":
                        c.LocalComPort = form.LocalComPort;
                        break;
                    case "Modem":
                        c.ModemLineID = form.ModemLineID;
                        c.ModemNumber = form.ModemNumber;
                        c.ModemPulse = form.ModemPulse;
                        c.ModemTerminal = form.ModemTerminal;
                        c.LocationName = form.LocationName;
                        break;
                    default:
                        c.RemoteAddress = form.RemoteAddress;
                        c.RemotePort = form.RemotePort;
                        c.RemoteEncrypted = form.RemoteEncrypted;
                        c.LocationName = form.IPRemoteLocation;
                        break;
                }
                return c;
            }
        }

        #endregion

        /// <summary>
        /// One row per service port: number, connection text, enabled, status.
        /// </summary>
        public void RefreshList()
        {
            PortsListView.Items.Clear();
            try
            {
                foreach (KeyValuePair<uint, IPort> pair in m_H7System.Ports.OrderBy(p => p.Key))
                {
                    uint nPort = 0;
                    byte nResource = 0;
                    bool bEnabled = false;
                    bool bVSAEnabled = false;
                    bool bCanReceive = false;
                    bool bIsExclusive = false;
                    ModemConnectStatus nStatus = 0;
                    PortErrorType nError = 0;
                    string sAddress = null;
                    pair.Value.GetProperties(ref nPort, ref nResource, ref bEnabled, ref bVSAEnabled, ref bCanReceive, ref bIsExclusive, ref nStatus, ref nError, ref sAddress);

                    var item = new ListViewItem(pair.Key.ToString());
                    item.SubItems.Add(sAddress ?? "");
                    item.SubItems.Add(bEnabled ? "Yes" : "No");
                    item.SubItems.Add(nStatus.ToString());
                    item.Tag = new PortRow { Number = pair.Key, Enabled = bEnabled, Vsa = bVSAEnabled, Address = sAddress ?? "" };
                    PortsListView.Items.Add(item);
                }
            }
            catch (Exception e)
            {
                m_H7System.LogFile.LogError(e);
                MessageBox.Show(e.Message, Text);
            }
            UpdateButtons();
        }

        private class PortRow
        {
            public uint Number;
            public bool Enabled;
            public bool Vsa;
            public string Address;
        }

        public int Count
        {
            get { return PortsListView.Items.Count; }
        }

        public string AddressOf(uint port)
        {
            var row = Rows().FirstOrDefault(r => r.Number == port);
            return row != null ? row.Address : null;
        }

        private IEnumerable<PortRow> Rows()
        {
            return PortsListView.Items.Cast<ListViewItem>().Select(i => (PortRow)i.Tag);
        }

        private PortRow SelectedRow
        {
            get { return PortsListView.SelectedItems.Count > 0 ? (PortRow)PortsListView.SelectedItems[0].Tag : null; }
        }

        public void SelectPort(uint port)
        {
            foreach (ListViewItem item in PortsListView.Items)
                item.Selected = ((PortRow)item.Tag).Number == port;
        }

        private PortConnectionsEditForm CreateEditForm(bool add)
        {
            Dictionary<IPAddress, UInt64> xports;
            lock (m_XPorts) xports = new Dictionary<IPAddress, UInt64>(m_XPorts);
            var form = new PortConnectionsEditForm(m_H7System.GetComPorts().ToList(), m_H7System.ModemLines, xports, add);
            m_XPortDiscovery.XPortAdded += form.XPortAddedEvent;
            form.FormClosed += (s, e) => m_XPortDiscovery.XPortAdded -= form.XPortAddedEvent;
            return form;
        }

        /// <summary>
        /// Opens the edit form in add mode and, on OK, sets the new connection on the first free
        /// port number. Returns the port number, or 0 when nothing was added.
        /// </summary>
        public uint AddConnection()
        {
            using (var form = CreateEditForm(true))
            {
                if (form.ShowDialog(this) != DialogResult.OK) return 0;
                uint used = 0;
                var numbers = new HashSet<uint>(m_H7System.Ports.Keys);
                for (uint n = 1; n <= byte.MaxValue; n++)
                {
                    if (!numbers.Contains(n)) { used = n; break; }
                }
                if (used == 0) throw new InvalidOperationException("No free port number.");
                SetPort(used, true, false, Connection.FromForm(form).ToAddress());
                return used;
            }
        }

        /// <summary>
        /// Opens the edit form on the selected connection and, on OK, writes the changed
        /// connection back to the same port (enabled and VSA flags unchanged).
        /// </summary>
        public bool EditConnection()
        {
            PortRow row = SelectedRow;
            if (row == null) return false;
            using (var form = CreateEditForm(false))
            {
                Connection.Parse(row.Address).ToForm(form);
                if (form.ShowDialog(this) != DialogResult.OK) return false;
                SetPort(row.Number, row.Enabled, row.Vsa, Connection.FromForm(form).ToAddress());
                return true;
            }
        }

        public bool RemoveConnection()
        {
            PortRow row = SelectedRow;
            if (row == null) return false;
            if (MessageBox.Show("Remove the connection on port " + row.Number + "?", Text, MessageBoxButtons.YesNo) != DialogResult.Yes)
                return false;
            m_H7System.RemoveLocalPort((byte)row.Number);
            m_H7System.LogActivity(ActionType.OptionChanged, "Remove connection", "Port: " + row.Number + ", Connection: " + row.Address);
            m_H7System.RefreshPorts();
            RefreshList();
            return true;
        }

        private void SetPort(uint port, bool enabled, bool vsa, string address)
        {
            m_H7System.SetLocalPort((byte)port, enabled, vsa, address);
            m_H7System.LogActivity(ActionType.OptionChanged, "Set connection", "Port: " + port + ", Connection: " + address);
            m_H7System.RefreshPorts();
            RefreshList();
            SelectPort(port);
        }

        private void Run(Action action)
        {
            try
            {
                action();
            }
            catch (Exception e)
            {
                m_H7System.LogFile.LogError(e);
                MessageBox.Show(e.Message, Text);
            }
        }

        private void UpdateButtons()
        {
            EditButton.Enabled = RemoveButton.Enabled = SelectedRow != null;
        }

        private void XPortDiscovery_XPortAdded(object sender, XPortDiscovery.XPortAddedEventArgs e)
        {
            lock (m_XPorts) m_XPorts[e.IP] = e.MAC;
        }

        protected override void OnFormClosed(FormClosedEventArgs e)
        {
            m_XPortDiscovery.Dispose();
            if (CH7Engine.Engine != null && CH7Engine.Engine.PortsForm == this)
                CH7Engine.Engine.PortsForm = null;
            base.OnFormClosed(e);
        }

        private void InitializeComponent()
        {
            PortsListView = new ListView();
            PortColumn = new ColumnHeader();
            ConnectionColumn = new ColumnHeader();
            EnabledColumn = new ColumnHeader();
            StatusColumn = new ColumnHeader();
            AddButton = new Button();
            EditButton = new Button();
            RemoveButton = new Button();
            RefreshButton = new Button();
            CloseButton = new Button();
            SuspendLayout();

            PortColumn.Text = "Port";
            PortColumn.Width = 50;
            ConnectionColumn.Text = "Connection";
            ConnectionColumn.Width = 300;
            EnabledColumn.Text = "Enabled";
            EnabledColumn.Width = 60;
            StatusColumn.Text = "Status";
            StatusColumn.Width = 100;

            PortsListView.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            PortsListView.Columns.AddRange(new[] { PortColumn, ConnectionColumn, EnabledColumn, StatusColumn });
            PortsListView.FullRowSelect = true;
            PortsListView.HideSelection = false;
            PortsListView.MultiSelect = false;
            PortsListView.View = View.Details;
            PortsListView.Location = new System.Drawing.Point(12, 12);
            PortsListView.Size = new System.Drawing.Size(520, 220);
            PortsListView.Name = "PortsListView";
            PortsListView.SelectedIndexChanged += (s, e) => UpdateButtons();
            PortsListView.DoubleClick += (s, e) => Run(() => EditConnection());

            Button[] buttons = { AddButton, EditButton, RemoveButton, RefreshButton, CloseButton };
            string[] texts = { "&Add...", "&Edit...", "&Remove", "Re&fresh", "Close" };
            for (int i = 0; i < buttons.Length; i++)
            {
                buttons[i].Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
                buttons[i].Location = new System.Drawing.Point(133 + i * 81, 242);
                buttons[i].Size = new System.Drawing.Size(75, 23);
                buttons[i].Name = texts[i].Replace("&", "").Replace(".", "") + "Button";
                buttons[i].Text = texts[i];
            }
            AddButton.Click += (s, e) => Run(() => AddConnection());
            EditButton.Click += (s, e) => Run(() => EditConnection());
            RemoveButton.Click += (s, e) => Run(() => RemoveConnection());
            RefreshButton.Click += (s, e) => Run(() => { m_H7System.RefreshPorts(); RefreshList(); });
            CloseButton.Click += (s, e) => Close();

            ClientSize = new System.Drawing.Size(544, 277);
            Controls.Add(PortsListView);
            Controls.AddRange(buttons);
            Name = "PortConnectionsForm";
            Text = "Serial and Modem Connections";
            ResumeLayout(false);
        }

        /// <summary>
        /// Finds XPort serial-over-IP devices: a UDP query to the discovery port, each answer
        /// (from the device's address, its MAC in bytes 24-29) raises XPortAdded once per address.
        /// </summary>
        public class XPortDiscovery : IDisposable
        {
            public const int DiscoveryPort = 30718;
            private static readonly byte[] Query = { 0x00, 0x00, 0x00, 0xF6 };
            private const byte Reply = 0xF7;

            public class XPortAddedEventArgs : EventArgs
            {
                public IPAddress IP { get; private set; }
                public UInt64 MAC { get; private set; }

                public XPortAddedEventArgs(IPAddress ip, UInt64 mac)
                {
                    IP = ip;
                    MAC = mac;
                }
            }

            public event EventHandler<XPortAddedEventArgs> XPortAdded;

            private readonly IPEndPoint m_Target;
            private readonly HashSet<IPAddress> m_Found = new HashSet<IPAddress>();
            private UdpClient m_Client;
            private Thread m_Thread;

            public XPortDiscovery(IPEndPoint target)
            {
                m_Target = target;
            }

            /// <summary>
            /// Sends the query and listens for answers on a background thread.
            /// </summary>
            public void Start()
            {
                m_Client = new UdpClient(0);
                m_Client.EnableBroadcast = true;
                m_Thread = new Thread(Listen) { IsBackground = true, Name = "XPortDiscovery" };
                m_Thread.Start();
                m_Client.Send(Query, Query.Length, m_Target);
            }

            private void Listen()
            {
                try
                {
                    while (true)
                    {
                        IPEndPoint from = new IPEndPoint(IPAddress.Any, 0);
                        byte[] data = m_Client.Receive(ref from);
                        if (data.Length < 30 || data[3] != Reply) continue;
                        UInt64 mac = 0;
                        for (int i = 24; i < 30; i++) mac = (mac << 8) | data[i];
                        bool added;
                        lock (m_Found) added = m_Found.Add(from.Address);
                        if (added && XPortAdded != null) XPortAdded(this, new XPortAddedEventArgs(from.Address, mac));
                    }
                }
                catch (SocketException) { }
                catch (ObjectDisposedException) { }
            }

            public void Dispose()
            {
                if (m_Client != null) m_Client.Close();
                m_Client = null;
            }
        }
    }
}
