using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Drawing;

namespace VALREVEX
{
    public partial class PortConnectionsEditForm : System.Windows.Forms.Form
    {
        private System.ComponentModel.IContainer components;
        internal System.Windows.Forms.Panel RemotePanel;
        internal System.Windows.Forms.Button RemoteWebConfigButton;
        internal System.Windows.Forms.Label lblPortIP;
        internal System.Windows.Forms.ComboBox RemoteAddressComboBox;
        internal System.Windows.Forms.Label lblAddress;
        internal System.Windows.Forms.RadioButton RemoteRadioButton;
        internal System.Windows.Forms.Panel ModemPanel;
        internal System.Windows.Forms.CheckBox ModemTerminalCheckBox;
        internal System.Windows.Forms.RadioButton ModemPulseRadioButton;
        internal System.Windows.Forms.RadioButton ModemToneRadioButton;
        internal System.Windows.Forms.Label lblLocation;
        internal System.Windows.Forms.Label lblModem;
        internal System.Windows.Forms.TextBox ModemNumberTextBox;
        internal System.Windows.Forms.ComboBox ModemLineComboBox;
        internal System.Windows.Forms.Label lblPhoneNum;
        internal System.Windows.Forms.RadioButton ModemRadioButton;
        internal System.Windows.Forms.Panel LocalPanel;
        internal System.Windows.Forms.ComboBox LocalPortComboBox;
        internal System.Windows.Forms.Label lblPortLocal;
        internal System.Windows.Forms.RadioButton LocalRadioButton;
        internal System.Windows.Forms.Button OK_Button;
        internal System.Windows.Forms.Button Cancel_Button;
        internal System.Windows.Forms.CheckBox RemoteEncryptedCheckBox;
        internal System.Windows.Forms.Label lblIPLocation;
        private System.Windows.Forms.ComboBox RemotePortComboBox;
        private System.Windows.Forms.FlowLayoutPanel flowLayoutPanelMain;
        private System.Windows.Forms.TextBox IPNameTextBox;
        private System.Windows.Forms.TextBox ModemNameTextBox;
        private System.Windows.Forms.FlowLayoutPanel flowLayoutPanel1;

        public PortConnectionsEditForm()
        {
            InitializeComponent();
        }

        public PortConnectionsEditForm(
            List<int> ComPorts,
            IDictionary<uint, string> Modems,
            Dictionary<System.Net.IPAddress, UInt64> XPorts,
            bool AddConnectionMode)
        {
            InitializeComponent();

            m_AddressFont = new Font(RemoteAddressComboBox.Font.FontFamily, 6.75f, FontStyle.Italic);
            m_AddressFormat = new StringFormat(StringFormatFlags.NoWrap);

            LocRM = new System.Resources.ResourceManager("VALREVEX.PortConnectionsStrings", typeof(PortConnectionsEditForm).Assembly);

            Cancel_Button.Text = LocRM.GetString("Cancel");

            lblPortIP.Text = LocRM.GetString("RemotePort");
            RemotePortComboBox.Enabled = false;
            RemoteEncryptedCheckBox.Enabled = false;
            lblAddress.Text = LocRM.GetString("RemoteAddress");
            ModemTerminalCheckBox.Text = LocRM.GetString("TerminalWindow");
            ModemPulseRadioButton.Text = LocRM.GetString("Pulse");
            ModemToneRadioButton.Text = LocRM.GetString("Tone");
            lblModem.Text = LocRM.GetString("LocalModem");
            lblPhoneNum.Text = LocRM.GetString("PhoneNum");

            lblLocation.Text = LocRM.GetString("RemoteLocation");
            ModemRadioButton.Text = LocRM.GetString("Modem");
            lblPortLocal.Text = LocRM.GetString("Port");
            LocalRadioButton.Text = LocRM.GetString("LocalCOMPort");
            RemoteRadioButton.Text = LocRM.GetString("RedirSerialOverIP");

            LocalPortComboBox.DataSource = ComPorts;
            ModemLineComboBox.DataSource = new List<KeyValuePair<uint, string>>(Modems);
            
            foreach (KeyValuePair<System.Net.IPAddress, UInt64> x in XPorts)
            {
                XPortFound(x.Key, x.Value);
            }

            if (AddConnectionMode)
            {
                Text = LocRM.GetString("AddConn");
                if (ComPorts.Count == 0)
                {
                    LocalRadioButton.Enabled = false;
                    LocalPortComboBox.DataSource = new string[] { "No ports available." };
                }
                if (Modems.Count == 0)
                {
                    ModemRadioButton.Enabled = false;
                    ModemLineComboBox.DataSource = new List<KeyValuePair<uint, string>>{
                        new KeyValuePair<uint, string>(0, "No modems available.")};
                }
            }
            else
            {
                this.Text = LocRM.GetString("EditConn");
                LocalRadioButton.Enabled = false;
                ModemRadioButton.Enabled = false;
                RemoteRadioButton.Enabled = false;
            }

            if (LocalRadioButton.Enabled)
                Type = "Local";
            else if (ModemRadioButton.Enabled)
                Type = "Modem";
            else
                Type = "Remote";

        }

