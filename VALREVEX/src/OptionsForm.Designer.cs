namespace VALREVEX
{
    partial class OptionsForm
    {
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.TabControl1 = new System.Windows.Forms.TabControl();
            this.StartTabPage = new System.Windows.Forms.TabPage();
            this.A24_7PCCheckBox = new System.Windows.Forms.CheckBox();
            this.StPortGroupBox = new System.Windows.Forms.GroupBox();
            this.SynchronizationButton = new System.Windows.Forms.Button();
            this.lblSynchronizationDefault = new System.Windows.Forms.Label();
            this.lblRemoteDataDefault = new System.Windows.Forms.Label();
            this.RemoteDataButton = new System.Windows.Forms.Button();
            this.SynchronizationTextBox = new System.Windows.Forms.TextBox();
            this.RemoteDataTextBox = new System.Windows.Forms.TextBox();
            this.lblSynchronization = new System.Windows.Forms.Label();
            this.lblRemoteData = new System.Windows.Forms.Label();
            this.AlarmsSoundCheckBox = new System.Windows.Forms.CheckBox();
            this.StConnGroupBox = new System.Windows.Forms.GroupBox();
            this.Label1 = new System.Windows.Forms.Label();
            this.EraseServButton = new System.Windows.Forms.Button();
            this.AddButton = new System.Windows.Forms.Button();
            this.IpTextBox = new System.Windows.Forms.TextBox();
            this.ServList = new System.Windows.Forms.ListView();
            this.ColumnHeader1 = new System.Windows.Forms.ColumnHeader();
            this.VSAConnectCheckBox = new System.Windows.Forms.CheckBox();
            this.SysTabPage = new System.Windows.Forms.TabPage();
            this.groupBox4 = new System.Windows.Forms.GroupBox();
            this.buttonSelectIP = new System.Windows.Forms.Button();
            this.groupBox3 = new System.Windows.Forms.GroupBox();
            this.SelectedRingNumber = new System.Windows.Forms.TextBox();
            this.lblRingNumber = new System.Windows.Forms.Label();
            this.StartViewComboBox = new System.Windows.Forms.ComboBox();
            this.lblViewAtStartup = new System.Windows.Forms.Label();
            this.grbLanguageSupport = new System.Windows.Forms.GroupBox();
            this.LangComboBox = new System.Windows.Forms.ComboBox();
            this.lblUILanguage = new System.Windows.Forms.Label();
            this.UsersTabPage = new System.Windows.Forms.TabPage();
            this.textUserSID = new System.Windows.Forms.TextBox();
            this.textEmail = new System.Windows.Forms.TextBox();
            this.label3 = new System.Windows.Forms.Label();
            this.label4 = new System.Windows.Forms.Label();
            this.listViewUsers = new System.Windows.Forms.ListView();
            this.checkShowOldUsers = new System.Windows.Forms.CheckBox();
            this.labelDomain = new System.Windows.Forms.Label();
            this.label2 = new System.Windows.Forms.Label();
            this.listViewUserProperties = new System.Windows.Forms.ListView();
            this.columnAttribute = new System.Windows.Forms.ColumnHeader();
            this.columnValue = new System.Windows.Forms.ColumnHeader();
            this.comboSelectUserGroup = new System.Windows.Forms.ComboBox();
            this.buttonDeleteUser = new System.Windows.Forms.Button();
            this.buttonAddUser = new System.Windows.Forms.Button();
            this.buttonChangeUser = new System.Windows.Forms.Button();
            this.textDisplayName = new System.Windows.Forms.TextBox();
            this.lblGroup = new System.Windows.Forms.Label();
            this.lblFullName = new System.Windows.Forms.Label();
            this.GroupsTabPage = new System.Windows.Forms.TabPage();
            this.btnSave = new System.Windows.Forms.Button();
            this.btnPrint = new System.Windows.Forms.Button();
            this.btnCancel = new System.Windows.Forms.Button();
            this.chkSelectAll = new System.Windows.Forms.CheckBox();
            this.TreeView = new System.Windows.Forms.TreeView();
            this.label8 = new System.Windows.Forms.Label();
            this.UnitTypesListView = new System.Windows.Forms.ListView();
            this.UnitTypesList = new System.Windows.Forms.ColumnHeader();
            this.label10 = new System.Windows.Forms.Label();
            this.AddGroupButton = new System.Windows.Forms.Button();
            this.DelGroupButton = new System.Windows.Forms.Button();
            this.LocalDiscovCheckBox = new System.Windows.Forms.CheckBox();
            this.comboGroups = new System.Windows.Forms.ComboBox();
            this.CertificatesTabPage = new System.Windows.Forms.TabPage();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.chkScheduler = new System.Windows.Forms.CheckBox();
            this.lblDhFileName = new System.Windows.Forms.Label();
            this.lblServerFileName = new System.Windows.Forms.Label();
            this.lblCaFileName = new System.Windows.Forms.Label();
            this.lblScheduleDate = new System.Windows.Forms.Label();
            this.btnSetSchedule = new System.Windows.Forms.Button();
            this.chkDh = new System.Windows.Forms.CheckBox();
            this.btnDhBrowse = new System.Windows.Forms.Button();
            this.label11 = new System.Windows.Forms.Label();
            this.label5 = new System.Windows.Forms.Label();
            this.chkServer = new System.Windows.Forms.CheckBox();
            this.btnServerBrowse = new System.Windows.Forms.Button();
            this.btnServerDetails = new System.Windows.Forms.Button();
            this.btnServerSelect = new System.Windows.Forms.Button();
            this.lblServer = new System.Windows.Forms.Label();
            this.btnDhSelect = new System.Windows.Forms.Button();
            this.lblDh = new System.Windows.Forms.Label();
            this.label9 = new System.Windows.Forms.Label();
            this.chkCa = new System.Windows.Forms.CheckBox();
            this.btnCaBrowse = new System.Windows.Forms.Button();
            this.btnCaDetails = new System.Windows.Forms.Button();
            this.btnCaSelect = new System.Windows.Forms.Button();
            this.label6 = new System.Windows.Forms.Label();
            this.lblCa = new System.Windows.Forms.Label();
            this.SnmpTab = new System.Windows.Forms.TabPage();
            this.SnmpV2Enabled = new System.Windows.Forms.CheckBox();
            this.SnmpV3Enabled = new System.Windows.Forms.CheckBox();
            this.groupBox2 = new System.Windows.Forms.GroupBox();
            this.tableLayoutPanel3 = new System.Windows.Forms.TableLayoutPanel();
            this.SnmpEngineIDButton = new System.Windows.Forms.Button();
            this.SnmpEngineIDCheckBox = new System.Windows.Forms.CheckBox();
            this.panel1 = new System.Windows.Forms.Panel();
            this.SnmpEngineID = new System.Windows.Forms.TextBox();
            this.panel2 = new System.Windows.Forms.Panel();
            this.SnmpSendTrapsCheckBox = new System.Windows.Forms.CheckBox();
            this.SnmpV3Group = new System.Windows.Forms.GroupBox();
            this.tableLayoutPanel4 = new System.Windows.Forms.TableLayoutPanel();
            this.label7 = new System.Windows.Forms.Label();
            this.SnmpV3UserEditButton = new System.Windows.Forms.Button();
            this.SnmpV2Group = new System.Windows.Forms.GroupBox();
            this.tableLayoutPanel2 = new System.Windows.Forms.TableLayoutPanel();
            this.GETCommunity = new System.Windows.Forms.Label();
            this.GCommunityTextBox = new System.Windows.Forms.TextBox();
            this.GCommunityButton = new System.Windows.Forms.Button();
            this.SnmpTrapDestinationGroup = new System.Windows.Forms.GroupBox();
            this.tableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            this.flowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
            this.AddDestButton = new System.Windows.Forms.Button();
            this.EditDestButton = new System.Windows.Forms.Button();
            this.DelDestButton = new System.Windows.Forms.Button();
            this.TrapDestinations = new System.Windows.Forms.DataGridView();
            this.TrapVersionColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.TrapTypeColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.TrapHostColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.toolTip1 = new System.Windows.Forms.ToolTip(this.components);
            this.bgLoadUserInfo = new System.ComponentModel.BackgroundWorker();
            this.flowLayoutPanelStartup = new System.Windows.Forms.FlowLayoutPanel();
            this.TabControl1.SuspendLayout();
            this.StartTabPage.SuspendLayout();
            this.StPortGroupBox.SuspendLayout();
            this.StConnGroupBox.SuspendLayout();
            this.SysTabPage.SuspendLayout();
            this.groupBox4.SuspendLayout();
            this.groupBox3.SuspendLayout();
            this.grbLanguageSupport.SuspendLayout();
            this.UsersTabPage.SuspendLayout();
            this.GroupsTabPage.SuspendLayout();
            this.CertificatesTabPage.SuspendLayout();
            this.groupBox1.SuspendLayout();
            this.SnmpTab.SuspendLayout();
            this.groupBox2.SuspendLayout();
            this.tableLayoutPanel3.SuspendLayout();
            this.panel1.SuspendLayout();
            this.panel2.SuspendLayout();
            this.SnmpV3Group.SuspendLayout();
            this.tableLayoutPanel4.SuspendLayout();
            this.SnmpV2Group.SuspendLayout();
            this.tableLayoutPanel2.SuspendLayout();
            this.SnmpTrapDestinationGroup.SuspendLayout();
            this.tableLayoutPanel1.SuspendLayout();
            this.flowLayoutPanel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.TrapDestinations)).BeginInit();
            this.flowLayoutPanelStartup.SuspendLayout();
            this.SuspendLayout();
            // 
            // TabControl1
            // 
            this.TabControl1.Controls.Add(this.StartTabPage);
            this.TabControl1.Controls.Add(this.SysTabPage);
            this.TabControl1.Controls.Add(this.UsersTabPage);
            this.TabControl1.Controls.Add(this.GroupsTabPage);
            this.TabControl1.Controls.Add(this.CertificatesTabPage);
            this.TabControl1.Controls.Add(this.SnmpTab);
            this.TabControl1.Location = new System.Drawing.Point(0, 0);
            this.TabControl1.Name = "TabControl1";
            this.TabControl1.SelectedIndex = 0;
            this.TabControl1.Size = new System.Drawing.Size(743, 662);
            this.TabControl1.TabIndex = 8;
            // 
            // StartTabPage
            // 
            this.StartTabPage.Controls.Add(this.flowLayoutPanelStartup);
            this.StartTabPage.Location = new System.Drawing.Point(4, 33);
            this.StartTabPage.Name = "StartTabPage";
            this.StartTabPage.Size = new System.Drawing.Size(735, 625);
            this.StartTabPage.TabIndex = 8;
            this.StartTabPage.Text = "Startup";
            this.StartTabPage.UseVisualStyleBackColor = true;
            // 
            // A24_7PCCheckBox
            // 
            this.A24_7PCCheckBox.AutoSize = true;
            this.A24_7PCCheckBox.Location = new System.Drawing.Point(16, 10);
            this.A24_7PCCheckBox.Margin = new System.Windows.Forms.Padding(16, 10, 0, 0);
            this.A24_7PCCheckBox.Name = "A24_7PCCheckBox";
            this.A24_7PCCheckBox.Size = new System.Drawing.Size(272, 28);
            this.A24_7PCCheckBox.TabIndex = 16;
            this.A24_7PCCheckBox.Text = "This is a 24/7 VistaNET PC";
            this.A24_7PCCheckBox.Click += new System.EventHandler(this.A24_7PCCheckBox_Click);
            // 
            // StPortGroupBox
            // 
            this.StPortGroupBox.Controls.Add(this.SynchronizationButton);
            this.StPortGroupBox.Controls.Add(this.lblSynchronizationDefault);
            this.StPortGroupBox.Controls.Add(this.lblRemoteDataDefault);
            this.StPortGroupBox.Controls.Add(this.RemoteDataButton);
            this.StPortGroupBox.Controls.Add(this.SynchronizationTextBox);
            this.StPortGroupBox.Controls.Add(this.RemoteDataTextBox);
            this.StPortGroupBox.Controls.Add(this.lblSynchronization);
            this.StPortGroupBox.Controls.Add(this.lblRemoteData);
            this.StPortGroupBox.Location = new System.Drawing.Point(4, 459);
            this.StPortGroupBox.Margin = new System.Windows.Forms.Padding(4, 20, 4, 3);
            this.StPortGroupBox.Name = "StPortGroupBox";
            this.StPortGroupBox.Size = new System.Drawing.Size(693, 142);
            this.StPortGroupBox.TabIndex = 14;
            this.StPortGroupBox.TabStop = false;
            this.StPortGroupBox.Text = "TCP/UDP Listening Ports";
            // 
            // SynchronizationButton
            // 
            this.SynchronizationButton.Location = new System.Drawing.Point(540, 35);
            this.SynchronizationButton.Name = "SynchronizationButton";
            this.SynchronizationButton.Size = new System.Drawing.Size(140, 39);
            this.SynchronizationButton.TabIndex = 15;
            this.SynchronizationButton.Text = "Apply";
            this.SynchronizationButton.Click += new System.EventHandler(this.SynchronizationButton_Click);
            // 
            // lblSynchronizationDefault
            // 
            this.lblSynchronizationDefault.Location = new System.Drawing.Point(285, 43);
            this.lblSynchronizationDefault.Name = "lblSynchronizationDefault";
            this.lblSynchronizationDefault.Size = new System.Drawing.Size(258, 31);
            this.lblSynchronizationDefault.TabIndex = 14;
            this.lblSynchronizationDefault.Text = "(TCP/UDP, Default: 8644)";
            // 
            // lblRemoteDataDefault
            // 
            this.lblRemoteDataDefault.Location = new System.Drawing.Point(285, 91);
            this.lblRemoteDataDefault.Name = "lblRemoteDataDefault";
            this.lblRemoteDataDefault.Size = new System.Drawing.Size(245, 31);
            this.lblRemoteDataDefault.TabIndex = 13;
            this.lblRemoteDataDefault.Text = "(TCP, Default: 8633)";
            // 
            // RemoteDataButton
            // 
            this.RemoteDataButton.Location = new System.Drawing.Point(540, 83);
            this.RemoteDataButton.Name = "RemoteDataButton";
            this.RemoteDataButton.Size = new System.Drawing.Size(140, 39);
            this.RemoteDataButton.TabIndex = 12;
            this.RemoteDataButton.Text = "Apply";
            this.RemoteDataButton.Click += new System.EventHandler(this.RemoteDataButton_Click);
            // 
            // SynchronizationTextBox
            // 
            this.SynchronizationTextBox.Location = new System.Drawing.Point(177, 38);
            this.SynchronizationTextBox.Name = "SynchronizationTextBox";
            this.SynchronizationTextBox.Size = new System.Drawing.Size(98, 31);
            this.SynchronizationTextBox.TabIndex = 3;
            // 
            // RemoteDataTextBox
            // 
            this.RemoteDataTextBox.Location = new System.Drawing.Point(177, 86);
            this.RemoteDataTextBox.Name = "RemoteDataTextBox";
            this.RemoteDataTextBox.Size = new System.Drawing.Size(98, 31);
            this.RemoteDataTextBox.TabIndex = 2;
            // 
            // lblSynchronization
            // 
            this.lblSynchronization.AutoSize = true;
            this.lblSynchronization.Location = new System.Drawing.Point(7, 43);
            this.lblSynchronization.Name = "lblSynchronization";
            this.lblSynchronization.Size = new System.Drawing.Size(157, 24);
            this.lblSynchronization.TabIndex = 1;
            this.lblSynchronization.Text = "Synchronization:";
            // 
            // lblRemoteData
            // 
            this.lblRemoteData.AutoSize = true;
            this.lblRemoteData.Location = new System.Drawing.Point(7, 91);
            this.lblRemoteData.Name = "lblRemoteData";
            this.lblRemoteData.Size = new System.Drawing.Size(135, 24);
            this.lblRemoteData.TabIndex = 0;
            this.lblRemoteData.Text = "Remote Data:";
            // 
            // AlarmsSoundCheckBox
            // 
            this.AlarmsSoundCheckBox.AutoSize = true;
            this.AlarmsSoundCheckBox.Location = new System.Drawing.Point(16, 48);
            this.AlarmsSoundCheckBox.Margin = new System.Windows.Forms.Padding(16, 10, 0, 0);
            this.AlarmsSoundCheckBox.Name = "AlarmsSoundCheckBox";
            this.AlarmsSoundCheckBox.Size = new System.Drawing.Size(337, 28);
            this.AlarmsSoundCheckBox.TabIndex = 12;
            this.AlarmsSoundCheckBox.Text = "Enable audible alarms on start-up";
            this.AlarmsSoundCheckBox.CheckedChanged += new System.EventHandler(this.AlarmsSoundCheckBox_CheckedChanged);
            // 
            // StConnGroupBox
            // 
            this.StConnGroupBox.Controls.Add(this.Label1);
            this.StConnGroupBox.Controls.Add(this.EraseServButton);
            this.StConnGroupBox.Controls.Add(this.AddButton);
            this.StConnGroupBox.Controls.Add(this.IpTextBox);
            this.StConnGroupBox.Controls.Add(this.ServList);
            this.StConnGroupBox.Location = new System.Drawing.Point(6, 134);
            this.StConnGroupBox.Margin = new System.Windows.Forms.Padding(6, 20, 6, 3);
            this.StConnGroupBox.Name = "StConnGroupBox";
            this.StConnGroupBox.Size = new System.Drawing.Size(693, 302);
            this.StConnGroupBox.TabIndex = 13;
            this.StConnGroupBox.TabStop = false;
            this.StConnGroupBox.Text = "Connect to (unicast)";
            this.StConnGroupBox.Visible = false;
            // 
            // Label1
            // 
            this.Label1.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.Label1.Location = new System.Drawing.Point(7, 258);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(81, 32);
            this.Label1.TabIndex = 15;
            this.Label1.Text = "IP/DNS";
            this.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // EraseServButton
            // 
            this.EraseServButton.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.EraseServButton.Enabled = false;
            this.EraseServButton.Location = new System.Drawing.Point(540, 38);
            this.EraseServButton.Name = "EraseServButton";
            this.EraseServButton.Size = new System.Drawing.Size(140, 36);
            this.EraseServButton.TabIndex = 14;
            this.EraseServButton.Text = "Delete";
            this.EraseServButton.Click += new System.EventHandler(this.EraseButton_Click);
            // 
            // AddButton
            // 
            this.AddButton.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.AddButton.Enabled = false;
            this.AddButton.Location = new System.Drawing.Point(540, 258);
            this.AddButton.Name = "AddButton";
            this.AddButton.Size = new System.Drawing.Size(140, 35);
            this.AddButton.TabIndex = 13;
            this.AddButton.Text = "Add";
            this.AddButton.Click += new System.EventHandler(this.AddButton_Click);
            // 
            // IpTextBox
            // 
            this.IpTextBox.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
            this.IpTextBox.Location = new System.Drawing.Point(93, 258);
            this.IpTextBox.Name = "IpTextBox";
            this.IpTextBox.Size = new System.Drawing.Size(437, 31);
            this.IpTextBox.TabIndex = 12;
            this.IpTextBox.TextChanged += new System.EventHandler(this.IpTextBox_TextChanged);
            // 
            // ServList
            // 
            this.ServList.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.ColumnHeader1});
            this.ServList.HideSelection = false;
            this.ServList.Location = new System.Drawing.Point(12, 38);
            this.ServList.Name = "ServList";
            this.ServList.Size = new System.Drawing.Size(518, 208);
            this.ServList.Sorting = System.Windows.Forms.SortOrder.Ascending;
            this.ServList.TabIndex = 11;
            this.ServList.UseCompatibleStateImageBehavior = false;
            this.ServList.View = System.Windows.Forms.View.Details;
            this.ServList.SelectedIndexChanged += new System.EventHandler(this.ServList_SelectedIndexChanged);
            // 
            // ColumnHeader1
            // 
            this.ColumnHeader1.Text = "IP Address / DNS Name";
            this.ColumnHeader1.Width = 307;
            // 
            // VSAConnectCheckBox
            // 
            this.VSAConnectCheckBox.AutoSize = true;
            this.VSAConnectCheckBox.Location = new System.Drawing.Point(16, 86);
            this.VSAConnectCheckBox.Margin = new System.Windows.Forms.Padding(16, 10, 0, 0);
            this.VSAConnectCheckBox.Name = "VSAConnectCheckBox";
            this.VSAConnectCheckBox.Size = new System.Drawing.Size(669, 28);
            this.VSAConnectCheckBox.TabIndex = 1;
            this.VSAConnectCheckBox.Text = "Enable synchronization with active VistaNET services in IP (unicast) list";
            this.VSAConnectCheckBox.Click += new System.EventHandler(this.VSAConnectCheckBox_Click);
            // 
            // SysTabPage
            // 
            this.SysTabPage.Controls.Add(this.groupBox4);
            this.SysTabPage.Controls.Add(this.groupBox3);
            this.SysTabPage.Controls.Add(this.grbLanguageSupport);
            this.SysTabPage.Location = new System.Drawing.Point(4, 33);
            this.SysTabPage.Name = "SysTabPage";
            this.SysTabPage.Size = new System.Drawing.Size(735, 625);
            this.SysTabPage.TabIndex = 5;
            this.SysTabPage.Text = "System";
            this.SysTabPage.UseVisualStyleBackColor = true;
            this.SysTabPage.Visible = false;
            // 
            // groupBox4
            // 
            this.groupBox4.Controls.Add(this.buttonSelectIP);
            this.groupBox4.Location = new System.Drawing.Point(13, 278);
            this.groupBox4.Name = "groupBox4";
            this.groupBox4.Size = new System.Drawing.Size(484, 124);
            this.groupBox4.TabIndex = 5;
            this.groupBox4.TabStop = false;
            this.groupBox4.Text = "Preferred Network Adapter/IP";
            // 
            // buttonSelectIP
            // 
            this.buttonSelectIP.Location = new System.Drawing.Point(18, 48);
            this.buttonSelectIP.Name = "buttonSelectIP";
            this.buttonSelectIP.Size = new System.Drawing.Size(439, 48);
            this.buttonSelectIP.TabIndex = 0;
            this.buttonSelectIP.Text = "Select preferred network adapter/IP...";
            this.buttonSelectIP.UseVisualStyleBackColor = true;
            this.buttonSelectIP.Click += new System.EventHandler(this.buttonSelectIP_Click);
            // 
            // groupBox3
            // 
            this.groupBox3.Controls.Add(this.SelectedRingNumber);
            this.groupBox3.Controls.Add(this.lblRingNumber);
            this.groupBox3.Controls.Add(this.StartViewComboBox);
            this.groupBox3.Controls.Add(this.lblViewAtStartup);
            this.groupBox3.Location = new System.Drawing.Point(13, 146);
            this.groupBox3.Name = "groupBox3";
            this.groupBox3.Size = new System.Drawing.Size(694, 123);
            this.groupBox3.TabIndex = 4;
            this.groupBox3.TabStop = false;
            this.groupBox3.Text = "Startup View";
            // 
            // SelectedRingNumber
            // 
            this.SelectedRingNumber.Location = new System.Drawing.Point(502, 56);
            this.SelectedRingNumber.MaxLength = 3;
            this.SelectedRingNumber.Name = "SelectedRingNumber";
            this.SelectedRingNumber.Size = new System.Drawing.Size(101, 31);
            this.SelectedRingNumber.TabIndex = 3;
            this.SelectedRingNumber.Visible = false;
            this.SelectedRingNumber.TextChanged += new System.EventHandler(this.SelectedRingNumber_TextChanged);
            // 
            // lblRingNumber
            // 
            this.lblRingNumber.Location = new System.Drawing.Point(415, 56);
            this.lblRingNumber.Name = "lblRingNumber";
            this.lblRingNumber.Size = new System.Drawing.Size(77, 32);
            this.lblRingNumber.TabIndex = 2;
            this.lblRingNumber.Text = "Ring #";
            this.lblRingNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.lblRingNumber.Visible = false;
            // 
            // StartViewComboBox
            // 
            this.StartViewComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.StartViewComboBox.FormattingEnabled = true;
            this.StartViewComboBox.Items.AddRange(new object[] {
            "Network View",
            "Ring View",
            "Current Alarms"});
            this.StartViewComboBox.Location = new System.Drawing.Point(163, 56);
            this.StartViewComboBox.Name = "StartViewComboBox";
            this.StartViewComboBox.Size = new System.Drawing.Size(210, 32);
            this.StartViewComboBox.TabIndex = 1;
            this.StartViewComboBox.SelectedIndexChanged += new System.EventHandler(this.StartViewComboBox_SelectedIndexChanged);
            // 
            // lblViewAtStartup
            // 
            this.lblViewAtStartup.Location = new System.Drawing.Point(13, 56);
            this.lblViewAtStartup.Name = "lblViewAtStartup";
            this.lblViewAtStartup.Size = new System.Drawing.Size(144, 32);
            this.lblViewAtStartup.TabIndex = 0;
            this.lblViewAtStartup.Text = "Startup View";
            this.lblViewAtStartup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // grbLanguageSupport
            // 
            this.grbLanguageSupport.Controls.Add(this.LangComboBox);
            this.grbLanguageSupport.Controls.Add(this.lblUILanguage);
            this.grbLanguageSupport.Location = new System.Drawing.Point(13, 13);
            this.grbLanguageSupport.Name = "grbLanguageSupport";
            this.grbLanguageSupport.Size = new System.Drawing.Size(694, 123);
            this.grbLanguageSupport.TabIndex = 3;
            this.grbLanguageSupport.TabStop = false;
            this.grbLanguageSupport.Text = "Language Support";
            // 
            // LangComboBox
            // 
            this.LangComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.LangComboBox.Items.AddRange(new object[] {
            "Windows default",
            "English",
            "Russian"});
            this.LangComboBox.Location = new System.Drawing.Point(270, 56);
            this.LangComboBox.Name = "LangComboBox";
            this.LangComboBox.Size = new System.Drawing.Size(213, 32);
            this.LangComboBox.TabIndex = 1;
            // 
            // lblUILanguage
            // 
            this.lblUILanguage.Location = new System.Drawing.Point(13, 53);
            this.lblUILanguage.Name = "lblUILanguage";
            this.lblUILanguage.Size = new System.Drawing.Size(247, 38);
            this.lblUILanguage.TabIndex = 2;
            this.lblUILanguage.Text = "User Interface Language";
            this.lblUILanguage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // UsersTabPage
            // 
            this.UsersTabPage.Controls.Add(this.textUserSID);
            this.UsersTabPage.Controls.Add(this.textEmail);
            this.UsersTabPage.Controls.Add(this.label3);
            this.UsersTabPage.Controls.Add(this.label4);
            this.UsersTabPage.Controls.Add(this.listViewUsers);
            this.UsersTabPage.Controls.Add(this.checkShowOldUsers);
            this.UsersTabPage.Controls.Add(this.labelDomain);
            this.UsersTabPage.Controls.Add(this.label2);
            this.UsersTabPage.Controls.Add(this.listViewUserProperties);
            this.UsersTabPage.Controls.Add(this.comboSelectUserGroup);
            this.UsersTabPage.Controls.Add(this.buttonDeleteUser);
            this.UsersTabPage.Controls.Add(this.buttonAddUser);
            this.UsersTabPage.Controls.Add(this.buttonChangeUser);
            this.UsersTabPage.Controls.Add(this.textDisplayName);
            this.UsersTabPage.Controls.Add(this.lblGroup);
            this.UsersTabPage.Controls.Add(this.lblFullName);
            this.UsersTabPage.Location = new System.Drawing.Point(4, 33);
            this.UsersTabPage.Name = "UsersTabPage";
            this.UsersTabPage.Size = new System.Drawing.Size(735, 625);
            this.UsersTabPage.TabIndex = 1;
            this.UsersTabPage.Text = "Users";
            this.UsersTabPage.UseVisualStyleBackColor = true;
            this.UsersTabPage.Visible = false;
            this.UsersTabPage.Click += new System.EventHandler(this.UsersTabPage_Click);
            // 
            // textUserSID
            // 
            this.textUserSID.Location = new System.Drawing.Point(405, 56);
            this.textUserSID.MaxLength = 60;
            this.textUserSID.Name = "textUserSID";
            this.textUserSID.ReadOnly = true;
            this.textUserSID.Size = new System.Drawing.Size(312, 31);
            this.textUserSID.TabIndex = 24;
            // 
            // textEmail
            // 
            this.textEmail.Location = new System.Drawing.Point(405, 149);
            this.textEmail.MaxLength = 60;
            this.textEmail.Name = "textEmail";
            this.textEmail.Size = new System.Drawing.Size(312, 31);
            this.textEmail.TabIndex = 22;
            this.textEmail.TextChanged += new System.EventHandler(this.textEmail_TextChanged);
            // 
            // label3
            // 
            this.label3.Location = new System.Drawing.Point(235, 149);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(160, 43);
            this.label3.TabIndex = 23;
            this.label3.Text = "Email:";
            this.label3.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // label4
            // 
            this.label4.Location = new System.Drawing.Point(235, 56);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(160, 43);
            this.label4.TabIndex = 20;
            this.label4.Text = "User SID:";
            this.label4.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // listViewUsers
            // 
            this.listViewUsers.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None;
            this.listViewUsers.Location = new System.Drawing.Point(5, 16);
            this.listViewUsers.MultiSelect = false;
            this.listViewUsers.Name = "listViewUsers";
            this.listViewUsers.Size = new System.Drawing.Size(220, 470);
            this.listViewUsers.TabIndex = 19;
            this.listViewUsers.UseCompatibleStateImageBehavior = false;
            this.listViewUsers.View = System.Windows.Forms.View.List;
            this.listViewUsers.SelectedIndexChanged += new System.EventHandler(this.listViewUsers_SelectedIndexChanged);
            // 
            // checkShowOldUsers
            // 
            this.checkShowOldUsers.Location = new System.Drawing.Point(5, 496);
            this.checkShowOldUsers.Name = "checkShowOldUsers";
            this.checkShowOldUsers.Size = new System.Drawing.Size(220, 53);
            this.checkShowOldUsers.TabIndex = 18;
            this.checkShowOldUsers.Text = "Show obsolete accounts";
            this.checkShowOldUsers.UseVisualStyleBackColor = true;
            this.checkShowOldUsers.CheckedChanged += new System.EventHandler(this.checkShowOldUsers_CheckedChanged);
            // 
            // labelDomain
            // 
            this.labelDomain.AutoSize = true;
            this.labelDomain.Location = new System.Drawing.Point(405, 16);
            this.labelDomain.Name = "labelDomain";
            this.labelDomain.Size = new System.Drawing.Size(28, 24);
            this.labelDomain.TabIndex = 16;
            this.labelDomain.Text = "...";
            // 
            // label2
            // 
            this.label2.Location = new System.Drawing.Point(235, 16);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(160, 43);
            this.label2.TabIndex = 14;
            this.label2.Text = "Domain:";
            this.label2.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // listViewUserProperties
            // 
            this.listViewUserProperties.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.columnAttribute,
            this.columnValue});
            this.listViewUserProperties.Location = new System.Drawing.Point(235, 238);
            this.listViewUserProperties.Name = "listViewUserProperties";
            this.listViewUserProperties.Size = new System.Drawing.Size(482, 308);
            this.listViewUserProperties.Sorting = System.Windows.Forms.SortOrder.Ascending;
            this.listViewUserProperties.TabIndex = 13;
            this.listViewUserProperties.UseCompatibleStateImageBehavior = false;
            this.listViewUserProperties.View = System.Windows.Forms.View.Details;
            // 
            // columnAttribute
            // 
            this.columnAttribute.Text = "Attribute";
            this.columnAttribute.Width = 84;
            // 
            // columnValue
            // 
            this.columnValue.Text = "Value";
            this.columnValue.Width = 171;
            // 
            // comboSelectUserGroup
            // 
            this.comboSelectUserGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.comboSelectUserGroup.Location = new System.Drawing.Point(405, 194);
            this.comboSelectUserGroup.MaxLength = 30;
            this.comboSelectUserGroup.Name = "comboSelectUserGroup";
            this.comboSelectUserGroup.Size = new System.Drawing.Size(312, 32);
            this.comboSelectUserGroup.TabIndex = 4;
            this.comboSelectUserGroup.SelectedIndexChanged += new System.EventHandler(this.comboGroup_SelectedIndexChanged);
            this.comboSelectUserGroup.SelectionChangeCommitted += new System.EventHandler(this.comboSelectUserGroup_SelectionChangeCommitted);
            // 
            // buttonDeleteUser
            // 
            this.buttonDeleteUser.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.buttonDeleteUser.Enabled = false;
            this.buttonDeleteUser.Location = new System.Drawing.Point(172, 551);
            this.buttonDeleteUser.Name = "buttonDeleteUser";
            this.buttonDeleteUser.Size = new System.Drawing.Size(156, 39);
            this.buttonDeleteUser.TabIndex = 12;
            this.buttonDeleteUser.Text = "Delete User";
            this.buttonDeleteUser.Click += new System.EventHandler(this.DeleteUserButton_Click);
            // 
            // buttonAddUser
            // 
            this.buttonAddUser.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.buttonAddUser.Location = new System.Drawing.Point(5, 551);
            this.buttonAddUser.Name = "buttonAddUser";
            this.buttonAddUser.Size = new System.Drawing.Size(157, 39);
            this.buttonAddUser.TabIndex = 11;
            this.buttonAddUser.Text = "Add User(s)...";
            this.buttonAddUser.Click += new System.EventHandler(this.AddUserButton_Click);
            // 
            // buttonChangeUser
            // 
            this.buttonChangeUser.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.buttonChangeUser.Enabled = false;
            this.buttonChangeUser.Location = new System.Drawing.Point(568, 551);
            this.buttonChangeUser.Name = "buttonChangeUser";
            this.buttonChangeUser.Size = new System.Drawing.Size(157, 39);
            this.buttonChangeUser.TabIndex = 10;
            this.buttonChangeUser.Text = "Update User";
            this.buttonChangeUser.Click += new System.EventHandler(this.ChangeUserButton_Click);
            // 
            // textDisplayName
            // 
            this.textDisplayName.Location = new System.Drawing.Point(405, 104);
            this.textDisplayName.MaxLength = 60;
            this.textDisplayName.Name = "textDisplayName";
            this.textDisplayName.Size = new System.Drawing.Size(312, 31);
            this.textDisplayName.TabIndex = 2;
            this.textDisplayName.TextChanged += new System.EventHandler(this.textDisplayName_TextChanged);
            // 
            // lblGroup
            // 
            this.lblGroup.Location = new System.Drawing.Point(235, 198);
            this.lblGroup.Name = "lblGroup";
            this.lblGroup.Size = new System.Drawing.Size(160, 44);
            this.lblGroup.TabIndex = 8;
            this.lblGroup.Text = "Group:";
            this.lblGroup.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblFullName
            // 
            this.lblFullName.Location = new System.Drawing.Point(235, 104);
            this.lblFullName.Name = "lblFullName";
            this.lblFullName.Size = new System.Drawing.Size(160, 43);
            this.lblFullName.TabIndex = 3;
            this.lblFullName.Text = "Display Name:";
            this.lblFullName.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // GroupsTabPage
            // 
            this.GroupsTabPage.Controls.Add(this.btnSave);
            this.GroupsTabPage.Controls.Add(this.btnPrint);
            this.GroupsTabPage.Controls.Add(this.btnCancel);
            this.GroupsTabPage.Controls.Add(this.chkSelectAll);
            this.GroupsTabPage.Controls.Add(this.TreeView);
            this.GroupsTabPage.Controls.Add(this.label8);
            this.GroupsTabPage.Controls.Add(this.UnitTypesListView);
            this.GroupsTabPage.Controls.Add(this.label10);
            this.GroupsTabPage.Controls.Add(this.AddGroupButton);
            this.GroupsTabPage.Controls.Add(this.DelGroupButton);
            this.GroupsTabPage.Controls.Add(this.LocalDiscovCheckBox);
            this.GroupsTabPage.Controls.Add(this.comboGroups);
            this.GroupsTabPage.Location = new System.Drawing.Point(4, 33);
            this.GroupsTabPage.Name = "GroupsTabPage";
            this.GroupsTabPage.Size = new System.Drawing.Size(735, 625);
            this.GroupsTabPage.TabIndex = 3;
            this.GroupsTabPage.Text = "Groups";
            this.GroupsTabPage.ToolTipText = "User Groups";
            this.GroupsTabPage.UseVisualStyleBackColor = true;
            this.GroupsTabPage.Visible = false;
            // 
            // btnSave
            // 
            this.btnSave.Enabled = false;
            this.btnSave.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnSave.Location = new System.Drawing.Point(447, 555);
            this.btnSave.Name = "btnSave";
            this.btnSave.Size = new System.Drawing.Size(125, 37);
            this.btnSave.TabIndex = 40;
            this.btnSave.Text = "Save";
            this.btnSave.UseVisualStyleBackColor = true;
            this.btnSave.Click += new System.EventHandler(this.btnSave_Click);
            // 
            // btnPrint
            // 
            this.btnPrint.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnPrint.Location = new System.Drawing.Point(277, 555);
            this.btnPrint.Name = "btnPrint";
            this.btnPrint.Size = new System.Drawing.Size(113, 37);
            this.btnPrint.TabIndex = 38;
            this.btnPrint.Text = "Print...";
            this.btnPrint.UseVisualStyleBackColor = true;
            this.btnPrint.Click += new System.EventHandler(this.btnPrint_Click);
            // 
            // btnCancel
            // 
            this.btnCancel.Enabled = false;
            this.btnCancel.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnCancel.Location = new System.Drawing.Point(582, 555);
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.Size = new System.Drawing.Size(125, 37);
            this.btnCancel.TabIndex = 39;
            this.btnCancel.Text = "Cancel";
            this.btnCancel.UseVisualStyleBackColor = true;
            this.btnCancel.Click += new System.EventHandler(this.btnCancel_Click);
            // 
            // chkSelectAll
            // 
            this.chkSelectAll.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(64)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
            this.chkSelectAll.Location = new System.Drawing.Point(23, 544);
            this.chkSelectAll.Name = "chkSelectAll";
            this.chkSelectAll.Size = new System.Drawing.Size(214, 29);
            this.chkSelectAll.TabIndex = 36;
            this.chkSelectAll.Text = "Select/Unselect All";
            this.chkSelectAll.UseVisualStyleBackColor = true;
            this.chkSelectAll.Click += new System.EventHandler(this.chkSelectAll_Click);
            // 
            // TreeView
            // 
            this.TreeView.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.TreeView.CheckBoxes = true;
            this.TreeView.Location = new System.Drawing.Point(280, 118);
            this.TreeView.Margin = new System.Windows.Forms.Padding(4);
            this.TreeView.Name = "TreeView";
            this.TreeView.Size = new System.Drawing.Size(434, 411);
            this.TreeView.TabIndex = 34;
            // 
            // label8
            // 
            this.label8.AutoSize = true;
            this.label8.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label8.Location = new System.Drawing.Point(18, 85);
            this.label8.Name = "label8";
            this.label8.Size = new System.Drawing.Size(212, 24);
            this.label8.TabIndex = 35;
            this.label8.Text = "Unit Type Privileges";
            // 
            // UnitTypesListView
            // 
            this.UnitTypesListView.BackColor = System.Drawing.SystemColors.Window;
            this.UnitTypesListView.CheckBoxes = true;
            this.UnitTypesListView.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.UnitTypesList});
            this.UnitTypesListView.FullRowSelect = true;
            this.UnitTypesListView.GridLines = true;
            this.UnitTypesListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None;
            this.UnitTypesListView.LabelWrap = false;
            this.UnitTypesListView.Location = new System.Drawing.Point(23, 118);
            this.UnitTypesListView.MultiSelect = false;
            this.UnitTypesListView.Name = "UnitTypesListView";
            this.UnitTypesListView.Size = new System.Drawing.Size(229, 416);
            this.UnitTypesListView.Sorting = System.Windows.Forms.SortOrder.Ascending;
            this.UnitTypesListView.TabIndex = 33;
            this.UnitTypesListView.UseCompatibleStateImageBehavior = false;
            this.UnitTypesListView.View = System.Windows.Forms.View.Details;
            // 
            // UnitTypesList
            // 
            this.UnitTypesList.Text = "Unit Types";
            this.UnitTypesList.Width = 114;
            // 
            // label10
            // 
            this.label10.AutoSize = true;
            this.label10.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label10.Location = new System.Drawing.Point(275, 85);
            this.label10.Name = "label10";
            this.label10.Size = new System.Drawing.Size(286, 24);
            this.label10.TabIndex = 37;
            this.label10.Text = "Node Privileges (NMS only)";
            // 
            // AddGroupButton
            // 
            this.AddGroupButton.Location = new System.Drawing.Point(602, 8);
            this.AddGroupButton.Name = "AddGroupButton";
            this.AddGroupButton.Size = new System.Drawing.Size(112, 64);
            this.AddGroupButton.TabIndex = 32;
            this.AddGroupButton.Text = "Add Group...";
            this.AddGroupButton.Click += new System.EventHandler(this.AddGroupButton_Click);
            // 
            // DelGroupButton
            // 
            this.DelGroupButton.Location = new System.Drawing.Point(487, 8);
            this.DelGroupButton.Name = "DelGroupButton";
            this.DelGroupButton.Size = new System.Drawing.Size(109, 64);
            this.DelGroupButton.TabIndex = 8;
            this.DelGroupButton.Text = "Delete Group";
            this.DelGroupButton.Click += new System.EventHandler(this.DelGroupButton_Click);
            // 
            // LocalDiscovCheckBox
            // 
            this.LocalDiscovCheckBox.AutoSize = true;
            this.LocalDiscovCheckBox.Location = new System.Drawing.Point(293, 23);
            this.LocalDiscovCheckBox.Name = "LocalDiscovCheckBox";
            this.LocalDiscovCheckBox.Size = new System.Drawing.Size(188, 28);
            this.LocalDiscovCheckBox.TabIndex = 31;
            this.LocalDiscovCheckBox.Text = "Enable Discovery";
            this.LocalDiscovCheckBox.CheckedChanged += new System.EventHandler(this.DiscoveryCheckBox_CheckedChanged);
            // 
            // comboGroups
            // 
            this.comboGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.comboGroups.Location = new System.Drawing.Point(13, 19);
            this.comboGroups.Name = "comboGroups";
            this.comboGroups.Size = new System.Drawing.Size(267, 32);
            this.comboGroups.TabIndex = 4;
            this.comboGroups.SelectedIndexChanged += new System.EventHandler(this.GrpsComboBox_SelectedIndexChanged);
            this.comboGroups.Enter += new System.EventHandler(this.GrpsComboBox_Enter);
            // 
            // CertificatesTabPage
            // 
            this.CertificatesTabPage.Controls.Add(this.groupBox1);
            this.CertificatesTabPage.Location = new System.Drawing.Point(4, 33);
            this.CertificatesTabPage.Name = "CertificatesTabPage";
            this.CertificatesTabPage.Size = new System.Drawing.Size(735, 625);
            this.CertificatesTabPage.TabIndex = 9;
            this.CertificatesTabPage.Text = "Certificates";
            this.CertificatesTabPage.UseVisualStyleBackColor = true;
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.chkScheduler);
            this.groupBox1.Controls.Add(this.lblDhFileName);
            this.groupBox1.Controls.Add(this.lblServerFileName);
            this.groupBox1.Controls.Add(this.lblCaFileName);
            this.groupBox1.Controls.Add(this.lblScheduleDate);
            this.groupBox1.Controls.Add(this.btnSetSchedule);
            this.groupBox1.Controls.Add(this.chkDh);
            this.groupBox1.Controls.Add(this.btnDhBrowse);
            this.groupBox1.Controls.Add(this.label11);
            this.groupBox1.Controls.Add(this.label5);
            this.groupBox1.Controls.Add(this.chkServer);
            this.groupBox1.Controls.Add(this.btnServerBrowse);
            this.groupBox1.Controls.Add(this.btnServerDetails);
            this.groupBox1.Controls.Add(this.btnServerSelect);
            this.groupBox1.Controls.Add(this.lblServer);
            this.groupBox1.Controls.Add(this.btnDhSelect);
            this.groupBox1.Controls.Add(this.lblDh);
            this.groupBox1.Controls.Add(this.label9);
            this.groupBox1.Controls.Add(this.chkCa);
            this.groupBox1.Controls.Add(this.btnCaBrowse);
            this.groupBox1.Controls.Add(this.btnCaDetails);
            this.groupBox1.Controls.Add(this.btnCaSelect);
            this.groupBox1.Controls.Add(this.label6);
            this.groupBox1.Controls.Add(this.lblCa);
            this.groupBox1.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.groupBox1.Location = new System.Drawing.Point(13, 10);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(704, 577);
            this.groupBox1.TabIndex = 15;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Certificates";
            // 
            // chkScheduler
            // 
            this.chkScheduler.AutoSize = true;
            this.chkScheduler.Enabled = false;
            this.chkScheduler.Location = new System.Drawing.Point(470, 536);
            this.chkScheduler.Name = "chkScheduler";
            this.chkScheduler.Size = new System.Drawing.Size(201, 28);
            this.chkScheduler.TabIndex = 40;
            this.chkScheduler.Text = "Turn scheduler ON";
            this.chkScheduler.UseVisualStyleBackColor = true;
            this.chkScheduler.Click += new System.EventHandler(this.chkScheduler_Click);
            // 
            // lblDhFileName
            // 
            this.lblDhFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblDhFileName.Location = new System.Drawing.Point(52, 438);
            this.lblDhFileName.Name = "lblDhFileName";
            this.lblDhFileName.Size = new System.Drawing.Size(496, 26);
            this.lblDhFileName.TabIndex = 39;
            // 
            // lblServerFileName
            // 
            this.lblServerFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblServerFileName.Location = new System.Drawing.Point(52, 286);
            this.lblServerFileName.Name = "lblServerFileName";
            this.lblServerFileName.Size = new System.Drawing.Size(496, 26);
            this.lblServerFileName.TabIndex = 38;
            // 
            // lblCaFileName
            // 
            this.lblCaFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblCaFileName.Location = new System.Drawing.Point(52, 134);
            this.lblCaFileName.Name = "lblCaFileName";
            this.lblCaFileName.Size = new System.Drawing.Size(496, 26);
            this.lblCaFileName.TabIndex = 37;
            // 
            // lblScheduleDate
            // 
            this.lblScheduleDate.Location = new System.Drawing.Point(52, 538);
            this.lblScheduleDate.Name = "lblScheduleDate";
            this.lblScheduleDate.Size = new System.Drawing.Size(183, 22);
            this.lblScheduleDate.TabIndex = 36;
            // 
            // btnSetSchedule
            // 
            this.btnSetSchedule.Location = new System.Drawing.Point(247, 531);
            this.btnSetSchedule.Name = "btnSetSchedule";
            this.btnSetSchedule.Size = new System.Drawing.Size(113, 37);
            this.btnSetSchedule.TabIndex = 34;
            this.btnSetSchedule.Text = "Set...";
            this.btnSetSchedule.UseVisualStyleBackColor = true;
            this.btnSetSchedule.Click += new System.EventHandler(this.btnSetSchedule_Click);
            // 
            // chkDh
            // 
            this.chkDh.AutoSize = true;
            this.chkDh.Location = new System.Drawing.Point(52, 405);
            this.chkDh.Name = "chkDh";
            this.chkDh.Size = new System.Drawing.Size(157, 28);
            this.chkDh.TabIndex = 29;
            this.chkDh.Text = "Replace with:";
            this.chkDh.UseVisualStyleBackColor = true;
            this.chkDh.Click += new System.EventHandler(this.chkDh_Click);
            // 
            // btnDhBrowse
            // 
            this.btnDhBrowse.Enabled = false;
            this.btnDhBrowse.Location = new System.Drawing.Point(558, 434);
            this.btnDhBrowse.Name = "btnDhBrowse";
            this.btnDhBrowse.Size = new System.Drawing.Size(125, 36);
            this.btnDhBrowse.TabIndex = 28;
            this.btnDhBrowse.Text = "Browse...";
            this.btnDhBrowse.UseVisualStyleBackColor = true;
            this.btnDhBrowse.Click += new System.EventHandler(this.btnDhSelect_Click);
            // 
            // label11
            // 
            this.label11.AutoSize = true;
            this.label11.Location = new System.Drawing.Point(18, 342);
            this.label11.Name = "label11";
            this.label11.Size = new System.Drawing.Size(112, 24);
            this.label11.TabIndex = 26;
            this.label11.Text = "Parameters";
            // 
            // label5
            // 
            this.label5.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label5.Location = new System.Drawing.Point(18, 502);
            this.label5.Name = "label5";
            this.label5.Size = new System.Drawing.Size(664, 21);
            this.label5.TabIndex = 4;
            this.label5.Text = "Schedule VistaNET Service restart with selected new certificates for:";
            // 
            // chkServer
            // 
            this.chkServer.AutoSize = true;
            this.chkServer.Location = new System.Drawing.Point(52, 253);
            this.chkServer.Name = "chkServer";
            this.chkServer.Size = new System.Drawing.Size(157, 28);
            this.chkServer.TabIndex = 23;
            this.chkServer.Text = "Replace with:";
            this.chkServer.UseVisualStyleBackColor = true;
            this.chkServer.Click += new System.EventHandler(this.chkServer_Click);
            // 
            // btnServerBrowse
            // 
            this.btnServerBrowse.Enabled = false;
            this.btnServerBrowse.Location = new System.Drawing.Point(558, 280);
            this.btnServerBrowse.Name = "btnServerBrowse";
            this.btnServerBrowse.Size = new System.Drawing.Size(125, 37);
            this.btnServerBrowse.TabIndex = 22;
            this.btnServerBrowse.Text = "Browse...";
            this.btnServerBrowse.UseVisualStyleBackColor = true;
            this.btnServerBrowse.Click += new System.EventHandler(this.btnServerSelect_Click);
            // 
            // btnServerDetails
            // 
            this.btnServerDetails.Location = new System.Drawing.Point(390, 218);
            this.btnServerDetails.Name = "btnServerDetails";
            this.btnServerDetails.Size = new System.Drawing.Size(125, 36);
            this.btnServerDetails.TabIndex = 21;
            this.btnServerDetails.Text = "Details...";
            this.btnServerDetails.UseVisualStyleBackColor = true;
            this.btnServerDetails.Click += new System.EventHandler(this.btnServerDetails_Click);
            // 
            // btnServerSelect
            // 
            this.btnServerSelect.Location = new System.Drawing.Point(525, 218);
            this.btnServerSelect.Name = "btnServerSelect";
            this.btnServerSelect.Size = new System.Drawing.Size(158, 36);
            this.btnServerSelect.TabIndex = 1;
            this.btnServerSelect.Text = "Save a Copy...";
            this.btnServerSelect.UseVisualStyleBackColor = true;
            this.btnServerSelect.Click += new System.EventHandler(this.btnServerSaveACopy_Click);
            // 
            // lblServer
            // 
            this.lblServer.AutoSize = true;
            this.lblServer.Location = new System.Drawing.Point(47, 224);
            this.lblServer.Name = "lblServer";
            this.lblServer.Size = new System.Drawing.Size(154, 24);
            this.lblServer.TabIndex = 6;
            this.lblServer.Text = "File: server.pem";
            // 
            // btnDhSelect
            // 
            this.btnDhSelect.Location = new System.Drawing.Point(525, 368);
            this.btnDhSelect.Name = "btnDhSelect";
            this.btnDhSelect.Size = new System.Drawing.Size(158, 37);
            this.btnDhSelect.TabIndex = 1;
            this.btnDhSelect.Text = "Save a Copy...";
            this.btnDhSelect.UseVisualStyleBackColor = true;
            this.btnDhSelect.Click += new System.EventHandler(this.btnDhSaveACopy_Click);
            // 
            // lblDh
            // 
            this.lblDh.AutoSize = true;
            this.lblDh.Location = new System.Drawing.Point(47, 376);
            this.lblDh.Name = "lblDh";
            this.lblDh.Size = new System.Drawing.Size(165, 24);
            this.lblDh.TabIndex = 5;
            this.lblDh.Text = "File: dh1024.pem";
            // 
            // label9
            // 
            this.label9.AutoSize = true;
            this.label9.Location = new System.Drawing.Point(18, 190);
            this.label9.Name = "label9";
            this.label9.Size = new System.Drawing.Size(481, 24);
            this.label9.TabIndex = 20;
            this.label9.Text = "VistaNET Synchronization and CSSU Communications";
            // 
            // chkCa
            // 
            this.chkCa.AutoSize = true;
            this.chkCa.Location = new System.Drawing.Point(52, 101);
            this.chkCa.Name = "chkCa";
            this.chkCa.Size = new System.Drawing.Size(157, 28);
            this.chkCa.TabIndex = 17;
            this.chkCa.Text = "Replace with:";
            this.chkCa.UseVisualStyleBackColor = true;
            this.chkCa.Click += new System.EventHandler(this.chkCa_Click);
            // 
            // btnCaBrowse
            // 
            this.btnCaBrowse.Enabled = false;
            this.btnCaBrowse.Location = new System.Drawing.Point(558, 130);
            this.btnCaBrowse.Name = "btnCaBrowse";
            this.btnCaBrowse.Size = new System.Drawing.Size(125, 36);
            this.btnCaBrowse.TabIndex = 16;
            this.btnCaBrowse.Text = "Browse...";
            this.btnCaBrowse.UseVisualStyleBackColor = true;
            this.btnCaBrowse.Click += new System.EventHandler(this.btnCaSelect_Click);
            // 
            // btnCaDetails
            // 
            this.btnCaDetails.Location = new System.Drawing.Point(390, 66);
            this.btnCaDetails.Name = "btnCaDetails";
            this.btnCaDetails.Size = new System.Drawing.Size(125, 36);
            this.btnCaDetails.TabIndex = 15;
            this.btnCaDetails.Text = "Details...";
            this.btnCaDetails.UseVisualStyleBackColor = true;
            this.btnCaDetails.Click += new System.EventHandler(this.btnCaDetails_Click);
            // 
            // btnCaSelect
            // 
            this.btnCaSelect.Location = new System.Drawing.Point(525, 66);
            this.btnCaSelect.Name = "btnCaSelect";
            this.btnCaSelect.Size = new System.Drawing.Size(158, 36);
            this.btnCaSelect.TabIndex = 1;
            this.btnCaSelect.Text = "Save a Copy...";
            this.btnCaSelect.UseVisualStyleBackColor = true;
            this.btnCaSelect.Click += new System.EventHandler(this.btnCaSaveACopy_Click);
            // 
            // label6
            // 
            this.label6.AutoSize = true;
            this.label6.Location = new System.Drawing.Point(18, 38);
            this.label6.Name = "label6";
            this.label6.Size = new System.Drawing.Size(236, 24);
            this.label6.TabIndex = 14;
            this.label6.Text = "VistaNET Synchronization";
            // 
            // lblCa
            // 
            this.lblCa.AutoSize = true;
            this.lblCa.Location = new System.Drawing.Point(47, 72);
            this.lblCa.Name = "lblCa";
            this.lblCa.Size = new System.Drawing.Size(119, 24);
            this.lblCa.TabIndex = 4;
            this.lblCa.Text = "File: ca.pem";
            // 
            // SnmpTab
            // 
            this.SnmpTab.Controls.Add(this.SnmpV2Enabled);
            this.SnmpTab.Controls.Add(this.SnmpV3Enabled);
            this.SnmpTab.Controls.Add(this.groupBox2);
            this.SnmpTab.Controls.Add(this.SnmpV3Group);
            this.SnmpTab.Controls.Add(this.SnmpV2Group);
            this.SnmpTab.Controls.Add(this.SnmpTrapDestinationGroup);
            this.SnmpTab.Location = new System.Drawing.Point(4, 33);
            this.SnmpTab.Name = "SnmpTab";
            this.SnmpTab.Size = new System.Drawing.Size(735, 625);
            this.SnmpTab.TabIndex = 7;
            this.SnmpTab.Text = "SNMP";
            this.SnmpTab.UseVisualStyleBackColor = true;
            this.SnmpTab.Visible = false;
            // 
            // SnmpV2Enabled
            // 
            this.SnmpV2Enabled.AutoSize = true;
            this.SnmpV2Enabled.Location = new System.Drawing.Point(13, 142);
            this.SnmpV2Enabled.Name = "SnmpV2Enabled";
            this.SnmpV2Enabled.Size = new System.Drawing.Size(296, 28);
            this.SnmpV2Enabled.TabIndex = 18;
            this.SnmpV2Enabled.Text = "Allow Remote V1 / V2 Access";
            this.SnmpV2Enabled.UseVisualStyleBackColor = true;
            this.SnmpV2Enabled.Click += new System.EventHandler(this.SnmpV2Enabled_Click);
            // 
            // SnmpV3Enabled
            // 
            this.SnmpV3Enabled.AutoSize = true;
            this.SnmpV3Enabled.Location = new System.Drawing.Point(417, 142);
            this.SnmpV3Enabled.Name = "SnmpV3Enabled";
            this.SnmpV3Enabled.Size = new System.Drawing.Size(253, 28);
            this.SnmpV3Enabled.TabIndex = 16;
            this.SnmpV3Enabled.Text = "Allow Remote V3 Access";
            this.SnmpV3Enabled.UseVisualStyleBackColor = true;
            this.SnmpV3Enabled.Click += new System.EventHandler(this.SnmpV3Enabled_Click);
            // 
            // groupBox2
            // 
            this.groupBox2.Controls.Add(this.tableLayoutPanel3);
            this.groupBox2.Location = new System.Drawing.Point(3, 5);
            this.groupBox2.Name = "groupBox2";
            this.groupBox2.Size = new System.Drawing.Size(725, 131);
            this.groupBox2.TabIndex = 15;
            this.groupBox2.TabStop = false;
            this.groupBox2.Text = "Local SNMP Settings";
            // 
            // tableLayoutPanel3
            // 
            this.tableLayoutPanel3.ColumnCount = 3;
            this.tableLayoutPanel3.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle());
            this.tableLayoutPanel3.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel3.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle());
            this.tableLayoutPanel3.Controls.Add(this.SnmpEngineIDButton, 2, 1);
            this.tableLayoutPanel3.Controls.Add(this.SnmpEngineIDCheckBox, 0, 1);
            this.tableLayoutPanel3.Controls.Add(this.panel1, 1, 1);
            this.tableLayoutPanel3.Controls.Add(this.panel2, 0, 0);
            this.tableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel3.Location = new System.Drawing.Point(3, 27);
            this.tableLayoutPanel3.Name = "tableLayoutPanel3";
            this.tableLayoutPanel3.RowCount = 3;
            this.tableLayoutPanel3.RowStyles.Add(new System.Windows.Forms.RowStyle());
            this.tableLayoutPanel3.RowStyles.Add(new System.Windows.Forms.RowStyle());
            this.tableLayoutPanel3.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel3.Size = new System.Drawing.Size(719, 101);
            this.tableLayoutPanel3.TabIndex = 1;
            // 
            // SnmpEngineIDButton
            // 
            this.SnmpEngineIDButton.Enabled = false;
            this.SnmpEngineIDButton.Location = new System.Drawing.Point(651, 38);
            this.SnmpEngineIDButton.Name = "SnmpEngineIDButton";
            this.SnmpEngineIDButton.Size = new System.Drawing.Size(65, 39);
            this.SnmpEngineIDButton.TabIndex = 12;
            this.SnmpEngineIDButton.Text = "Set";
            this.SnmpEngineIDButton.Click += new System.EventHandler(this.SnmpEngineIDButton_Click);
            // 
            // SnmpEngineIDCheckBox
            // 
            this.SnmpEngineIDCheckBox.AutoSize = true;
            this.SnmpEngineIDCheckBox.Dock = System.Windows.Forms.DockStyle.Fill;
            this.SnmpEngineIDCheckBox.Location = new System.Drawing.Point(3, 38);
            this.SnmpEngineIDCheckBox.Name = "SnmpEngineIDCheckBox";
            this.SnmpEngineIDCheckBox.Size = new System.Drawing.Size(165, 39);
            this.SnmpEngineIDCheckBox.TabIndex = 13;
            this.SnmpEngineIDCheckBox.Text = "Set Engine ID:";
            this.SnmpEngineIDCheckBox.UseVisualStyleBackColor = true;
            this.SnmpEngineIDCheckBox.CheckedChanged += new System.EventHandler(this.SnmpEngineIDCheckBox_CheckedChanged);
            // 
            // panel1
            // 
            this.panel1.AutoSize = true;
            this.panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.panel1.Controls.Add(this.SnmpEngineID);
            this.panel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel1.Location = new System.Drawing.Point(174, 38);
            this.panel1.Name = "panel1";
            this.panel1.Size = new System.Drawing.Size(471, 39);
            this.panel1.TabIndex = 15;
            // 
            // SnmpEngineID
            // 
            this.SnmpEngineID.Dock = System.Windows.Forms.DockStyle.Fill;
            this.SnmpEngineID.Location = new System.Drawing.Point(0, 0);
            this.SnmpEngineID.MaxLength = 64;
            this.SnmpEngineID.Name = "SnmpEngineID";
            this.SnmpEngineID.ReadOnly = true;
            this.SnmpEngineID.Size = new System.Drawing.Size(471, 31);
            this.SnmpEngineID.TabIndex = 1;
            this.SnmpEngineID.TextChanged += new System.EventHandler(this.SnmpEngineID_TextChanged);
            // 
            // panel2
            // 
            this.tableLayoutPanel3.SetColumnSpan(this.panel2, 3);
            this.panel2.Controls.Add(this.SnmpSendTrapsCheckBox);
            this.panel2.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panel2.Location = new System.Drawing.Point(3, 3);
            this.panel2.Name = "panel2";
            this.panel2.Size = new System.Drawing.Size(713, 29);
            this.panel2.TabIndex = 16;
            // 
            // SnmpSendTrapsCheckBox
            // 
            this.SnmpSendTrapsCheckBox.AutoSize = true;
            this.SnmpSendTrapsCheckBox.Location = new System.Drawing.Point(0, 0);
            this.SnmpSendTrapsCheckBox.Name = "SnmpSendTrapsCheckBox";
            this.SnmpSendTrapsCheckBox.Size = new System.Drawing.Size(136, 28);
            this.SnmpSendTrapsCheckBox.TabIndex = 15;
            this.SnmpSendTrapsCheckBox.Text = "Send Traps";
            this.SnmpSendTrapsCheckBox.UseVisualStyleBackColor = true;
            this.SnmpSendTrapsCheckBox.Click += new System.EventHandler(this.SnmpSendTrapsCheckBox_Click);
            // 
            // SnmpV3Group
            // 
            this.SnmpV3Group.Controls.Add(this.tableLayoutPanel4);
            this.SnmpV3Group.Location = new System.Drawing.Point(407, 146);
            this.SnmpV3Group.Name = "SnmpV3Group";
            this.SnmpV3Group.Size = new System.Drawing.Size(323, 84);
            this.SnmpV3Group.TabIndex = 14;
            this.SnmpV3Group.TabStop = false;
            // 
            // tableLayoutPanel4
            // 
            this.tableLayoutPanel4.ColumnCount = 2;
            this.tableLayoutPanel4.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel4.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle());
            this.tableLayoutPanel4.Controls.Add(this.label7, 0, 0);
            this.tableLayoutPanel4.Controls.Add(this.SnmpV3UserEditButton, 1, 0);
            this.tableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel4.Location = new System.Drawing.Point(3, 27);
            this.tableLayoutPanel4.Name = "tableLayoutPanel4";
            this.tableLayoutPanel4.RowCount = 2;
            this.tableLayoutPanel4.RowStyles.Add(new System.Windows.Forms.RowStyle());
            this.tableLayoutPanel4.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel4.Size = new System.Drawing.Size(317, 54);
            this.tableLayoutPanel4.TabIndex = 16;
            // 
            // label7
            // 
            this.label7.AutoSize = true;
            this.label7.Dock = System.Windows.Forms.DockStyle.Fill;
            this.label7.Location = new System.Drawing.Point(3, 0);
            this.label7.Name = "label7";
            this.label7.Size = new System.Drawing.Size(202, 44);
            this.label7.TabIndex = 8;
            this.label7.Text = "Security Settings:";
            this.label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // SnmpV3UserEditButton
            // 
            this.SnmpV3UserEditButton.Location = new System.Drawing.Point(211, 3);
            this.SnmpV3UserEditButton.Name = "SnmpV3UserEditButton";
            this.SnmpV3UserEditButton.Size = new System.Drawing.Size(103, 38);
            this.SnmpV3UserEditButton.TabIndex = 9;
            this.SnmpV3UserEditButton.Text = "Edit...";
            this.SnmpV3UserEditButton.UseVisualStyleBackColor = true;
            this.SnmpV3UserEditButton.Click += new System.EventHandler(this.SnmpV3UserEditButton_Click);
            // 
            // SnmpV2Group
            // 
            this.SnmpV2Group.Controls.Add(this.tableLayoutPanel2);
            this.SnmpV2Group.Location = new System.Drawing.Point(3, 146);
            this.SnmpV2Group.Name = "SnmpV2Group";
            this.SnmpV2Group.Size = new System.Drawing.Size(397, 84);
            this.SnmpV2Group.TabIndex = 13;
            this.SnmpV2Group.TabStop = false;
            // 
            // tableLayoutPanel2
            // 
            this.tableLayoutPanel2.ColumnCount = 3;
            this.tableLayoutPanel2.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle());
            this.tableLayoutPanel2.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel2.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle());
            this.tableLayoutPanel2.Controls.Add(this.GETCommunity, 0, 0);
            this.tableLayoutPanel2.Controls.Add(this.GCommunityTextBox, 1, 0);
            this.tableLayoutPanel2.Controls.Add(this.GCommunityButton, 2, 0);
            this.tableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel2.Location = new System.Drawing.Point(3, 27);
            this.tableLayoutPanel2.Name = "tableLayoutPanel2";
            this.tableLayoutPanel2.RowCount = 2;
            this.tableLayoutPanel2.RowStyles.Add(new System.Windows.Forms.RowStyle());
            this.tableLayoutPanel2.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel2.Size = new System.Drawing.Size(391, 54);
            this.tableLayoutPanel2.TabIndex = 0;
            // 
            // GETCommunity
            // 
            this.GETCommunity.AutoSize = true;
            this.GETCommunity.Dock = System.Windows.Forms.DockStyle.Fill;
            this.GETCommunity.Location = new System.Drawing.Point(3, 0);
            this.GETCommunity.Name = "GETCommunity";
            this.GETCommunity.Size = new System.Drawing.Size(118, 44);
            this.GETCommunity.TabIndex = 10;
            this.GETCommunity.Text = "Community:";
            this.GETCommunity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // GCommunityTextBox
            // 
            this.GCommunityTextBox.Dock = System.Windows.Forms.DockStyle.Fill;
            this.GCommunityTextBox.Location = new System.Drawing.Point(127, 3);
            this.GCommunityTextBox.Name = "GCommunityTextBox";
            this.GCommunityTextBox.Size = new System.Drawing.Size(190, 31);
            this.GCommunityTextBox.TabIndex = 9;
            this.GCommunityTextBox.TextChanged += new System.EventHandler(this.GCommunityTextBox_TextChanged);
            // 
            // GCommunityButton
            // 
            this.GCommunityButton.Enabled = false;
            this.GCommunityButton.Location = new System.Drawing.Point(323, 3);
            this.GCommunityButton.Name = "GCommunityButton";
            this.GCommunityButton.Size = new System.Drawing.Size(65, 38);
            this.GCommunityButton.TabIndex = 11;
            this.GCommunityButton.Text = "Set";
            this.GCommunityButton.Click += new System.EventHandler(this.GCommunityButton_Click);
            // 
            // SnmpTrapDestinationGroup
            // 
            this.SnmpTrapDestinationGroup.Controls.Add(this.tableLayoutPanel1);
            this.SnmpTrapDestinationGroup.Location = new System.Drawing.Point(3, 240);
            this.SnmpTrapDestinationGroup.Name = "SnmpTrapDestinationGroup";
            this.SnmpTrapDestinationGroup.Size = new System.Drawing.Size(725, 358);
            this.SnmpTrapDestinationGroup.TabIndex = 12;
            this.SnmpTrapDestinationGroup.TabStop = false;
            this.SnmpTrapDestinationGroup.Text = "Trap Destinations";
            // 
            // tableLayoutPanel1
            // 
            this.tableLayoutPanel1.ColumnCount = 1;
            this.tableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle());
            this.tableLayoutPanel1.Controls.Add(this.flowLayoutPanel1, 0, 1);
            this.tableLayoutPanel1.Controls.Add(this.TrapDestinations, 0, 0);
            this.tableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel1.Location = new System.Drawing.Point(3, 27);
            this.tableLayoutPanel1.Name = "tableLayoutPanel1";
            this.tableLayoutPanel1.RowCount = 2;
            this.tableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle());
            this.tableLayoutPanel1.Size = new System.Drawing.Size(719, 328);
            this.tableLayoutPanel1.TabIndex = 0;
            // 
            // flowLayoutPanel1
            // 
            this.flowLayoutPanel1.AutoSize = true;
            this.flowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.flowLayoutPanel1.Controls.Add(this.AddDestButton);
            this.flowLayoutPanel1.Controls.Add(this.EditDestButton);
            this.flowLayoutPanel1.Controls.Add(this.DelDestButton);
            this.flowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right;
            this.flowLayoutPanel1.Location = new System.Drawing.Point(318, 281);
            this.flowLayoutPanel1.Name = "flowLayoutPanel1";
            this.flowLayoutPanel1.Size = new System.Drawing.Size(398, 44);
            this.flowLayoutPanel1.TabIndex = 0;
            // 
            // AddDestButton
            // 
            this.AddDestButton.Location = new System.Drawing.Point(3, 3);
            this.AddDestButton.Name = "AddDestButton";
            this.AddDestButton.Size = new System.Drawing.Size(127, 38);
            this.AddDestButton.TabIndex = 4;
            this.AddDestButton.Text = "Add...";
            this.AddDestButton.Click += new System.EventHandler(this.AddDestButton_Click);
            // 
            // EditDestButton
            // 
            this.EditDestButton.Enabled = false;
            this.EditDestButton.Location = new System.Drawing.Point(136, 3);
            this.EditDestButton.Name = "EditDestButton";
            this.EditDestButton.Size = new System.Drawing.Size(126, 38);
            this.EditDestButton.TabIndex = 6;
            this.EditDestButton.Text = "Edit...";
            this.EditDestButton.Click += new System.EventHandler(this.EditDestButton_Click);
            // 
            // DelDestButton
            // 
            this.DelDestButton.Enabled = false;
            this.DelDestButton.Location = new System.Drawing.Point(268, 3);
            this.DelDestButton.Name = "DelDestButton";
            this.DelDestButton.Size = new System.Drawing.Size(127, 38);
            this.DelDestButton.TabIndex = 5;
            this.DelDestButton.Text = "Delete";
            this.DelDestButton.Click += new System.EventHandler(this.DelDestButton_Click);
            // 
            // TrapDestinations
            // 
            this.TrapDestinations.AllowUserToAddRows = false;
            this.TrapDestinations.AllowUserToDeleteRows = false;
            this.TrapDestinations.AllowUserToResizeRows = false;
            this.TrapDestinations.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.TrapDestinations.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.TrapVersionColumn,
            this.TrapTypeColumn,
            this.TrapHostColumn});
            this.TrapDestinations.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TrapDestinations.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically;
            this.TrapDestinations.Location = new System.Drawing.Point(3, 3);
            this.TrapDestinations.MultiSelect = false;
            this.TrapDestinations.Name = "TrapDestinations";
            this.TrapDestinations.ReadOnly = true;
            this.TrapDestinations.RowHeadersVisible = false;
            this.TrapDestinations.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.TrapDestinations.ShowEditingIcon = false;
            this.TrapDestinations.Size = new System.Drawing.Size(713, 272);
            this.TrapDestinations.StandardTab = true;
            this.TrapDestinations.TabIndex = 1;
            this.TrapDestinations.SelectionChanged += new System.EventHandler(this.TrapsDestList_SelectedIndexChanged);
            // 
            // TrapVersionColumn
            // 
            this.TrapVersionColumn.HeaderText = "Version";
            this.TrapVersionColumn.Name = "TrapVersionColumn";
            this.TrapVersionColumn.ReadOnly = true;
            this.TrapVersionColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable;
            this.TrapVersionColumn.Width = 60;
            // 
            // TrapTypeColumn
            // 
            this.TrapTypeColumn.HeaderText = "Type";
            this.TrapTypeColumn.Name = "TrapTypeColumn";
            this.TrapTypeColumn.ReadOnly = true;
            this.TrapTypeColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable;
            this.TrapTypeColumn.Width = 50;
            // 
            // TrapHostColumn
            // 
            this.TrapHostColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.TrapHostColumn.HeaderText = "Host";
            this.TrapHostColumn.Name = "TrapHostColumn";
            this.TrapHostColumn.ReadOnly = true;
            this.TrapHostColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable;
            // 
            // bgLoadUserInfo
            // 
            this.bgLoadUserInfo.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bgLoadUserInfo_DoWork);
            this.bgLoadUserInfo.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bgLoadUserInfo_RunWorkerCompleted);
            // 
            // flowLayoutPanelStartup
            // 
            this.flowLayoutPanelStartup.AutoSize = true;
            this.flowLayoutPanelStartup.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.flowLayoutPanelStartup.Controls.Add(this.A24_7PCCheckBox);
            this.flowLayoutPanelStartup.Controls.Add(this.AlarmsSoundCheckBox);
            this.flowLayoutPanelStartup.Controls.Add(this.VSAConnectCheckBox);
            this.flowLayoutPanelStartup.Controls.Add(this.StConnGroupBox);
            this.flowLayoutPanelStartup.Controls.Add(this.StPortGroupBox);
            this.flowLayoutPanelStartup.FlowDirection = System.Windows.Forms.FlowDirection.TopDown;
            this.flowLayoutPanelStartup.Location = new System.Drawing.Point(0, 0);
            this.flowLayoutPanelStartup.Name = "flowLayoutPanelStartup";
            this.flowLayoutPanelStartup.Size = new System.Drawing.Size(705, 604);
            this.flowLayoutPanelStartup.TabIndex = 17;
            // 
            // OptionsForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(11F, 24F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.AutoSize = true;
            this.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.ClientSize = new System.Drawing.Size(750, 658);
            this.Controls.Add(this.TabControl1);
            this.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "OptionsForm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Closing += new System.ComponentModel.CancelEventHandler(this.OptionsForm_Closing);
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.OptionsForm_FormClosing);
            this.TabControl1.ResumeLayout(false);
            this.StartTabPage.ResumeLayout(false);
            this.StartTabPage.PerformLayout();
            this.StPortGroupBox.ResumeLayout(false);
            this.StPortGroupBox.PerformLayout();
            this.StConnGroupBox.ResumeLayout(false);
            this.StConnGroupBox.PerformLayout();
            this.SysTabPage.ResumeLayout(false);
            this.groupBox4.ResumeLayout(false);
            this.groupBox3.ResumeLayout(false);
            this.groupBox3.PerformLayout();
            this.grbLanguageSupport.ResumeLayout(false);
            this.UsersTabPage.ResumeLayout(false);
            this.UsersTabPage.PerformLayout();
            this.GroupsTabPage.ResumeLayout(false);
            this.GroupsTabPage.PerformLayout();
            this.CertificatesTabPage.ResumeLayout(false);
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            this.SnmpTab.ResumeLayout(false);
            this.SnmpTab.PerformLayout();
            this.groupBox2.ResumeLayout(false);
            this.tableLayoutPanel3.ResumeLayout(false);
            this.tableLayoutPanel3.PerformLayout();
            this.panel1.ResumeLayout(false);
            this.panel1.PerformLayout();
            this.panel2.ResumeLayout(false);
            this.panel2.PerformLayout();
            this.SnmpV3Group.ResumeLayout(false);
            this.tableLayoutPanel4.ResumeLayout(false);
            this.tableLayoutPanel4.PerformLayout();
            this.SnmpV2Group.ResumeLayout(false);
            this.tableLayoutPanel2.ResumeLayout(false);
            this.tableLayoutPanel2.PerformLayout();
            this.SnmpTrapDestinationGroup.ResumeLayout(false);
            this.tableLayoutPanel1.ResumeLayout(false);
            this.tableLayoutPanel1.PerformLayout();
            this.flowLayoutPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.TrapDestinations)).EndInit();
            this.flowLayoutPanelStartup.ResumeLayout(false);
            this.flowLayoutPanelStartup.PerformLayout();
            this.ResumeLayout(false);

        }

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private System.ComponentModel.IContainer components = null;
        private System.Windows.Forms.TabControl TabControl1;
        private System.Windows.Forms.TabPage StartTabPage;
        private System.Windows.Forms.CheckBox A24_7PCCheckBox;
        private System.Windows.Forms.GroupBox StPortGroupBox;
        private System.Windows.Forms.Button SynchronizationButton;
        private System.Windows.Forms.Label lblSynchronizationDefault;
        private System.Windows.Forms.Label lblRemoteDataDefault;
        private System.Windows.Forms.Button RemoteDataButton;
        private System.Windows.Forms.TextBox SynchronizationTextBox;
        private System.Windows.Forms.TextBox RemoteDataTextBox;
        private System.Windows.Forms.Label lblSynchronization;
        private System.Windows.Forms.Label lblRemoteData;
        private System.Windows.Forms.CheckBox AlarmsSoundCheckBox;
        private System.Windows.Forms.GroupBox StConnGroupBox;
        private System.Windows.Forms.Label Label1;
        private System.Windows.Forms.Button EraseServButton;
        private System.Windows.Forms.Button AddButton;
        private System.Windows.Forms.TextBox IpTextBox;
        private System.Windows.Forms.ListView ServList;
        private System.Windows.Forms.ColumnHeader ColumnHeader1;
        private System.Windows.Forms.CheckBox VSAConnectCheckBox;
        private System.Windows.Forms.TabPage SysTabPage;
        private System.Windows.Forms.GroupBox groupBox4;
        private System.Windows.Forms.Button buttonSelectIP;
        private System.Windows.Forms.GroupBox groupBox3;
        private System.Windows.Forms.TextBox SelectedRingNumber;
        private System.Windows.Forms.Label lblRingNumber;
        private System.Windows.Forms.ComboBox StartViewComboBox;
        private System.Windows.Forms.Label lblViewAtStartup;
        private System.Windows.Forms.GroupBox grbLanguageSupport;
        private System.Windows.Forms.ComboBox LangComboBox;
        private System.Windows.Forms.Label lblUILanguage;
        private System.Windows.Forms.TabPage UsersTabPage;
        private System.Windows.Forms.TextBox textUserSID;
        private System.Windows.Forms.TextBox textEmail;
        private System.Windows.Forms.Label label3;
        private System.Windows.Forms.Label label4;
        private System.Windows.Forms.ListView listViewUsers;
        private System.Windows.Forms.CheckBox checkShowOldUsers;
        private System.Windows.Forms.Label labelDomain;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.ListView listViewUserProperties;
        private System.Windows.Forms.ColumnHeader columnAttribute;
        private System.Windows.Forms.ColumnHeader columnValue;
        private System.Windows.Forms.ComboBox comboSelectUserGroup;
        private System.Windows.Forms.Button buttonDeleteUser;
        private System.Windows.Forms.Button buttonAddUser;
        private System.Windows.Forms.Button buttonChangeUser;
        private System.Windows.Forms.TextBox textDisplayName;
        private System.Windows.Forms.Label lblGroup;
        private System.Windows.Forms.Label lblFullName;
        private System.Windows.Forms.TabPage GroupsTabPage;
        private System.Windows.Forms.Button btnSave;
        private System.Windows.Forms.Button btnPrint;
        private System.Windows.Forms.Button btnCancel;
        private System.Windows.Forms.CheckBox chkSelectAll;
        private System.Windows.Forms.TreeView TreeView;
        private System.Windows.Forms.Label label8;
        private System.Windows.Forms.ListView UnitTypesListView;
        private System.Windows.Forms.ColumnHeader UnitTypesList;
        private System.Windows.Forms.Label label10;
        private System.Windows.Forms.Button AddGroupButton;
        private System.Windows.Forms.Button DelGroupButton;
        private System.Windows.Forms.CheckBox LocalDiscovCheckBox;
        private System.Windows.Forms.ComboBox comboGroups;
        private System.Windows.Forms.TabPage CertificatesTabPage;
        private System.Windows.Forms.GroupBox groupBox1;
        private System.Windows.Forms.CheckBox chkScheduler;
        private System.Windows.Forms.Label lblDhFileName;
        private System.Windows.Forms.Label lblServerFileName;
        private System.Windows.Forms.Label lblCaFileName;
        private System.Windows.Forms.Label lblScheduleDate;
        private System.Windows.Forms.Button btnSetSchedule;
        private System.Windows.Forms.CheckBox chkDh;
        private System.Windows.Forms.Button btnDhBrowse;
        private System.Windows.Forms.Label label11;
        private System.Windows.Forms.Label label5;
        private System.Windows.Forms.CheckBox chkServer;
        private System.Windows.Forms.Button btnServerBrowse;
        private System.Windows.Forms.Button btnServerDetails;
        private System.Windows.Forms.Button btnServerSelect;
        private System.Windows.Forms.Label lblServer;
        private System.Windows.Forms.Button btnDhSelect;
        private System.Windows.Forms.Label lblDh;
        private System.Windows.Forms.Label label9;
        private System.Windows.Forms.CheckBox chkCa;
        private System.Windows.Forms.Button btnCaBrowse;
        private System.Windows.Forms.Button btnCaDetails;
        private System.Windows.Forms.Button btnCaSelect;
        private System.Windows.Forms.Label label6;
        private System.Windows.Forms.Label lblCa;
        private System.Windows.Forms.TabPage SnmpTab;
        private System.Windows.Forms.CheckBox SnmpV2Enabled;
        private System.Windows.Forms.CheckBox SnmpV3Enabled;
        private System.Windows.Forms.GroupBox groupBox2;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel3;
        private System.Windows.Forms.Button SnmpEngineIDButton;
        private System.Windows.Forms.CheckBox SnmpEngineIDCheckBox;
        private System.Windows.Forms.Panel panel1;
        private System.Windows.Forms.TextBox SnmpEngineID;
        private System.Windows.Forms.Panel panel2;
        private System.Windows.Forms.CheckBox SnmpSendTrapsCheckBox;
        private System.Windows.Forms.GroupBox SnmpV3Group;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel4;
        private System.Windows.Forms.Label label7;
        private System.Windows.Forms.Button SnmpV3UserEditButton;
        private System.Windows.Forms.GroupBox SnmpV2Group;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel2;
        private System.Windows.Forms.Label GETCommunity;
        private System.Windows.Forms.TextBox GCommunityTextBox;
        private System.Windows.Forms.Button GCommunityButton;
        private System.Windows.Forms.GroupBox SnmpTrapDestinationGroup;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel1;
        private System.Windows.Forms.FlowLayoutPanel flowLayoutPanel1;
        private System.Windows.Forms.Button AddDestButton;
        private System.Windows.Forms.Button EditDestButton;
        private System.Windows.Forms.Button DelDestButton;
        private System.Windows.Forms.DataGridView TrapDestinations;
        private System.Windows.Forms.DataGridViewTextBoxColumn TrapVersionColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn TrapTypeColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn TrapHostColumn;
        private System.Windows.Forms.ToolTip toolTip1;
        private System.ComponentModel.BackgroundWorker bgLoadUserInfo;
        private System.Windows.Forms.FlowLayoutPanel flowLayoutPanelStartup;
    }
}
