using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Net;
using System.Net.NetworkInformation;
using System.Net.Sockets;
using System.Windows.Forms;

using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace VALREVEX
{
    /// <summary>
    /// Startup tab (listening ports, unicast "connect to" list, synchronization, 24/7 PC, audible
    /// alarms) and System tab (preferred network route, start-up view, language).
    /// </summary>
    public partial class OptionsForm
    {
        // LangSetting values in the order of LangComboBox's items: Windows default, English, Russian.
        static readonly ushort[] LangSettings = { 0, 1033, 1049 };

        #region Startup tab

        void LoadStartupTab()
        {
            try
            {
                RemoteDataTextBox.Text = m_H7System.RemoteDataPort.ToString();
                SynchronizationTextBox.Text = m_H7System.SynchronizationPort.ToString();
                A24_7PCCheckBox.Checked = m_H7System.ThisIs247PC;
                VSAConnectCheckBox.Checked = m_H7System.VSAConnected;
                StConnGroupBox.Visible = VSAConnectCheckBox.Checked;
                LoadServList();
                AlarmsSoundCheckBox.Checked = m_Engine != null ? m_Engine.PersistAlarmsSound : Registry.Root.AlarmsSound;
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        void LoadServList()
        {
            ServList.Items.Clear();
            foreach (string peer in m_H7System.Synchro.RemotePeers)
            {
                ServList.Items.Add(peer);
            }
            EraseServButton.Enabled = false;
        }

        /// <summary>
        /// A TCP/UDP port number: 1 to 65535.
        /// </summary>
        static bool TryParsePort(string text, out uint port)
        {
            return uint.TryParse(text.Trim(), out port) && port >= 1 && port <= 65535;
        }

        void RefusePort(TextBox box, uint current)
        {
            MessageBox.Show("\"" + box.Text + "\" is not a valid port number. Please enter a number from 1 to 65535.", "Invalid Port");
            box.Text = current.ToString();
            box.Select();
        }

        private void RemoteDataButton_Click(object sender, EventArgs e)
        {
            try
            {
                uint port;
                if (!TryParsePort(RemoteDataTextBox.Text, out port))
                {
                    RefusePort(RemoteDataTextBox, m_H7System.RemoteDataPort);
                    return;
                }
                if (port != m_H7System.RemoteDataPort && GetAdminSession() != 0)
                {
                    m_H7System.RemoteDataPort = port;
                    m_H7System.LogActivity(ActionType.OptionChanged, "Remote data port changed", "Remote data port: " + port);
                }
                RemoteDataTextBox.Text = m_H7System.RemoteDataPort.ToString();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void SynchronizationButton_Click(object sender, EventArgs e)
        {
            try
            {
                uint port;
                if (!TryParsePort(SynchronizationTextBox.Text, out port))
                {
                    RefusePort(SynchronizationTextBox, m_H7System.SynchronizationPort);
                    return;
                }
                if (port != m_H7System.SynchronizationPort && GetAdminSession() != 0)
                {
                    m_H7System.SynchronizationPort = port;
                    m_H7System.LogActivity(ActionType.OptionChanged, "Synchronization port changed", "Synchronization port: " + port);
                }
                SynchronizationTextBox.Text = m_H7System.SynchronizationPort.ToString();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void A24_7PCCheckBox_Click(object sender, EventArgs e)
        {
            try
            {
                bool is247 = A24_7PCCheckBox.Checked;
                if (is247 != m_H7System.ThisIs247PC && GetAdminSession() != 0)
                {
                    // As at the first start (CH7Engine.CheckAndSet247PC): VSA assignments go before
                    // the PC is marked non-24/7.
                    if (!is247)
                    {
                        CH7Engine.RemoveVSAIfRequired(m_H7System);
                    }
                    m_H7System.ThisIs247PC = is247;
                    m_H7System.ResourceAutoClose = !is247;
                    m_H7System.LogActivity(ActionType.OptionChanged, "24/7 VistaNET PC", is247 ? "This is a 24/7 VistaNET PC" : "This is not a 24/7 VistaNET PC");
                }
                A24_7PCCheckBox.Checked = m_H7System.ThisIs247PC;
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void VSAConnectCheckBox_Click(object sender, EventArgs e)
        {
            try
            {
                bool connect = VSAConnectCheckBox.Checked;
                if (connect != m_H7System.VSAConnected && GetAdminSession() != 0)
                {
                    m_H7System.VSAConnected = connect;
                    m_H7System.LogActivity(ActionType.OptionChanged, "Synchronization with active VistaNET services", connect ? "Enabled" : "Disabled");
                }
                VSAConnectCheckBox.Checked = m_H7System.VSAConnected;
                StConnGroupBox.Visible = VSAConnectCheckBox.Checked;
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void IpTextBox_TextChanged(object sender, EventArgs e)
        {
            AddButton.Enabled = Uri.CheckHostName(IpTextBox.Text.Trim()) != UriHostNameType.Unknown;
        }

        private void AddButton_Click(object sender, EventArgs e)
        {
            try
            {
                string host = IpTextBox.Text.Trim();
                var peers = m_H7System.Synchro.RemotePeers.ToList();
                if (!peers.Contains(host, StringComparer.OrdinalIgnoreCase) && GetAdminSession() != 0)
                {
                    peers.Add(host);
                    m_H7System.Synchro.RemotePeers = peers;
                    m_H7System.LogActivity(ActionType.OptionChanged, "Unicast list changed", "Added " + host);
                    IpTextBox.Text = "";
                }
                LoadServList();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void ServList_SelectedIndexChanged(object sender, EventArgs e)
        {
            EraseServButton.Enabled = ServList.SelectedItems.Count > 0;
        }

        private void EraseButton_Click(object sender, EventArgs e)
        {
            try
            {
                var remove = ServList.SelectedItems.Cast<ListViewItem>().Select(i => i.Text).ToList();
                if (remove.Count > 0 && GetAdminSession() != 0)
                {
                    m_H7System.Synchro.RemotePeers = m_H7System.Synchro.RemotePeers.Where(p => !remove.Contains(p)).ToList();
                    m_H7System.LogActivity(ActionType.OptionChanged, "Unicast list changed", "Deleted " + string.Join(", ", remove));
                }
                LoadServList();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void AlarmsSoundCheckBox_CheckedChanged(object sender, EventArgs e)
        {
            if (m_Loading)
            {
                return;
            }
            try
            {
                // A client setting: it needs no session.
                if (m_Engine != null)
                {
                    m_Engine.PersistAlarmsSound = AlarmsSoundCheckBox.Checked;
                }
                else
                {
                    Registry.Root.AlarmsSound = AlarmsSoundCheckBox.Checked;
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        #endregion

        #region System tab

        void LoadSystemTab()
        {
            try
            {
                int view = Convert.ToInt32(Extensions.Extensions.ReadFromRegistry(OptionsRegKey, "StartupView", 0));
                StartViewComboBox.SelectedIndex = view >= 0 && view < StartViewComboBox.Items.Count ? view : 0;
                SelectedRingNumber.Text = Convert.ToString(Extensions.Extensions.ReadFromRegistry(OptionsRegKey, "StartupRing", ""));
                StartViewComboBox_SelectedIndexChanged(null, null);

                int lang = Array.IndexOf(LangSettings, m_H7System.LangSetting);
                LangComboBox.SelectedIndex = lang >= 0 ? lang : 0;

                ShowNetworkRoute();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        void ShowNetworkRoute()
        {
            NetworkRoute route = m_H7System.NetworkRoute;
            toolTip1.SetToolTip(buttonSelectIP, route.IP == null ? "No preferred network adapter/IP" : "Current: " + route.IP + " / " + route.SubnetMask);
        }

        /// <summary>
        /// The start-up view and ring stay with this client; the language goes to the service.
        /// Called when the dialog closes.
        /// </summary>
        void SaveSystemTab()
        {
            try
            {
                Extensions.Extensions.SaveToRegistry(OptionsRegKey, "StartupView", StartViewComboBox.SelectedIndex);
                Extensions.Extensions.SaveToRegistry(OptionsRegKey, "StartupRing", SelectedRingNumber.Text);

                if (LangComboBox.SelectedIndex >= 0)
                {
                    ushort lang = LangSettings[LangComboBox.SelectedIndex];
                    if (lang != m_H7System.LangSetting && GetAdminSession() != 0)
                    {
                        m_H7System.LangSetting = lang;
                        m_H7System.LogActivity(ActionType.OptionChanged, "User interface language changed", LangComboBox.Text);
                    }
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void StartViewComboBox_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Only the Ring View starts at a given ring.
            bool ringView = StartViewComboBox.SelectedIndex == 1;
            lblRingNumber.Visible = ringView;
            SelectedRingNumber.Visible = ringView;
        }

        private void SelectedRingNumber_TextChanged(object sender, EventArgs e)
        {
            // Ring numbers are digits only.
            string digits = new string(SelectedRingNumber.Text.Where(char.IsDigit).ToArray());
            if (digits != SelectedRingNumber.Text)
            {
                SelectedRingNumber.Text = digits;
                SelectedRingNumber.SelectionStart = digits.Length;
            }
        }

        private void buttonSelectIP_Click(object sender, EventArgs e)
        {
            try
            {
                using (var dlg = new NetworkRouteDialog())
                {
                    if (dlg.ShowDialog() == DialogResult.OK && dlg.SelectedRoute.HasValue && GetAdminSession() != 0)
                    {
                        NetworkRoute route = dlg.SelectedRoute.Value;
                        m_H7System.NetworkRoute = route;
                        m_H7System.LogActivity(ActionType.OptionChanged, "Preferred network route changed", route.AdapterID + ": " + route.IP + " / " + route.SubnetMask);
                    }
                }
                ShowNetworkRoute();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        /// <summary>
        /// Lists the IPv4 addresses of this PC's network adapters that are up.
        /// </summary>
        class NetworkRouteDialog : Form
        {
            ListBox listRoutes;
            Button buttonOK;
            Button buttonCancel;
            List<NetworkRoute> m_Routes = new List<NetworkRoute>();

            public NetworkRouteDialog()
            {
                listRoutes = new ListBox();
                buttonOK = new Button();
                buttonCancel = new Button();
                listRoutes.Location = new Point(12, 12);
                listRoutes.Size = new Size(376, 160);
                listRoutes.Name = "listRoutes";
                buttonOK.DialogResult = DialogResult.OK;
                buttonOK.Location = new Point(232, 180);
                buttonOK.Size = new Size(75, 24);
                buttonOK.Text = "OK";
                buttonCancel.DialogResult = DialogResult.Cancel;
                buttonCancel.Location = new Point(313, 180);
                buttonCancel.Size = new Size(75, 24);
                buttonCancel.Text = "Cancel";
                AcceptButton = buttonOK;
                CancelButton = buttonCancel;
                ClientSize = new Size(400, 214);
                Controls.Add(listRoutes);
                Controls.Add(buttonOK);
                Controls.Add(buttonCancel);
                Font = new Font("Tahoma", 9F);
                FormBorderStyle = FormBorderStyle.FixedDialog;
                MaximizeBox = false;
                MinimizeBox = false;
                ShowInTaskbar = false;
                StartPosition = FormStartPosition.CenterParent;
                Text = "Preferred Network Adapter/IP";

                foreach (var nic in NetworkInterface.GetAllNetworkInterfaces())
                {
                    if (nic.OperationalStatus != OperationalStatus.Up && nic.NetworkInterfaceType != NetworkInterfaceType.Loopback)
                    {
                        continue;
                    }
                    foreach (var a in nic.GetIPProperties().UnicastAddresses)
                    {
                        if (a.Address.AddressFamily != AddressFamily.InterNetwork || a.IPv4Mask == null)
                        {
                            continue;
                        }
                        m_Routes.Add(new NetworkRoute { AdapterID = nic.Id, IP = a.Address, SubnetMask = a.IPv4Mask });
                        listRoutes.Items.Add(nic.Name + ": " + a.Address + " / " + a.IPv4Mask);
                    }
                }
                if (listRoutes.Items.Count > 0)
                {
                    listRoutes.SelectedIndex = 0;
                }
            }

            public NetworkRoute? SelectedRoute
            {
                get { return listRoutes.SelectedIndex >= 0 ? m_Routes[listRoutes.SelectedIndex] : (NetworkRoute?)null; }
            }
        }

        #endregion
    }
}