        public string Type
        {
            get
            {
                if (LocalRadioButton.Checked)
                    return "Local";
                if (ModemRadioButton.Checked)
                    return "Modem";
                else if (RemoteRadioButton.Checked)
                    return "Remote";
                else
                    return "";
            }
            set
            {

                switch (value)
                {
                    case "Local":
                        LocalRadioButton.Checked = true;
                        break;
                    case "Modem":
                        ModemRadioButton.Checked = true;
                        break;
                    case "Remote":
                        RemoteRadioButton.Checked = true;
                        break;

                    default:
                        throw new Exception("Unknown Address Type: " + value);
                }
            }
        }

        public int LocalComPort
        {
            get
            {
                return int.Parse(LocalPortComboBox.Text);
            }
            set
            {
                LocalPortComboBox.SelectedItem = value;

                if (LocalPortComboBox.SelectedItem == null || (int)LocalPortComboBox.SelectedItem != value)
                {
                    //selected port is not in the list, add it
                    List<int> ports = new List<int>((List<int>)LocalPortComboBox.DataSource);
                    ports.Add(value);
                    ports.Sort();
                    LocalPortComboBox.DataSource = ports;
                    LocalPortComboBox.SelectedItem = value;
                }
            }
        }
        public string LocationName
        {
            get
            {
                return ModemNameTextBox.Text;
            }
            set
            {
                ModemNameTextBox.Text = value;
            }
        }
        public string ModemNumber
        {
            get
            {
                return ModemNumberTextBox.Text;
            }
            set
            {
                ModemNumberTextBox.Text = value;
            }
        }
        public uint ModemLineID
        {
            get
            {
                return (uint)ModemLineComboBox.SelectedValue;
            }
            set
            {
                ModemLineComboBox.SelectedValue = value;

                if (ModemLineComboBox.SelectedValue == null)
                {
                    //selected modem is not in the list, add it
                    List<KeyValuePair<uint, string>> mdms =
                        new List<KeyValuePair<uint, string>>(
                        (List<KeyValuePair<uint, string>>)ModemLineComboBox.DataSource);
                    mdms.Add(new KeyValuePair<uint, string>(value, "Disconnected Modem"));
                    ModemLineComboBox.DataSource = mdms;
                    ModemLineComboBox.SelectedValue = value;
                }
            }
        }
        public bool ModemPulse
        {
            get
            {
                return ModemPulseRadioButton.Checked;
            }
            set
            {
                ModemPulseRadioButton.Checked = value;
            }
        }
        public bool ModemTerminal
        {
            get
            {
                return ModemTerminalCheckBox.Checked;
            }
            set
            {
                ModemTerminalCheckBox.Checked = value;
            }
        }
        public string RemoteAddress
        {
            get
            {
                return RemoteAddressComboBox.Text;
            }
            set
            {
                RemoteAddressComboBox.Text = value;
            }
        }
        public string IPRemoteLocation
        {
            get
            {
                return IPNameTextBox.Text;
            }
            set
            {
                IPNameTextBox.Text = value;
            }
        }
        
        public UInt16 RemotePort
        {
            get
            {
                return UInt16.Parse(RemotePortComboBox.Text);
            }
            set
            {
                string port = value.ToString();

                RemotePortComboBox.SelectedItem = port;

                if (RemotePortComboBox.SelectedItem == null || RemotePortComboBox.SelectedItem.ToString() != port)
                {
                    //selected port is not in the list, add it
                    RemotePortComboBox.Items.Add(port);
                    RemotePortComboBox.SelectedItem = port;
                }
            }
        }

        public bool RemoteEncrypted
        {
            get
            {
                return RemoteEncryptedCheckBox.Checked;
            }
            set
            {
                RemoteEncryptedCheckBox.Checked = value;
            }
        }

        public void XPortAddedEvent(object sender, PortConnectionsForm.XPortDiscovery.XPortAddedEventArgs e)
        {
            //handle this event on the forms worker thread: Invoke.
            this.Invoke(new MethodInvoker(delegate
            {
                XPortFound(e.IP, e.MAC);
            }));
        }
        public void XPortFound(System.Net.IPAddress Address, UInt64 MAC)
        {
            try
            {
                RemoteAddressComboBox.Items.Add(new KeyValuePair<System.Net.IPAddress, UInt64>(Address, MAC));
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }

        }

