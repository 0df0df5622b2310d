using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

using VALREVEX.Service.Enums;

namespace VALREVEX
{
    /// <summary>
    /// SNMP tab: remote V1/V2 access and community, V3 access and its user, the engine ID, traps
    /// and their destinations. IServer.SnmpTrapDestinations holds one destination a line as
    /// "version,type,host"; IServer.SnmpV3User holds "user, auth protocol, auth password, privacy
    /// protocol, privacy password" separated by tabs.
    /// </summary>
    public partial class OptionsForm
    {
        static readonly string[] TrapVersions = { "v1", "v2c", "v3" };
        static readonly string[] TrapTypes = { "Trap", "Inform" };
        static readonly string[] AuthProtocols = { "None", "MD5", "SHA" };
        static readonly string[] PrivProtocols = { "None", "DES", "AES" };

        void LoadSnmpTab()
        {
            try
            {
                SnmpV2Enabled.Checked = m_H7System.SnmpV2Enabled;
                SnmpV2Group.Enabled = SnmpV2Enabled.Checked;
                GCommunityTextBox.Text = m_H7System.SnmpV2Community;
                GCommunityButton.Enabled = false;

                SnmpV3Enabled.Checked = m_H7System.SnmpV3Enabled;
                SnmpV3Group.Enabled = SnmpV3Enabled.Checked;

                ShowEngineID();

                SnmpSendTrapsCheckBox.Checked = m_H7System.SnmpTrapsEnabled;
                SnmpTrapDestinationGroup.Enabled = SnmpSendTrapsCheckBox.Checked;
                LoadTrapDestinations();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        void ShowEngineID()
        {
            bool loading = m_Loading;
            m_Loading = true;
            string id = m_H7System.SnmpEngineID ?? "";
            SnmpEngineIDCheckBox.Checked = id.Length > 0;
            SnmpEngineID.ReadOnly = id.Length == 0;
            SnmpEngineID.Text = id.Length > 0 ? id : m_H7System.SnmpCurrentEngineID;
            SnmpEngineIDButton.Enabled = false;
            m_Loading = loading;
        }

        /// <summary>An engine ID is 5 to 32 octets, written in hex.</summary>
        static bool IsValidEngineID(string id)
        {
            return id.Length >= 10 && id.Length <= 64 && id.Length % 2 == 0 && id.All(Uri.IsHexDigit);
        }

        private void SnmpV2Enabled_Click(object sender, EventArgs e)
        {
            try
            {
                bool enabled = SnmpV2Enabled.Checked;
                if (enabled != m_H7System.SnmpV2Enabled && GetAdminSession() != 0)
                {
                    m_H7System.SnmpV2Enabled = enabled;
                    m_H7System.LogActivity(ActionType.OptionChanged, "SNMP V1/V2 remote access", enabled ? "Allowed" : "Not allowed");
                }
                SnmpV2Enabled.Checked = m_H7System.SnmpV2Enabled;
                SnmpV2Group.Enabled = SnmpV2Enabled.Checked;
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void GCommunityTextBox_TextChanged(object sender, EventArgs e)
        {
            if (m_Loading)
            {
                return;
            }
            string community = GCommunityTextBox.Text.Trim();
            GCommunityButton.Enabled = community.Length > 0 && community != m_H7System.SnmpV2Community;
        }

        private void GCommunityButton_Click(object sender, EventArgs e)
        {
            try
            {
                string community = GCommunityTextBox.Text.Trim();
                if (community.Length > 0 && GetAdminSession() != 0)
                {
                    m_H7System.SnmpV2Community = community;
                    m_H7System.LogActivity(ActionType.OptionChanged, "SNMP community changed", "");
                }
                GCommunityTextBox.Text = m_H7System.SnmpV2Community;
                GCommunityButton.Enabled = false;
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void SnmpV3Enabled_Click(object sender, EventArgs e)
        {
            try
            {
                bool enabled = SnmpV3Enabled.Checked;
                if (enabled != m_H7System.SnmpV3Enabled && GetAdminSession() != 0)
                {
                    m_H7System.SnmpV3Enabled = enabled;
                    m_H7System.LogActivity(ActionType.OptionChanged, "SNMP V3 remote access", enabled ? "Allowed" : "Not allowed");
                }
                SnmpV3Enabled.Checked = m_H7System.SnmpV3Enabled;
                SnmpV3Group.Enabled = SnmpV3Enabled.Checked;
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void SnmpV3UserEditButton_Click(object sender, EventArgs e)
        {
            try
            {
                string[] v = (m_H7System.SnmpV3User ?? "").Split('\t');
                Func<int, string> field = i => i < v.Length ? v[i] : "";

                var user = new TextBox { Text = field(0), MaxLength = 32 };
                var auth = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList };
                auth.Items.AddRange(AuthProtocols);
                auth.SelectedIndex = Math.Max(0, Array.IndexOf(AuthProtocols, field(1)));
                var authPassword = new TextBox { Text = field(2), PasswordChar = '*' };
                var priv = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList };
                priv.Items.AddRange(PrivProtocols);
                priv.SelectedIndex = Math.Max(0, Array.IndexOf(PrivProtocols, field(3)));
                var privPassword = new TextBox { Text = field(4), PasswordChar = '*' };

                using (var dlg = new FieldsDialog("SNMP V3 User",
                    Tuple.Create("User name:", (Control)user),
                    Tuple.Create("Authentication:", (Control)auth),
                    Tuple.Create("Authentication password:", (Control)authPassword),
                    Tuple.Create("Privacy:", (Control)priv),
                    Tuple.Create("Privacy password:", (Control)privPassword)))
                {
                    if (dlg.ShowDialog(this) != DialogResult.OK || user.Text.Trim().Length == 0)
                    {
                        return;
                    }
                    // SNMP V3 (USM) passwords are at least 8 characters.
                    if ((auth.SelectedIndex > 0 && authPassword.Text.Length < 8) || (priv.SelectedIndex > 0 && privPassword.Text.Length < 8))
                    {
                        MessageBox.Show("SNMP V3 passwords must have at least 8 characters.", "SNMP V3 User");
                        return;
                    }
                    if (GetAdminSession() == 0)
                    {
                        return;
                    }
                    m_H7System.SnmpV3User = string.Join("\t", user.Text.Trim(), auth.Text, authPassword.Text, priv.Text, privPassword.Text);
                    m_H7System.LogActivity(ActionType.OptionChanged, "SNMP V3 user changed", user.Text.Trim());
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void SnmpEngineIDCheckBox_CheckedChanged(object sender, EventArgs e)
        {
            if (m_Loading)
            {
                return;
            }
            SnmpEngineID.ReadOnly = !SnmpEngineIDCheckBox.Checked;
            if (SnmpEngineIDCheckBox.Checked)
            {
                SnmpEngineID_TextChanged(null, null);
            }
            else
            {
                // Unchecked: the service's own engine ID; Set clears the configured one.
                m_Loading = true;
                SnmpEngineID.Text = m_H7System.SnmpCurrentEngineID;
                m_Loading = false;
                SnmpEngineIDButton.Enabled = (m_H7System.SnmpEngineID ?? "").Length > 0;
            }
        }

        private void SnmpEngineID_TextChanged(object sender, EventArgs e)
        {
            if (m_Loading || !SnmpEngineIDCheckBox.Checked)
            {
                return;
            }
            string id = SnmpEngineID.Text.Trim();
            SnmpEngineIDButton.Enabled = IsValidEngineID(id) && id != m_H7System.SnmpEngineID;
        }

        private void SnmpEngineIDButton_Click(object sender, EventArgs e)
        {
            try
            {
                string id = SnmpEngineIDCheckBox.Checked ? SnmpEngineID.Text.Trim() : "";
                if (id.Length > 0 && !IsValidEngineID(id))
                {
                    MessageBox.Show("An engine ID is 5 to 32 octets written in hexadecimal (10 to 64 digits).", "SNMP Engine ID");
                    return;
                }
                if (GetAdminSession() != 0)
                {
                    m_H7System.SnmpEngineID = id;
                    m_H7System.LogActivity(ActionType.OptionChanged, "SNMP engine ID changed", id.Length > 0 ? id : "(service default)");
                }
                ShowEngineID();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void SnmpSendTrapsCheckBox_Click(object sender, EventArgs e)
        {
            try
            {
                bool enabled = SnmpSendTrapsCheckBox.Checked;
                if (enabled != m_H7System.SnmpTrapsEnabled && GetAdminSession() != 0)
                {
                    m_H7System.SnmpTrapsEnabled = enabled;
                    m_H7System.LogActivity(ActionType.OptionChanged, "SNMP traps", enabled ? "Sent" : "Not sent");
                }
                SnmpSendTrapsCheckBox.Checked = m_H7System.SnmpTrapsEnabled;
                SnmpTrapDestinationGroup.Enabled = SnmpSendTrapsCheckBox.Checked;
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        List<string[]> ReadTrapDestinations()
        {
            return (m_H7System.SnmpTrapDestinations ?? "")
                .Split(new[] { '\r', '\n' }, StringSplitOptions.RemoveEmptyEntries)
                .Select(l => l.Split(new[] { ',' }, 3))
                .Where(f => f.Length == 3)
                .ToList();
        }

        void LoadTrapDestinations()
        {
            TrapDestinations.Rows.Clear();
            foreach (var d in ReadTrapDestinations())
            {
                TrapDestinations.Rows.Add(d[0], d[1], d[2]);
            }
            TrapDestinations.ClearSelection();
            TrapsDestList_SelectedIndexChanged(null, null);
        }

        void SaveTrapDestinations(List<string[]> destinations, string what)
        {
            if (GetAdminSession() == 0)
            {
                return;
            }
            m_H7System.SnmpTrapDestinations = string.Join("\n", destinations.Select(d => string.Join(",", d)));
            m_H7System.LogActivity(ActionType.OptionChanged, "SNMP trap destinations changed", what);
        }

        /// <summary>Asks for a trap destination; null when cancelled or without a host.</summary>
        string[] EditTrapDestination(string title, string[] current)
        {
            var version = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList };
            version.Items.AddRange(TrapVersions);
            version.SelectedIndex = Math.Max(0, Array.IndexOf(TrapVersions, current[0]));
            var type = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList };
            type.Items.AddRange(TrapTypes);
            type.SelectedIndex = Math.Max(0, Array.IndexOf(TrapTypes, current[1]));
            var host = new TextBox { Text = current[2] };

            using (var dlg = new FieldsDialog(title,
                Tuple.Create("Version:", (Control)version),
                Tuple.Create("Type:", (Control)type),
                Tuple.Create("Host:", (Control)host)))
            {
                if (dlg.ShowDialog(this) != DialogResult.OK)
                {
                    return null;
                }
                string h = host.Text.Trim();
                if (Uri.CheckHostName(h) == UriHostNameType.Unknown)
                {
                    MessageBox.Show("\"" + h + "\" is not a valid IP address or host name.", title);
                    return null;
                }
                return new[] { version.Text, type.Text, h };
            }
        }

        private void AddDestButton_Click(object sender, EventArgs e)
        {
            try
            {
                var d = EditTrapDestination("Add Trap Destination", new[] { "v2c", "Trap", "" });
                if (d != null)
                {
                    var all = ReadTrapDestinations();
                    all.Add(d);
                    SaveTrapDestinations(all, "Added " + string.Join(",", d));
                }
                LoadTrapDestinations();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void EditDestButton_Click(object sender, EventArgs e)
        {
            try
            {
                int i = TrapDestinations.SelectedRows.Count > 0 ? TrapDestinations.SelectedRows[0].Index : -1;
                var all = ReadTrapDestinations();
                if (i < 0 || i >= all.Count)
                {
                    return;
                }
                var d = EditTrapDestination("Edit Trap Destination", all[i]);
                if (d != null)
                {
                    string what = "Changed " + string.Join(",", all[i]) + " to " + string.Join(",", d);
                    all[i] = d;
                    SaveTrapDestinations(all, what);
                }
                LoadTrapDestinations();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void DelDestButton_Click(object sender, EventArgs e)
        {
            try
            {
                int i = TrapDestinations.SelectedRows.Count > 0 ? TrapDestinations.SelectedRows[0].Index : -1;
                var all = ReadTrapDestinations();
                if (i < 0 || i >= all.Count)
                {
                    return;
                }
                string what = "Deleted " + string.Join(",", all[i]);
                all.RemoveAt(i);
                SaveTrapDestinations(all, what);
                LoadTrapDestinations();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void TrapsDestList_SelectedIndexChanged(object sender, EventArgs e)
        {
            bool selected = TrapDestinations.SelectedRows.Count > 0;
            EditDestButton.Enabled = selected;
            DelDestButton.Enabled = selected;
        }

        /// <summary>
        /// A small OK/Cancel dialog with one labelled control a row (SNMP V3 user, trap destination).
        /// </summary>
        class FieldsDialog : Form
        {
            public FieldsDialog(string title, params Tuple<string, Control>[] fields)
            {
                int top = 12;
                foreach (var f in fields)
                {
                    var label = new Label { Text = f.Item1, Location = new Point(12, top + 3), Size = new Size(150, 20) };
                    f.Item2.Location = new Point(168, top);
                    f.Item2.Size = new Size(200, 21);
                    f.Item2.Name = f.Item1.TrimEnd(':');
                    Controls.Add(label);
                    Controls.Add(f.Item2);
                    top += 28;
                }
                var ok = new Button { Text = "OK", DialogResult = DialogResult.OK, Location = new Point(212, top + 4), Size = new Size(75, 24) };
                var cancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel, Location = new Point(293, top + 4), Size = new Size(75, 24) };
                Controls.Add(ok);
                Controls.Add(cancel);
                AcceptButton = ok;
                CancelButton = cancel;
                ClientSize = new Size(380, top + 38);
                Font = new Font("Tahoma", 9F);
                FormBorderStyle = FormBorderStyle.FixedDialog;
                MaximizeBox = false;
                MinimizeBox = false;
                ShowInTaskbar = false;
                StartPosition = FormStartPosition.CenterParent;
                Text = title;
            }
        }
    }
}