        private void OK_Button_Click(object sender, EventArgs e)
        {
            try
            {
                if (LocalRadioButton.Checked)
                {
                    byte port;
                    if (LocalPortComboBox.Text == "" || !byte.TryParse(LocalPortComboBox.Text, out port))
                    {
                        MessageBox.Show(LocRM.GetString("MsgSelValidComPort"));
                        LocalPortComboBox.Focus();
                        return;
                    }
                }
                else if (ModemRadioButton.Checked)
                {
                    if (string.IsNullOrWhiteSpace(ModemNumberTextBox.Text))
                    {
                        MessageBox.Show(LocRM.GetString("MsgEnterPhoneNum"));
                        ModemNumberTextBox.Focus();
                        return;
                    }
                    if (ModemLineComboBox.SelectedItem == null)
                    {
                        MessageBox.Show(LocRM.GetString("MsgSelectModem"));
                        ModemLineComboBox.Focus();
                        return;
                    }
                }
                else if (RemoteRadioButton.Checked)
                {
                    #region Validate Remote Address
                    if (RemoteAddressComboBox.Text == "")
                    {
                        MessageBox.Show(LocRM.GetString("MsgEnterRemoteAddr"));
                        RemoteAddressComboBox.Focus();
                        return;
                    }
                    #endregion

                    #region Validate Remote Port
                    string port = RemotePortComboBox.Text;

                    ushort RPort;
                    if (!ushort.TryParse(port, out RPort))
                    {
                        MessageBox.Show(LocRM.GetString("MsgEnterValidPort"));
                        RemotePortComboBox.Focus();
                        return;
                    }
                    #endregion
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
                return;
            }
            this.DialogResult = DialogResult.OK;
        }
        private void TypeRadioButton_CheckedChanged(object sender, EventArgs e)
        {
            //Enable the panel that belongs to the clicked button
            LocalPanel.Enabled = LocalRadioButton.Checked;
            ModemPanel.Enabled = ModemRadioButton.Checked;
            RemotePanel.Enabled = RemoteRadioButton.Checked;
        }

        private void RemoteAddressComboBox_TextChanged(object sender, EventArgs e)
        {
            RemoteWebConfigButton.Enabled = RemoteAddressComboBox.Text != "";
            RemotePortComboBox.Enabled = RemoteWebConfigButton.Enabled;
            RemoteEncryptedCheckBox.Enabled = RemotePortComboBox.Enabled;
        }

        private void RemoteWebConfigButton_Click(object sender, EventArgs e)
        {
            System.Diagnostics.Process.Start("http://" + RemoteAddressComboBox.Text);
        }

        private void ModemNumberTextBox_TextChanged(object sender, EventArgs e)
        {
            if (ModemNameTextBox.Text == "" || (m_LastModemNumber != "" && ModemNameTextBox.Text == m_LastModemNumber))
                ModemNameTextBox.Text = ModemNumberTextBox.Text;
            m_LastModemNumber = ModemNumberTextBox.Text;
        }
        
        private void RemoteAddressComboBox_DrawItem(object sender, DrawItemEventArgs e)
        {
            ComboBox combo = (ComboBox)sender;
            if (e.Index < 0 || e.Index >= combo.Items.Count)
                return;
            KeyValuePair<System.Net.IPAddress, UInt64> current = (KeyValuePair<System.Net.IPAddress, UInt64>)combo.Items[e.Index];

            string ip = current.Key.ToString();
            string mac = string.Format("{3:X2}-{4:X2}-{5:X2}",
                (current.Value >> 40) & 0xFF, (current.Value >> 32) & 0xFF, (current.Value >> 24) & 0xFF,
                (current.Value >> 16) & 0xFF, (current.Value >> 8) & 0xFF, (current.Value >> 0) & 0xFF);
            
            e.DrawBackground();

            e.Graphics.DrawString(ip, combo.Font, Brushes.Black, e.Bounds);
            SizeF macSize = e.Graphics.MeasureString("XX-XX-XX -", m_AddressFont);
            Rectangle rect = new Rectangle(e.Bounds.Right - (int)macSize.Width, e.Bounds.Top, (int)macSize.Width, (int)e.Bounds.Height);
            e.Graphics.DrawString(mac, m_AddressFont, Brushes.Black, rect, m_AddressFormat);

            e.DrawFocusRectangle();
        }

        private void RemoteEncryptedCheckBox_CheckedChanged(object sender, EventArgs e)
        {
            if (RemoteEncryptedCheckBox.Checked)
                RemotePortComboBox.SelectedIndex = 1;
            else
                RemotePortComboBox.SelectedIndex = 0;
        }

        private void PortConnectionsEditForm_MouseDoubleClick(object sender, MouseEventArgs e)
        {

        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.RemotePanel = new System.Windows.Forms.Panel();
            this.IPNameTextBox = new System.Windows.Forms.TextBox();
            this.RemoteEncryptedCheckBox = new System.Windows.Forms.CheckBox();
            this.lblIPLocation = new System.Windows.Forms.Label();
            this.RemoteWebConfigButton = new System.Windows.Forms.Button();
            this.RemotePortComboBox = new System.Windows.Forms.ComboBox();
            this.RemoteAddressComboBox = new System.Windows.Forms.ComboBox();
            this.lblAddress = new System.Windows.Forms.Label();
            this.lblPortIP = new System.Windows.Forms.Label();
            this.RemoteRadioButton = new System.Windows.Forms.RadioButton();
            this.ModemPanel = new System.Windows.Forms.Panel();
            this.ModemTerminalCheckBox = new System.Windows.Forms.CheckBox();
            this.ModemPulseRadioButton = new System.Windows.Forms.RadioButton();
            this.ModemToneRadioButton = new System.Windows.Forms.RadioButton();
            this.ModemNameTextBox = new System.Windows.Forms.TextBox();
            this.ModemNumberTextBox = new System.Windows.Forms.TextBox();
            this.ModemLineComboBox = new System.Windows.Forms.ComboBox();
            this.lblModem = new System.Windows.Forms.Label();
            this.lblLocation = new System.Windows.Forms.Label();
            this.lblPhoneNum = new System.Windows.Forms.Label();
            this.ModemRadioButton = new System.Windows.Forms.RadioButton();
            this.LocalPanel = new System.Windows.Forms.Panel();
            this.LocalPortComboBox = new System.Windows.Forms.ComboBox();
            this.lblPortLocal = new System.Windows.Forms.Label();
            this.LocalRadioButton = new System.Windows.Forms.RadioButton();
            this.OK_Button = new System.Windows.Forms.Button();
            this.Cancel_Button = new System.Windows.Forms.Button();
            this.flowLayoutPanelMain = new System.Windows.Forms.FlowLayoutPanel();
            this.flowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
            this.RemotePanel.SuspendLayout();
            this.ModemPanel.SuspendLayout();
            this.LocalPanel.SuspendLayout();
            this.flowLayoutPanelMain.SuspendLayout();
            this.flowLayoutPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // RemotePanel
            // 
            this.RemotePanel.AutoSize = true;
            this.RemotePanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.RemotePanel.Controls.Add(this.IPNameTextBox);
            this.RemotePanel.Controls.Add(this.RemoteEncryptedCheckBox);
            this.RemotePanel.Controls.Add(this.lblIPLocation);
            this.RemotePanel.Controls.Add(this.RemoteWebConfigButton);
            this.RemotePanel.Controls.Add(this.RemotePortComboBox);
            this.RemotePanel.Controls.Add(this.RemoteAddressComboBox);
            this.RemotePanel.Controls.Add(this.lblAddress);
            this.RemotePanel.Controls.Add(this.lblPortIP);
            this.RemotePanel.Enabled = false;
            this.RemotePanel.Location = new System.Drawing.Point(18, 340);
            this.RemotePanel.Margin = new System.Windows.Forms.Padding(18, 5, 6, 5);
            this.RemotePanel.Name = "RemotePanel";
            this.RemotePanel.Size = new System.Drawing.Size(494, 160);
            this.RemotePanel.TabIndex = 16;
            // 
            // IPNameTextBox
            // 
            this.IPNameTextBox.Location = new System.Drawing.Point(194, 49);
            this.IPNameTextBox.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.IPNameTextBox.Name = "IPNameTextBox";
            this.IPNameTextBox.Size = new System.Drawing.Size(294, 26);
            this.IPNameTextBox.TabIndex = 13;
            // 
            // RemoteEncryptedCheckBox
            // 
            this.RemoteEncryptedCheckBox.AutoSize = true;
            this.RemoteEncryptedCheckBox.Location = new System.Drawing.Point(194, 133);
            this.RemoteEncryptedCheckBox.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.RemoteEncryptedCheckBox.Name = "RemoteEncryptedCheckBox";
            this.RemoteEncryptedCheckBox.Size = new System.Drawing.Size(95, 22);
            this.RemoteEncryptedCheckBox.TabIndex = 18;
            this.RemoteEncryptedCheckBox.Text = "Encrypted";
            this.RemoteEncryptedCheckBox.UseVisualStyleBackColor = true;
            this.RemoteEncryptedCheckBox.CheckedChanged += new System.EventHandler(this.RemoteEncryptedCheckBox_CheckedChanged);
            // 
            // lblIPLocation
            // 
            this.lblIPLocation.AutoSize = true;
            this.lblIPLocation.Location = new System.Drawing.Point(5, 51);
            this.lblIPLocation.Margin = new System.Windows.Forms.Padding(6, 0, 6, 0);
            this.lblIPLocation.Name = "lblIPLocation";
            this.lblIPLocation.Size = new System.Drawing.Size(117, 18);
            this.lblIPLocation.TabIndex = 11;
            this.lblIPLocation.Text = "Remote Location";
            // 
            // RemoteWebConfigButton
            // 
            this.RemoteWebConfigButton.AutoSize = true;
            this.RemoteWebConfigButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.RemoteWebConfigButton.Enabled = false;
            this.RemoteWebConfigButton.Location = new System.Drawing.Point(351, 90);
            this.RemoteWebConfigButton.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.RemoteWebConfigButton.Name = "RemoteWebConfigButton";
            this.RemoteWebConfigButton.Padding = new System.Windows.Forms.Padding(5);
            this.RemoteWebConfigButton.Size = new System.Drawing.Size(103, 38);
            this.RemoteWebConfigButton.TabIndex = 17;
            this.RemoteWebConfigButton.TabStop = false;
            this.RemoteWebConfigButton.Text = "Web Config";
            this.RemoteWebConfigButton.UseVisualStyleBackColor = true;
            this.RemoteWebConfigButton.Click += new System.EventHandler(this.RemoteWebConfigButton_Click);
            // 
            // RemotePortComboBox
            // 
            this.RemotePortComboBox.FormattingEnabled = true;
            this.RemotePortComboBox.Items.AddRange(new object[] {
            "10001",
            "8732"});
            this.RemotePortComboBox.Location = new System.Drawing.Point(196, 97);
            this.RemotePortComboBox.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.RemotePortComboBox.Name = "RemotePortComboBox";
            this.RemotePortComboBox.Size = new System.Drawing.Size(143, 26);
            this.RemotePortComboBox.TabIndex = 14;
            this.RemotePortComboBox.Text = "10001";
            // 
            // RemoteAddressComboBox
            // 
            this.RemoteAddressComboBox.DisplayMember = "Key";
            this.RemoteAddressComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed;
            this.RemoteAddressComboBox.FormattingEnabled = true;
            this.RemoteAddressComboBox.IntegralHeight = false;
            this.RemoteAddressComboBox.Location = new System.Drawing.Point(194, 5);
            this.RemoteAddressComboBox.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.RemoteAddressComboBox.Name = "RemoteAddressComboBox";
            this.RemoteAddressComboBox.Size = new System.Drawing.Size(294, 27);
            this.RemoteAddressComboBox.TabIndex = 12;
            this.RemoteAddressComboBox.DrawItem += new System.Windows.Forms.DrawItemEventHandler(this.RemoteAddressComboBox_DrawItem);
            this.RemoteAddressComboBox.TextChanged += new System.EventHandler(this.RemoteAddressComboBox_TextChanged);
            // 
            // lblAddress
            // 
            this.lblAddress.AutoSize = true;
            this.lblAddress.Location = new System.Drawing.Point(6, 6);
            this.lblAddress.Margin = new System.Windows.Forms.Padding(6, 0, 6, 0);
            this.lblAddress.Name = "lblAddress";
            this.lblAddress.Size = new System.Drawing.Size(116, 18);
            this.lblAddress.TabIndex = 0;
            this.lblAddress.Text = "Remote Address";
            // 
            // lblPortIP
            // 
            this.lblPortIP.AutoSize = true;
            this.lblPortIP.Location = new System.Drawing.Point(6, 97);
            this.lblPortIP.Margin = new System.Windows.Forms.Padding(6, 0, 6, 0);
            this.lblPortIP.Name = "lblPortIP";
            this.lblPortIP.Size = new System.Drawing.Size(90, 18);
            this.lblPortIP.TabIndex = 2;
            this.lblPortIP.Text = "Remote Port";
            // 
            // RemoteRadioButton
            // 
            this.RemoteRadioButton.AutoSize = true;
            this.RemoteRadioButton.Location = new System.Drawing.Point(6, 308);
            this.RemoteRadioButton.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.RemoteRadioButton.Name = "RemoteRadioButton";
            this.RemoteRadioButton.Size = new System.Drawing.Size(188, 22);
            this.RemoteRadioButton.TabIndex = 11;
            this.RemoteRadioButton.TabStop = true;
            this.RemoteRadioButton.Text = "Redirected Serial over IP";
            this.RemoteRadioButton.UseVisualStyleBackColor = true;
            this.RemoteRadioButton.CheckedChanged += new System.EventHandler(this.TypeRadioButton_CheckedChanged);
            // 
            // ModemPanel
            // 
            this.ModemPanel.AutoSize = true;
            this.ModemPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.ModemPanel.Controls.Add(this.ModemTerminalCheckBox);
            this.ModemPanel.Controls.Add(this.ModemPulseRadioButton);
            this.ModemPanel.Controls.Add(this.ModemToneRadioButton);
            this.ModemPanel.Controls.Add(this.ModemNameTextBox);
            this.ModemPanel.Controls.Add(this.ModemNumberTextBox);
            this.ModemPanel.Controls.Add(this.ModemLineComboBox);
            this.ModemPanel.Controls.Add(this.lblModem);
            this.ModemPanel.Controls.Add(this.lblLocation);
            this.ModemPanel.Controls.Add(this.lblPhoneNum);
            this.ModemPanel.Enabled = false;
            this.ModemPanel.Location = new System.Drawing.Point(18, 117);
            this.ModemPanel.Margin = new System.Windows.Forms.Padding(18, 5, 6, 5);
            this.ModemPanel.Name = "ModemPanel";
            this.ModemPanel.Size = new System.Drawing.Size(494, 181);
            this.ModemPanel.TabIndex = 15;
            // 
            // ModemTerminalCheckBox
            // 
            this.ModemTerminalCheckBox.AutoSize = true;
            this.ModemTerminalCheckBox.Location = new System.Drawing.Point(198, 154);
            this.ModemTerminalCheckBox.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.ModemTerminalCheckBox.Name = "ModemTerminalCheckBox";
            this.ModemTerminalCheckBox.Size = new System.Drawing.Size(141, 22);
            this.ModemTerminalCheckBox.TabIndex = 10;
            this.ModemTerminalCheckBox.Text = "Terminal Window";
            this.ModemTerminalCheckBox.UseVisualStyleBackColor = true;
            // 
            // ModemPulseRadioButton
            // 
            this.ModemPulseRadioButton.AutoSize = true;
            this.ModemPulseRadioButton.Location = new System.Drawing.Point(297, 122);
            this.ModemPulseRadioButton.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.ModemPulseRadioButton.Name = "ModemPulseRadioButton";
            this.ModemPulseRadioButton.Size = new System.Drawing.Size(62, 22);
            this.ModemPulseRadioButton.TabIndex = 9;
            this.ModemPulseRadioButton.TabStop = true;
            this.ModemPulseRadioButton.Text = "Pulse";
            this.ModemPulseRadioButton.UseVisualStyleBackColor = true;
            // 
            // ModemToneRadioButton
            // 
            this.ModemToneRadioButton.AutoSize = true;
            this.ModemToneRadioButton.Checked = true;
            this.ModemToneRadioButton.Location = new System.Drawing.Point(198, 122);
            this.ModemToneRadioButton.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.ModemToneRadioButton.Name = "ModemToneRadioButton";
            this.ModemToneRadioButton.Size = new System.Drawing.Size(63, 22);
            this.ModemToneRadioButton.TabIndex = 8;
            this.ModemToneRadioButton.TabStop = true;
            this.ModemToneRadioButton.Text = "Tone";
            this.ModemToneRadioButton.UseVisualStyleBackColor = true;
            // 
            // ModemNameTextBox
            // 
            this.ModemNameTextBox.Location = new System.Drawing.Point(194, 45);
            this.ModemNameTextBox.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.ModemNameTextBox.Name = "ModemNameTextBox";
            this.ModemNameTextBox.Size = new System.Drawing.Size(294, 26);
            this.ModemNameTextBox.TabIndex = 6;
            // 
            // ModemNumberTextBox
            // 
            this.ModemNumberTextBox.Location = new System.Drawing.Point(194, 86);
            this.ModemNumberTextBox.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.ModemNumberTextBox.Name = "ModemNumberTextBox";
            this.ModemNumberTextBox.Size = new System.Drawing.Size(294, 26);
            this.ModemNumberTextBox.TabIndex = 7;
            this.ModemNumberTextBox.TextChanged += new System.EventHandler(this.ModemNumberTextBox_TextChanged);
            // 
            // ModemLineComboBox
            // 
            this.ModemLineComboBox.DisplayMember = "Value";
            this.ModemLineComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ModemLineComboBox.FormattingEnabled = true;
            this.ModemLineComboBox.Location = new System.Drawing.Point(194, 4);
            this.ModemLineComboBox.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.ModemLineComboBox.Name = "ModemLineComboBox";
            this.ModemLineComboBox.Size = new System.Drawing.Size(294, 26);
            this.ModemLineComboBox.TabIndex = 5;
            this.ModemLineComboBox.ValueMember = "Key";
            // 
            // lblModem
            // 
            this.lblModem.AutoSize = true;
            this.lblModem.Location = new System.Drawing.Point(6, 5);
            this.lblModem.Margin = new System.Windows.Forms.Padding(6, 0, 6, 0);
            this.lblModem.Name = "lblModem";
            this.lblModem.Size = new System.Drawing.Size(94, 18);
            this.lblModem.TabIndex = 3;
            this.lblModem.Text = "Local Modem";
            // 
            // lblLocation
            // 
            this.lblLocation.AutoSize = true;
            this.lblLocation.Location = new System.Drawing.Point(6, 49);
            this.lblLocation.Margin = new System.Windows.Forms.Padding(6, 0, 6, 0);
            this.lblLocation.Name = "lblLocation";
            this.lblLocation.Size = new System.Drawing.Size(117, 18);
            this.lblLocation.TabIndex = 5;
            this.lblLocation.Text = "Remote Location";
            // 
            // lblPhoneNum
            // 
            this.lblPhoneNum.AutoSize = true;
            this.lblPhoneNum.Location = new System.Drawing.Point(6, 90);
            this.lblPhoneNum.Margin = new System.Windows.Forms.Padding(6, 0, 6, 0);
            this.lblPhoneNum.Name = "lblPhoneNum";
            this.lblPhoneNum.Size = new System.Drawing.Size(105, 18);
            this.lblPhoneNum.TabIndex = 0;
            this.lblPhoneNum.Text = "Phone Number";
            // 
            // ModemRadioButton
            // 
            this.ModemRadioButton.AutoSize = true;
            this.ModemRadioButton.Location = new System.Drawing.Point(6, 85);
            this.ModemRadioButton.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.ModemRadioButton.Name = "ModemRadioButton";
            this.ModemRadioButton.Size = new System.Drawing.Size(78, 22);
            this.ModemRadioButton.TabIndex = 4;
            this.ModemRadioButton.TabStop = true;
            this.ModemRadioButton.Text = "Modem";
            this.ModemRadioButton.UseVisualStyleBackColor = true;
            this.ModemRadioButton.CheckedChanged += new System.EventHandler(this.TypeRadioButton_CheckedChanged);
            // 
            // LocalPanel
            // 
            this.LocalPanel.AutoSize = true;
            this.LocalPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.LocalPanel.Controls.Add(this.LocalPortComboBox);
            this.LocalPanel.Controls.Add(this.lblPortLocal);
            this.LocalPanel.Enabled = false;
            this.LocalPanel.Location = new System.Drawing.Point(18, 37);
            this.LocalPanel.Margin = new System.Windows.Forms.Padding(18, 5, 6, 5);
            this.LocalPanel.Name = "LocalPanel";
            this.LocalPanel.Size = new System.Drawing.Size(494, 38);
            this.LocalPanel.TabIndex = 14;
            // 
            // LocalPortComboBox
            // 
            this.LocalPortComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.LocalPortComboBox.Location = new System.Drawing.Point(194, 7);
            this.LocalPortComboBox.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.LocalPortComboBox.Name = "LocalPortComboBox";
            this.LocalPortComboBox.Size = new System.Drawing.Size(294, 26);
            this.LocalPortComboBox.TabIndex = 3;
            // 
            // lblPortLocal
            // 
            this.lblPortLocal.AutoSize = true;
            this.lblPortLocal.Location = new System.Drawing.Point(2, 5);
            this.lblPortLocal.Margin = new System.Windows.Forms.Padding(6, 0, 6, 0);
            this.lblPortLocal.Name = "lblPortLocal";
            this.lblPortLocal.Size = new System.Drawing.Size(54, 18);
            this.lblPortLocal.TabIndex = 0;
            this.lblPortLocal.Text = "    Port";
            // 
            // LocalRadioButton
            // 
            this.LocalRadioButton.AutoSize = true;
            this.LocalRadioButton.Location = new System.Drawing.Point(6, 5);
            this.LocalRadioButton.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.LocalRadioButton.Name = "LocalRadioButton";
            this.LocalRadioButton.Size = new System.Drawing.Size(129, 22);
            this.LocalRadioButton.TabIndex = 2;
            this.LocalRadioButton.TabStop = true;
            this.LocalRadioButton.Text = "Local COM Port";
            this.LocalRadioButton.UseVisualStyleBackColor = true;
            this.LocalRadioButton.CheckedChanged += new System.EventHandler(this.TypeRadioButton_CheckedChanged);
            // 
            // OK_Button
            // 
            this.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.OK_Button.AutoSize = true;
            this.OK_Button.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.OK_Button.Location = new System.Drawing.Point(354, 5);
            this.OK_Button.Margin = new System.Windows.Forms.Padding(6, 5, 9, 5);
            this.OK_Button.Name = "OK_Button";
            this.OK_Button.Padding = new System.Windows.Forms.Padding(11, 3, 11, 3);
            this.OK_Button.Size = new System.Drawing.Size(60, 34);
            this.OK_Button.TabIndex = 0;
            this.OK_Button.Text = "OK";
            this.OK_Button.Click += new System.EventHandler(this.OK_Button_Click);
            // 
            // Cancel_Button
            // 
            this.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.Cancel_Button.AutoSize = true;
            this.Cancel_Button.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.Cancel_Button.Location = new System.Drawing.Point(429, 5);
            this.Cancel_Button.Margin = new System.Windows.Forms.Padding(6, 5, 9, 5);
            this.Cancel_Button.Name = "Cancel_Button";
            this.Cancel_Button.Padding = new System.Windows.Forms.Padding(7, 3, 7, 3);
            this.Cancel_Button.Size = new System.Drawing.Size(74, 34);
            this.Cancel_Button.TabIndex = 1;
            this.Cancel_Button.Text = "Cancel";
            // 
            // flowLayoutPanelMain
            // 
            this.flowLayoutPanelMain.AutoSize = true;
            this.flowLayoutPanelMain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.flowLayoutPanelMain.Controls.Add(this.LocalRadioButton);
            this.flowLayoutPanelMain.Controls.Add(this.LocalPanel);
            this.flowLayoutPanelMain.Controls.Add(this.ModemRadioButton);
            this.flowLayoutPanelMain.Controls.Add(this.ModemPanel);
            this.flowLayoutPanelMain.Controls.Add(this.RemoteRadioButton);
            this.flowLayoutPanelMain.Controls.Add(this.RemotePanel);
            this.flowLayoutPanelMain.Controls.Add(this.flowLayoutPanel1);
            this.flowLayoutPanelMain.FlowDirection = System.Windows.Forms.FlowDirection.TopDown;
            this.flowLayoutPanelMain.Location = new System.Drawing.Point(11, 10);
            this.flowLayoutPanelMain.Margin = new System.Windows.Forms.Padding(9);
            this.flowLayoutPanelMain.Name = "flowLayoutPanelMain";
            this.flowLayoutPanelMain.Size = new System.Drawing.Size(518, 569);
            this.flowLayoutPanelMain.TabIndex = 19;
            // 
            // flowLayoutPanel1
            // 
            this.flowLayoutPanel1.AutoSize = true;
            this.flowLayoutPanel1.Controls.Add(this.Cancel_Button);
            this.flowLayoutPanel1.Controls.Add(this.OK_Button);
            this.flowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top;
            this.flowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft;
            this.flowLayoutPanel1.Location = new System.Drawing.Point(3, 515);
            this.flowLayoutPanel1.Margin = new System.Windows.Forms.Padding(3, 10, 3, 10);
            this.flowLayoutPanel1.Name = "flowLayoutPanel1";
            this.flowLayoutPanel1.Size = new System.Drawing.Size(512, 44);
            this.flowLayoutPanel1.TabIndex = 17;
            // 
            // PortConnectionsEditForm
            // 
            this.AcceptButton = this.OK_Button;
            this.AutoScaleDimensions = new System.Drawing.SizeF(8F, 18F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.AutoSize = true;
            this.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.CancelButton = this.Cancel_Button;
            this.ClientSize = new System.Drawing.Size(540, 585);
            this.Controls.Add(this.flowLayoutPanelMain);
            this.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Margin = new System.Windows.Forms.Padding(6, 5, 6, 5);
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "PortConnectionsEditForm";
            this.ShowIcon = false;
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = "PortConnectionsEditForm";
            this.MouseDoubleClick += new System.Windows.Forms.MouseEventHandler(this.PortConnectionsEditForm_MouseDoubleClick);
            this.RemotePanel.ResumeLayout(false);
            this.RemotePanel.PerformLayout();
            this.ModemPanel.ResumeLayout(false);
            this.ModemPanel.PerformLayout();
            this.LocalPanel.ResumeLayout(false);
            this.LocalPanel.PerformLayout();
            this.flowLayoutPanelMain.ResumeLayout(false);
            this.flowLayoutPanelMain.PerformLayout();
            this.flowLayoutPanel1.ResumeLayout(false);
            this.flowLayoutPanel1.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

    }
}
