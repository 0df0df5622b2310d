Partial Class SERV2S
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabStatus = New System.Windows.Forms.TabPage()
        Me.grbDateTime = New System.Windows.Forms.GroupBox()
        Me.NTPSource = New valrevexLabel()
        Me.lblNtpSource = New System.Windows.Forms.Label()
        Me.LocalTime = New valrevexTextBox()
        Me.LocalDate = New valrevexTextBox()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.grbStatusServiceUnit = New System.Windows.Forms.GroupBox()
        Me.SecondaryRadius = New valrevexLabel()
        Me.PrimaryRadius = New valrevexLabel()
        Me.lblRadiusStatus = New valrevexHeader()
        Me.SyncStatus = New valrevexLabel()
        Me.lblSecurityConfig = New valrevexHeader()
        Me.AckButton = New valrevexCheckBox()
        Me.ModemLockout = New valrevexLabel()
        Me.ValrevexLabel1 = New valrevexLabel()
        Me.SentinelAlarm = New valrevexLabel()
        Me.ValrevexHeader1 = New valrevexHeader()
        Me.lblSentinelAlarm = New valrevexHeader()
        Me.lblUnitStatus = New valrevexHeader()
        Me.VoltRef = New valrevexLabel()
        Me.UnitTemperature = New valrevexLabel()
        Me.LocalStatus = New valrevexLabel()
        Me.lblVoltRef = New valrevexHeader()
        Me.lblLocalStatus = New valrevexHeader()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.grbStatusNode = New System.Windows.Forms.GroupBox()
        Me.lblBorder = New System.Windows.Forms.Label()
        Me.ShelfPower = New valrevexLabel()
        Me.lblShelfPower = New valrevexHeader()
        Me.ChanAlarmStatusRight = New valrevexLabel()
        Me.JIFAlarmStatusRight = New valrevexLabel()
        Me.JmuxAlarmStatusRight = New valrevexLabel()
        Me.SyncAlarmStatusRight = New valrevexLabel()
        Me.ChanAlarmStatusLeft = New valrevexLabel()
        Me.JIFAlarmStatusLeft = New valrevexLabel()
        Me.JmuxAlarmStatusLeft = New valrevexLabel()
        Me.SyncAlarmStatusLeft = New valrevexLabel()
        Me.lblRightNode = New System.Windows.Forms.Label()
        Me.lblLeftNode = New System.Windows.Forms.Label()
        Me.lblSyncAlarmStatus = New valrevexHeader()
        Me.lblJIFAlarmStatus = New valrevexHeader()
        Me.lblChanAlarmStatus = New valrevexHeader()
        Me.lblJmuxAlarmStatus = New valrevexHeader()
        Me.grbStatusNMS = New System.Windows.Forms.GroupBox()
        Me.ClearCountersButton = New valrevexCheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.NmsTab = New System.Windows.Forms.TabPage()
        Me.lblNmsTieS = New System.Windows.Forms.Label()
        Me.NmsTieSPacketRate = New valrevexLabel()
        Me.NmsTieSXmtPackets = New valrevexLabel()
        Me.NmsTieSPBOC = New valrevexLabel()
        Me.NmsTieSRcvErrors = New valrevexLabel()
        Me.NmsTieSRcvPackets = New valrevexLabel()
        Me.lblNmsTieM = New System.Windows.Forms.Label()
        Me.lblNmsRight = New System.Windows.Forms.Label()
        Me.lblNmsLeft = New System.Windows.Forms.Label()
        Me.NmsTieMPacketRate = New valrevexLabel()
        Me.NmsTieMXmtPackets = New valrevexLabel()
        Me.NmsTieMPBOC = New valrevexLabel()
        Me.NmsTieMRcvErrors = New valrevexLabel()
        Me.NmsTieMRcvPackets = New valrevexLabel()
        Me.NmsRightPacketRate = New valrevexLabel()
        Me.NmsRightXmtPackets = New valrevexLabel()
        Me.NmsRightPBOC = New valrevexLabel()
        Me.NmsRightRcvErrors = New valrevexLabel()
        Me.NmsRightRcvPackets = New valrevexLabel()
        Me.NmsLeftPacketRate = New valrevexLabel()
        Me.NmsLeftXmtPackets = New valrevexLabel()
        Me.NmsLeftPBOC = New valrevexLabel()
        Me.lblNmsRcvErrors = New valrevexHeader()
        Me.lblNmsPBOC = New valrevexHeader()
        Me.NmsLeftRcvErrors = New valrevexLabel()
        Me.lblNmsRcvPackets = New valrevexHeader()
        Me.lblNmsPacketRate = New valrevexHeader()
        Me.NmsLeftRcvPackets = New valrevexLabel()
        Me.lblNmsXmtPackets = New valrevexHeader()
        Me.MntTab = New System.Windows.Forms.TabPage()
        Me.lblMntTieS = New System.Windows.Forms.Label()
        Me.MntTieSPacketRate = New valrevexLabel()
        Me.MntTieSXmtPackets = New valrevexLabel()
        Me.MntTieSPBOC = New valrevexLabel()
        Me.MntTieSRcvErrors = New valrevexLabel()
        Me.MntTieSRcvPackets = New valrevexLabel()
        Me.lblMntTieM = New System.Windows.Forms.Label()
        Me.MntTieMPacketRate = New valrevexLabel()
        Me.MntTieMXmtPackets = New valrevexLabel()
        Me.MntTieMPBOC = New valrevexLabel()
        Me.MntTieMRcvErrors = New valrevexLabel()
        Me.MntTieMRcvPackets = New valrevexLabel()
        Me.lblMntRight = New System.Windows.Forms.Label()
        Me.lblMntLeft = New System.Windows.Forms.Label()
        Me.MntRightPacketRate = New valrevexLabel()
        Me.MntRightXmtPackets = New valrevexLabel()
        Me.MntRightPBOC = New valrevexLabel()
        Me.MntRightRcvErrors = New valrevexLabel()
        Me.MntRightRcvPackets = New valrevexLabel()
        Me.MntLeftPacketRate = New valrevexLabel()
        Me.MntLeftXmtPackets = New valrevexLabel()
        Me.MntLeftPBOC = New valrevexLabel()
        Me.lblMntRcvErrors = New valrevexHeader()
        Me.lblMntPBOC = New valrevexHeader()
        Me.MntLeftRcvErrors = New valrevexLabel()
        Me.lblMntRcvPackets = New valrevexHeader()
        Me.lblMntPacketRate = New valrevexHeader()
        Me.MntLeftRcvPackets = New valrevexLabel()
        Me.lblMntXmtPackets = New valrevexHeader()
        Me.TabSetup = New System.Windows.Forms.TabPage()
        Me.grbSecurityConfig = New System.Windows.Forms.GroupBox()
        Me.RetrieveConfig = New valrevexCheckBox()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.Building = New valrevexSpinBoxInt()
        Me.Latitude = New valrevexTextBox()
        Me.lblLatitude = New valrevexHeader()
        Me.Longitude = New valrevexTextBox()
        Me.lblLongitude = New valrevexHeader()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblBuilding = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.grbInputContacts = New System.Windows.Forms.GroupBox()
        Me.ACOButton1 = New valrevexCheckBox()
        Me.ACOButton4 = New valrevexCheckBox()
        Me.ACOButton2 = New valrevexCheckBox()
        Me.ACOButton3 = New valrevexCheckBox()
        Me.NMSAlert4 = New valrevexCheckBox()
        Me.Invert4 = New valrevexCheckBox()
        Me.DeclaredState4 = New valrevexLabel()
        Me.ExtInput4 = New valrevexLabel()
        Me.lblInputContact4 = New System.Windows.Forms.Label()
        Me.Alias4 = New valrevexTextBox()
        Me.NMSAlert3 = New valrevexCheckBox()
        Me.Invert3 = New valrevexCheckBox()
        Me.DeclaredState3 = New valrevexLabel()
        Me.ExtInput3 = New valrevexLabel()
        Me.lblInputContact3 = New System.Windows.Forms.Label()
        Me.Alias3 = New valrevexTextBox()
        Me.NMSAlert2 = New valrevexCheckBox()
        Me.Invert2 = New valrevexCheckBox()
        Me.DeclaredState2 = New valrevexLabel()
        Me.ExtInput2 = New valrevexLabel()
        Me.lblInputContact2 = New System.Windows.Forms.Label()
        Me.Alias2 = New valrevexTextBox()
        Me.lblInvert = New valrevexHeader()
        Me.lblNMSAlert = New valrevexHeader()
        Me.lblExtInput = New valrevexHeader()
        Me.lblAlias = New valrevexHeader()
        Me.NMSAlert1 = New valrevexCheckBox()
        Me.Invert1 = New valrevexCheckBox()
        Me.DeclaredState1 = New valrevexLabel()
        Me.ExtInput1 = New valrevexLabel()
        Me.lblInputContact1 = New System.Windows.Forms.Label()
        Me.Alias1 = New valrevexTextBox()
        Me.lblDeclaredState = New valrevexHeader()
        Me.grbSetupOverhead = New System.Windows.Forms.GroupBox()
        Me.grbLegacyOverheadSetup = New System.Windows.Forms.GroupBox()
        Me.OverheadAlloc = New valrevexOverheadAlloc()
        Me.OverheadAllocS = New valrevexOverheadAllocS()
        Me.grbSetupNode = New System.Windows.Forms.GroupBox()
        Me.SyncRight = New valrevexCheckBox()
        Me.JmuxRight = New valrevexCheckBox()
        Me.SyncLeft = New valrevexCheckBox()
        Me.JmuxLeft = New valrevexCheckBox()
        Me.grbSetupServiceUnit = New System.Windows.Forms.GroupBox()
        Me.NodeNameSNMP = New valrevexTextBox()
        Me.OpticRate = New valrevexComboBox()
        Me.SentinelMode = New valrevexComboBox()
        Me.lblOpticRate = New valrevexHeader()
        Me.lblSentinelMode = New valrevexHeader()
        Me.MaxHops = New valrevexSpinBoxInt()
        Me.Ring = New valrevexSpinBoxInt()
        Me.Node = New valrevexSpinBoxInt()
        Me.lblNode = New valrevexHeader()
        Me.lblMaxHops = New valrevexHeader()
        Me.lblRing = New valrevexHeader()
        Me.lblNodeNameSNMP = New valrevexHeader()
        Me.NetworkSetup = New System.Windows.Forms.TabPage()
        Me.grbMasterCSSU = New System.Windows.Forms.GroupBox()
        Me.SecondaryMasterNode = New valrevexLabel()
        Me.SecondaryMasterRing = New valrevexLabel()
        Me.PrimaryMasterNode = New valrevexLabel()
        Me.PrimaryMasterRing = New valrevexLabel()
        Me.lblSecondaryMaster = New System.Windows.Forms.Label()
        Me.lblPrimaryMaster = New System.Windows.Forms.Label()
        Me.lblNodeNumber = New System.Windows.Forms.Label()
        Me.lblRingNumber = New System.Windows.Forms.Label()
        Me.grbTCPUDPPorts = New System.Windows.Forms.GroupBox()
        Me.NmsDataPort = New System.Windows.Forms.TextBox()
        Me.lblNMSDataTCPPort = New System.Windows.Forms.Label()
        Me.grbRearEthernetPort = New System.Windows.Forms.GroupBox()
        Me.RearEtherPortStatus = New valrevexLabel()
        Me.RearEtherPortDNSServerIPR = New valrevexLabel()
        Me.RearEtherPortGatewayIPR = New valrevexLabel()
        Me.RearEtherPortMacAddress = New valrevexLabel()
        Me.RearEtherPortSubnetMaskR = New valrevexLabel()
        Me.RearEtherPortDHCP = New valrevexComboBox()
        Me.RearEtherPortLocalIPR = New valrevexLabel()
        Me.lblRearEtherPortDHCP = New valrevexHeader()
        Me.RearEtherPortDNSServerIP = New valrevexIP()
        Me.RearEtherPortGatewayIP = New valrevexIP()
        Me.RearEtherPortSubnetMask = New valrevexIP()
        Me.RearEtherPortLocalIP = New valrevexIP()
        Me.lblRearEtherPortDNSServerIP = New valrevexHeader()
        Me.lblRearEtherPortGatewayIP = New valrevexHeader()
        Me.lblRearEtherPortSubnetMask = New valrevexHeader()
        Me.lblRearEtherPortLocalIP = New valrevexHeader()
        Me.lblRearEtherPortMacAddress = New valrevexHeader()
        Me.RearPortEnabled = New valrevexCheckBox()
        Me.grbFrontEthernetPort = New System.Windows.Forms.GroupBox()
        Me.FrontEtherPortStatus = New valrevexLabel()
        Me.FrontEtherPortDNSServerIPR = New valrevexLabel()
        Me.FrontEtherPortGatewayIPR = New valrevexLabel()
        Me.FrontEtherPortSubnetMaskR = New valrevexLabel()
        Me.FrontEtherPortLocalIPR = New valrevexLabel()
        Me.FrontEtherPortMacAddress = New valrevexLabel()
        Me.DhcpFrontPort = New valrevexComboBox()
        Me.lblDhcpFrontPort = New valrevexHeader()
        Me.FrontEtherPortDNSServerIP = New valrevexIP()
        Me.FrontEtherPortGatewayIP = New valrevexIP()
        Me.FrontEtherPortSubnetMask = New valrevexIP()
        Me.FrontEtherPortLocalIP = New valrevexIP()
        Me.lblFrontEtherPortDNSServerIP = New valrevexHeader()
        Me.lblFrontEtherPortGatewayIP = New valrevexHeader()
        Me.lblFrontEtherPortSubnetMask = New valrevexHeader()
        Me.lblFrontEtherPortLocalIP = New valrevexHeader()
        Me.lblFrontEtherPortMacAddress = New valrevexHeader()
        Me.FrontPortEnabled = New valrevexCheckBox()
        Me.NMSTie = New System.Windows.Forms.TabPage()
        Me.grbNMSTiePort = New System.Windows.Forms.GroupBox()
        Me.BlockIngressLabel = New System.Windows.Forms.Label()
        Me.BlockEgressLabel = New System.Windows.Forms.Label()
        Me.BlockMntTraffic = New valrevexCheckBox()
        Me.IngressConfigChangeCmd = New valrevexCheckBox()
        Me.IngressAlarmNotifications = New valrevexCheckBox()
        Me.IngressReadRequest = New valrevexCheckBox()
        Me.EgressConfigChangeCmd = New valrevexCheckBox()
        Me.EgressAlarmNotifications = New valrevexCheckBox()
        Me.EgressReadRequest = New valrevexCheckBox()
        Me.NmsTiePort = New valrevexCheckBox()
        Me.Firmware = New System.Windows.Forms.TabPage()
        Me.grbOSImage = New System.Windows.Forms.GroupBox()
        Me.InactiveOSImage = New valrevexLabel()
        Me.ActiveOSImage = New valrevexLabel()
        Me.lblOSImageInactive = New valrevexHeader()
        Me.lblOSImageActive = New valrevexHeader()
        Me.grbHardwareID = New System.Windows.Forms.GroupBox()
        Me.ValrevexTextBox6 = New valrevexTextBox()
        Me.grbFirmware = New System.Windows.Forms.GroupBox()
        Me.UnitModeRO = New System.Windows.Forms.Label()
        Me.Package1UnitMode = New valrevexComboBox()
        Me.grbPackage2 = New System.Windows.Forms.GroupBox()
        Me.Package2VersInt = New valrevexLabel()
        Me.btnUpgrade2 = New System.Windows.Forms.Button()
        Me.PackageName2 = New valrevexTextBox()
        Me.lblPackageName2 = New valrevexHeader()
        Me.Reboot2 = New valrevexCheckBox()
        Me.Package2Status = New valrevexLabel()
        Me.lblPackage2Status = New valrevexHeader()
        Me.Package2CRC1 = New valrevexLabel()
        Me.lblPackage2CRC = New valrevexHeader()
        Me.Package2Version = New valrevexLabel()
        Me.lblPackage2Version = New valrevexHeader()
        Me.grbPackage1 = New System.Windows.Forms.GroupBox()
        Me.Package1VersInt = New valrevexLabel()
        Me.btnUpgrade1 = New System.Windows.Forms.Button()
        Me.PackageName1 = New valrevexTextBox()
        Me.lblPackageName1 = New valrevexHeader()
        Me.Reboot1 = New valrevexCheckBox()
        Me.Package1Status = New valrevexLabel()
        Me.lblPackage1Status = New valrevexHeader()
        Me.Package1CRC1 = New valrevexLabel()
        Me.lblPackage1CRC = New valrevexHeader()
        Me.Package1Version = New valrevexLabel()
        Me.lblPackage1Version = New valrevexHeader()
        Me.lblPackage1UnitMode = New valrevexHeader()
        Me.ReplaceFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.MainTabControl.SuspendLayout()
        Me.TabStatus.SuspendLayout()
        Me.grbDateTime.SuspendLayout()
        Me.grbStatusServiceUnit.SuspendLayout()
        Me.grbStatusNode.SuspendLayout()
        Me.grbStatusNMS.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.NmsTab.SuspendLayout()
        Me.MntTab.SuspendLayout()
        Me.TabSetup.SuspendLayout()
        Me.grbSecurityConfig.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Building, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbInputContacts.SuspendLayout()
        Me.grbSetupOverhead.SuspendLayout()
        Me.grbLegacyOverheadSetup.SuspendLayout()
        Me.grbSetupNode.SuspendLayout()
        Me.grbSetupServiceUnit.SuspendLayout()
        CType(Me.MaxHops, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ring, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Node, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NetworkSetup.SuspendLayout()
        Me.grbMasterCSSU.SuspendLayout()
        Me.grbTCPUDPPorts.SuspendLayout()
        Me.grbRearEthernetPort.SuspendLayout()
        Me.grbFrontEthernetPort.SuspendLayout()
        Me.NMSTie.SuspendLayout()
        Me.grbNMSTiePort.SuspendLayout()
        Me.Firmware.SuspendLayout()
        Me.grbOSImage.SuspendLayout()
        Me.grbHardwareID.SuspendLayout()
        Me.grbFirmware.SuspendLayout()
        Me.grbPackage2.SuspendLayout()
        Me.grbPackage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(622, 24)
        Me.lblUnitName.Text = "Service (86434-02)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 549)
        Me.lblHelp.Size = New System.Drawing.Size(622, 48)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabStatus)
        Me.MainTabControl.Controls.Add(Me.TabSetup)
        Me.MainTabControl.Controls.Add(Me.NetworkSetup)
        Me.MainTabControl.Controls.Add(Me.NMSTie)
        Me.MainTabControl.Controls.Add(Me.Firmware)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(619, 523)
        Me.MainTabControl.TabIndex = 1
        Me.MainTabControl.Visible = False
        '
        'TabStatus
        '
        Me.TabStatus.Controls.Add(Me.grbDateTime)
        Me.TabStatus.Controls.Add(Me.grbStatusServiceUnit)
        Me.TabStatus.Controls.Add(Me.grbStatusNode)
        Me.TabStatus.Controls.Add(Me.grbStatusNMS)
        Me.TabStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabStatus.Name = "TabStatus"
        Me.TabStatus.Size = New System.Drawing.Size(611, 496)
        Me.TabStatus.TabIndex = 0
        Me.TabStatus.Text = "Status"
        '
        'grbDateTime
        '
        Me.grbDateTime.Controls.Add(Me.NTPSource)
        Me.grbDateTime.Controls.Add(Me.lblNtpSource)
        Me.grbDateTime.Controls.Add(Me.LocalTime)
        Me.grbDateTime.Controls.Add(Me.LocalDate)
        Me.grbDateTime.Controls.Add(Me.lblTime)
        Me.grbDateTime.Controls.Add(Me.lblDate)
        Me.grbDateTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDateTime.Location = New System.Drawing.Point(418, 322)
        Me.grbDateTime.Name = "grbDateTime"
        Me.grbDateTime.Size = New System.Drawing.Size(177, 163)
        Me.grbDateTime.TabIndex = 5
        Me.grbDateTime.TabStop = False
        Me.grbDateTime.Text = "Date && Time"
        '
        'NTPSource
        '
        Me.NTPSource.BackColor = System.Drawing.SystemColors.Control
        Me.NTPSource.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NTPSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NTPSource.ForeColor = System.Drawing.Color.Black
        Me.NTPSource.FormatToType = valrevexLabel.FormatType.None
        Me.NTPSource.Location = New System.Drawing.Point(67, 107)
        Me.NTPSource.Name = "NTPSource"
        Me.NTPSource.Size = New System.Drawing.Size(95, 21)
        Me.NTPSource.TabIndex = 18
        Me.NTPSource.Text = "-"
        Me.NTPSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NTPSource.valrevexDisableBackColor = False
        Me.NTPSource.valrevexDisableText = False
        Me.NTPSource.valrevexDpName = "NTP Source"
        Me.NTPSource.valrevexGrpIndex = 1
        '
        'lblNtpSource
        '
        Me.lblNtpSource.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblNtpSource.Location = New System.Drawing.Point(12, 111)
        Me.lblNtpSource.Name = "lblNtpSource"
        Me.lblNtpSource.Size = New System.Drawing.Size(47, 13)
        Me.lblNtpSource.TabIndex = 6
        Me.lblNtpSource.Text = "Source"
        '
        'LocalTime
        '
        Me.LocalTime.BackColor = System.Drawing.SystemColors.Window
        Me.LocalTime.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LocalTime.ForeColor = System.Drawing.Color.Black
        Me.LocalTime.FormatToType = valrevexTextBox.FormatType.UTCToTime
        Me.LocalTime.Location = New System.Drawing.Point(67, 74)
        Me.LocalTime.Name = "LocalTime"
        Me.LocalTime.Size = New System.Drawing.Size(95, 21)
        Me.LocalTime.TabIndex = 5
        Me.LocalTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LocalTime.valrevexDisableText = False
        Me.LocalTime.valrevexDpName = "UTC Date Time"
        Me.LocalTime.valrevexGrpIndex = 2
        '
        'LocalDate
        '
        Me.LocalDate.BackColor = System.Drawing.SystemColors.Window
        Me.LocalDate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LocalDate.ForeColor = System.Drawing.Color.Black
        Me.LocalDate.FormatToType = valrevexTextBox.FormatType.UTCToDate
        Me.LocalDate.Location = New System.Drawing.Point(67, 39)
        Me.LocalDate.Name = "LocalDate"
        Me.LocalDate.Size = New System.Drawing.Size(95, 21)
        Me.LocalDate.TabIndex = 4
        Me.LocalDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LocalDate.valrevexDisableText = False
        Me.LocalDate.valrevexDpName = "UTC Date Time"
        Me.LocalDate.valrevexGrpIndex = 2
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblTime.Location = New System.Drawing.Point(12, 77)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(47, 13)
        Me.lblTime.TabIndex = 1
        Me.lblTime.Text = "Time"
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblDate.Location = New System.Drawing.Point(12, 42)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(47, 13)
        Me.lblDate.TabIndex = 0
        Me.lblDate.Text = "Date"
        '
        'grbStatusServiceUnit
        '
        Me.grbStatusServiceUnit.Controls.Add(Me.SecondaryRadius)
        Me.grbStatusServiceUnit.Controls.Add(Me.PrimaryRadius)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblRadiusStatus)
        Me.grbStatusServiceUnit.Controls.Add(Me.SyncStatus)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblSecurityConfig)
        Me.grbStatusServiceUnit.Controls.Add(Me.AckButton)
        Me.grbStatusServiceUnit.Controls.Add(Me.ModemLockout)
        Me.grbStatusServiceUnit.Controls.Add(Me.ValrevexLabel1)
        Me.grbStatusServiceUnit.Controls.Add(Me.SentinelAlarm)
        Me.grbStatusServiceUnit.Controls.Add(Me.ValrevexHeader1)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblSentinelAlarm)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblUnitStatus)
        Me.grbStatusServiceUnit.Controls.Add(Me.VoltRef)
        Me.grbStatusServiceUnit.Controls.Add(Me.UnitTemperature)
        Me.grbStatusServiceUnit.Controls.Add(Me.LocalStatus)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblVoltRef)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblLocalStatus)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblUnitTemperature)
        Me.grbStatusServiceUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusServiceUnit.Location = New System.Drawing.Point(12, 7)
        Me.grbStatusServiceUnit.Name = "grbStatusServiceUnit"
        Me.grbStatusServiceUnit.Size = New System.Drawing.Size(583, 120)
        Me.grbStatusServiceUnit.TabIndex = 2
        Me.grbStatusServiceUnit.TabStop = False
        Me.grbStatusServiceUnit.Text = " CS Service Unit"
        '
        'SecondaryRadius
        '
        Me.SecondaryRadius.BackColor = System.Drawing.SystemColors.Control
        Me.SecondaryRadius.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecondaryRadius.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondaryRadius.ForeColor = System.Drawing.Color.Black
        Me.SecondaryRadius.FormatToType = valrevexLabel.FormatType.None
        Me.SecondaryRadius.Location = New System.Drawing.Point(498, 88)
        Me.SecondaryRadius.Name = "SecondaryRadius"
        Me.SecondaryRadius.Size = New System.Drawing.Size(59, 21)
        Me.SecondaryRadius.TabIndex = 20
        Me.SecondaryRadius.Text = "-"
        Me.SecondaryRadius.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecondaryRadius.valrevexDisableBackColor = False
        Me.SecondaryRadius.valrevexDisableText = False
        Me.SecondaryRadius.valrevexDpName = "SecondaryRadius"
        Me.SecondaryRadius.valrevexGrpIndex = 1
        '
        'PrimaryRadius
        '
        Me.PrimaryRadius.BackColor = System.Drawing.SystemColors.Control
        Me.PrimaryRadius.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrimaryRadius.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryRadius.ForeColor = System.Drawing.Color.Black
        Me.PrimaryRadius.FormatToType = valrevexLabel.FormatType.None
        Me.PrimaryRadius.Location = New System.Drawing.Point(437, 88)
        Me.PrimaryRadius.Name = "PrimaryRadius"
        Me.PrimaryRadius.Size = New System.Drawing.Size(59, 21)
        Me.PrimaryRadius.TabIndex = 19
        Me.PrimaryRadius.Text = "-"
        Me.PrimaryRadius.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrimaryRadius.valrevexDisableBackColor = False
        Me.PrimaryRadius.valrevexDisableText = False
        Me.PrimaryRadius.valrevexDpName = "PrimaryRadius"
        Me.PrimaryRadius.valrevexGrpIndex = 1
        '
        'lblRadiusStatus
        '
        Me.lblRadiusStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadiusStatus.Location = New System.Drawing.Point(284, 88)
        Me.lblRadiusStatus.Name = "lblRadiusStatus"
        Me.lblRadiusStatus.Size = New System.Drawing.Size(151, 21)
        Me.lblRadiusStatus.TabIndex = 18
        Me.lblRadiusStatus.Text = "RADIUS Status (Pri / Sec)"
        Me.lblRadiusStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRadiusStatus.valrevexDpName = "PrimaryRadius"
        Me.lblRadiusStatus.valrevexGrpIndex = 1
        '
        'SyncStatus
        '
        Me.SyncStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SyncStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SyncStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncStatus.ForeColor = System.Drawing.Color.Black
        Me.SyncStatus.FormatToType = valrevexLabel.FormatType.None
        Me.SyncStatus.Location = New System.Drawing.Point(437, 65)
        Me.SyncStatus.Name = "SyncStatus"
        Me.SyncStatus.Size = New System.Drawing.Size(120, 21)
        Me.SyncStatus.TabIndex = 17
        Me.SyncStatus.Text = "-"
        Me.SyncStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncStatus.valrevexDisableBackColor = False
        Me.SyncStatus.valrevexDisableText = False
        Me.SyncStatus.valrevexDpName = "Sync Status"
        Me.SyncStatus.valrevexGrpIndex = 1
        '
        'lblSecurityConfig
        '
        Me.lblSecurityConfig.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurityConfig.Location = New System.Drawing.Point(284, 65)
        Me.lblSecurityConfig.Name = "lblSecurityConfig"
        Me.lblSecurityConfig.Size = New System.Drawing.Size(151, 21)
        Me.lblSecurityConfig.TabIndex = 16
        Me.lblSecurityConfig.Text = "Security Configurations"
        Me.lblSecurityConfig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSecurityConfig.valrevexDpName = "Sync Status"
        Me.lblSecurityConfig.valrevexGrpIndex = 1
        '
        'AckButton
        '
        Me.AckButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.AckButton.BackColor = System.Drawing.SystemColors.Control
        Me.AckButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AckButton.ForeColor = System.Drawing.Color.Black
        Me.AckButton.Location = New System.Drawing.Point(96, 42)
        Me.AckButton.Name = "AckButton"
        Me.AckButton.Size = New System.Drawing.Size(35, 21)
        Me.AckButton.TabIndex = 6
        Me.AckButton.Text = "ACK"
        Me.AckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AckButton.UseVisualStyleBackColor = False
        Me.AckButton.valrevexAllowCheckedWhenDisabled = False
        Me.AckButton.valrevexDisableBackColor = True
        Me.AckButton.valrevexDisableText = False
        Me.AckButton.valrevexDpName = "ACK"
        Me.AckButton.valrevexGrpIndex = 1
        Me.AckButton.Visible = False
        '
        'ModemLockout
        '
        Me.ModemLockout.BackColor = System.Drawing.SystemColors.Control
        Me.ModemLockout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ModemLockout.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModemLockout.ForeColor = System.Drawing.Color.Black
        Me.ModemLockout.FormatToType = valrevexLabel.FormatType.None
        Me.ModemLockout.Location = New System.Drawing.Point(139, 88)
        Me.ModemLockout.Name = "ModemLockout"
        Me.ModemLockout.Size = New System.Drawing.Size(120, 21)
        Me.ModemLockout.TabIndex = 9
        Me.ModemLockout.Text = "-"
        Me.ModemLockout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ModemLockout.valrevexDisableBackColor = False
        Me.ModemLockout.valrevexDisableText = False
        Me.ModemLockout.valrevexDpName = "UnitStatus"
        Me.ModemLockout.valrevexGrpIndex = 1
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(139, 19)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(120, 21)
        Me.ValrevexLabel1.TabIndex = 9
        Me.ValrevexLabel1.Text = "-"
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "UnitMode"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        'SentinelAlarm
        '
        Me.SentinelAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.SentinelAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SentinelAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SentinelAlarm.ForeColor = System.Drawing.Color.Black
        Me.SentinelAlarm.FormatToType = valrevexLabel.FormatType.None
        Me.SentinelAlarm.Location = New System.Drawing.Point(139, 65)
        Me.SentinelAlarm.Name = "SentinelAlarm"
        Me.SentinelAlarm.Size = New System.Drawing.Size(120, 21)
        Me.SentinelAlarm.TabIndex = 9
        Me.SentinelAlarm.Text = "-"
        Me.SentinelAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SentinelAlarm.valrevexDisableBackColor = False
        Me.SentinelAlarm.valrevexDisableText = False
        Me.SentinelAlarm.valrevexDpName = "SentinelAlarm"
        Me.SentinelAlarm.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(20, 19)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(137, 21)
        Me.ValrevexHeader1.TabIndex = 8
        Me.ValrevexHeader1.Text = "Unit Mode"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "UnitMode"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'lblSentinelAlarm
        '
        Me.lblSentinelAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentinelAlarm.Location = New System.Drawing.Point(20, 65)
        Me.lblSentinelAlarm.Name = "lblSentinelAlarm"
        Me.lblSentinelAlarm.Size = New System.Drawing.Size(137, 21)
        Me.lblSentinelAlarm.TabIndex = 8
        Me.lblSentinelAlarm.Text = "Sentinel"
        Me.lblSentinelAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSentinelAlarm.valrevexDpName = "SentinelAlarm"
        Me.lblSentinelAlarm.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(20, 88)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(145, 21)
        Me.lblUnitStatus.TabIndex = 10
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'VoltRef
        '
        Me.VoltRef.BackColor = System.Drawing.SystemColors.Control
        Me.VoltRef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VoltRef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltRef.ForeColor = System.Drawing.Color.Black
        Me.VoltRef.FormatToType = valrevexLabel.FormatType.None
        Me.VoltRef.Location = New System.Drawing.Point(437, 42)
        Me.VoltRef.Name = "VoltRef"
        Me.VoltRef.Size = New System.Drawing.Size(120, 21)
        Me.VoltRef.TabIndex = 15
        Me.VoltRef.Text = "-"
        Me.VoltRef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VoltRef.valrevexDisableBackColor = False
        Me.VoltRef.valrevexDisableText = False
        Me.VoltRef.valrevexDpName = "VoltRef"
        Me.VoltRef.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(437, 19)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(120, 21)
        Me.UnitTemperature.TabIndex = 13
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'LocalStatus
        '
        Me.LocalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LocalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalStatus.ForeColor = System.Drawing.Color.Black
        Me.LocalStatus.FormatToType = valrevexLabel.FormatType.None
        Me.LocalStatus.Location = New System.Drawing.Point(139, 42)
        Me.LocalStatus.Name = "LocalStatus"
        Me.LocalStatus.Size = New System.Drawing.Size(120, 21)
        Me.LocalStatus.TabIndex = 7
        Me.LocalStatus.Text = "-"
        Me.LocalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocalStatus.valrevexDisableBackColor = False
        Me.LocalStatus.valrevexDisableText = False
        Me.LocalStatus.valrevexDpName = "LocalStatus"
        Me.LocalStatus.valrevexGrpIndex = 1
        '
        'lblVoltRef
        '
        Me.lblVoltRef.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVoltRef.Location = New System.Drawing.Point(284, 42)
        Me.lblVoltRef.Name = "lblVoltRef"
        Me.lblVoltRef.Size = New System.Drawing.Size(151, 21)
        Me.lblVoltRef.TabIndex = 14
        Me.lblVoltRef.Text = "Power Bus Voltage"
        Me.lblVoltRef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVoltRef.valrevexDpName = "VoltRef"
        Me.lblVoltRef.valrevexGrpIndex = 1
        '
        'lblLocalStatus
        '
        Me.lblLocalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalStatus.Location = New System.Drawing.Point(20, 42)
        Me.lblLocalStatus.Name = "lblLocalStatus"
        Me.lblLocalStatus.Size = New System.Drawing.Size(137, 21)
        Me.lblLocalStatus.TabIndex = 5
        Me.lblLocalStatus.Text = "Node Status"
        Me.lblLocalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalStatus.valrevexDpName = "LocalStatus"
        Me.lblLocalStatus.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(284, 19)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(151, 21)
        Me.lblUnitTemperature.TabIndex = 12
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'grbStatusNode
        '
        Me.grbStatusNode.Controls.Add(Me.lblBorder)
        Me.grbStatusNode.Controls.Add(Me.ShelfPower)
        Me.grbStatusNode.Controls.Add(Me.lblShelfPower)
        Me.grbStatusNode.Controls.Add(Me.ChanAlarmStatusRight)
        Me.grbStatusNode.Controls.Add(Me.JIFAlarmStatusRight)
        Me.grbStatusNode.Controls.Add(Me.JmuxAlarmStatusRight)
        Me.grbStatusNode.Controls.Add(Me.SyncAlarmStatusRight)
        Me.grbStatusNode.Controls.Add(Me.ChanAlarmStatusLeft)
        Me.grbStatusNode.Controls.Add(Me.JIFAlarmStatusLeft)
        Me.grbStatusNode.Controls.Add(Me.JmuxAlarmStatusLeft)
        Me.grbStatusNode.Controls.Add(Me.SyncAlarmStatusLeft)
        Me.grbStatusNode.Controls.Add(Me.lblRightNode)
        Me.grbStatusNode.Controls.Add(Me.lblLeftNode)
        Me.grbStatusNode.Controls.Add(Me.lblSyncAlarmStatus)
        Me.grbStatusNode.Controls.Add(Me.lblJIFAlarmStatus)
        Me.grbStatusNode.Controls.Add(Me.lblChanAlarmStatus)
        Me.grbStatusNode.Controls.Add(Me.lblJmuxAlarmStatus)
        Me.grbStatusNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusNode.Location = New System.Drawing.Point(12, 322)
        Me.grbStatusNode.Name = "grbStatusNode"
        Me.grbStatusNode.Size = New System.Drawing.Size(390, 163)
        Me.grbStatusNode.TabIndex = 4
        Me.grbStatusNode.TabStop = False
        Me.grbStatusNode.Text = " Alarm Summary"
        '
        'lblBorder
        '
        Me.lblBorder.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBorder.Location = New System.Drawing.Point(0, 122)
        Me.lblBorder.Name = "lblBorder"
        Me.lblBorder.Size = New System.Drawing.Size(390, 2)
        Me.lblBorder.TabIndex = 48
        '
        'ShelfPower
        '
        Me.ShelfPower.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfPower.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfPower.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfPower.ForeColor = System.Drawing.Color.Black
        Me.ShelfPower.FormatToType = valrevexLabel.FormatType.None
        Me.ShelfPower.Location = New System.Drawing.Point(127, 132)
        Me.ShelfPower.Name = "ShelfPower"
        Me.ShelfPower.Size = New System.Drawing.Size(96, 21)
        Me.ShelfPower.TabIndex = 41
        Me.ShelfPower.Text = "-"
        Me.ShelfPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfPower.valrevexDisableBackColor = False
        Me.ShelfPower.valrevexDisableText = False
        Me.ShelfPower.valrevexDpName = "ShelfPower"
        Me.ShelfPower.valrevexGrpIndex = 1
        '
        'lblShelfPower
        '
        Me.lblShelfPower.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelfPower.Location = New System.Drawing.Point(15, 132)
        Me.lblShelfPower.Name = "lblShelfPower"
        Me.lblShelfPower.Size = New System.Drawing.Size(120, 21)
        Me.lblShelfPower.TabIndex = 40
        Me.lblShelfPower.Text = "Power Units"
        Me.lblShelfPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelfPower.valrevexDpName = "ShelfPower"
        Me.lblShelfPower.valrevexGrpIndex = 1
        '
        'ChanAlarmStatusRight
        '
        Me.ChanAlarmStatusRight.BackColor = System.Drawing.SystemColors.Control
        Me.ChanAlarmStatusRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ChanAlarmStatusRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChanAlarmStatusRight.ForeColor = System.Drawing.Color.Black
        Me.ChanAlarmStatusRight.FormatToType = valrevexLabel.FormatType.None
        Me.ChanAlarmStatusRight.Location = New System.Drawing.Point(260, 96)
        Me.ChanAlarmStatusRight.Name = "ChanAlarmStatusRight"
        Me.ChanAlarmStatusRight.Size = New System.Drawing.Size(110, 20)
        Me.ChanAlarmStatusRight.TabIndex = 39
        Me.ChanAlarmStatusRight.Text = "-"
        Me.ChanAlarmStatusRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChanAlarmStatusRight.valrevexDisableBackColor = False
        Me.ChanAlarmStatusRight.valrevexDisableText = False
        Me.ChanAlarmStatusRight.valrevexDpName = "ChanAlarmStatusRight"
        Me.ChanAlarmStatusRight.valrevexGrpIndex = 1
        '
        'JIFAlarmStatusRight
        '
        Me.JIFAlarmStatusRight.BackColor = System.Drawing.SystemColors.Control
        Me.JIFAlarmStatusRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JIFAlarmStatusRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JIFAlarmStatusRight.ForeColor = System.Drawing.Color.Black
        Me.JIFAlarmStatusRight.FormatToType = valrevexLabel.FormatType.None
        Me.JIFAlarmStatusRight.Location = New System.Drawing.Point(260, 74)
        Me.JIFAlarmStatusRight.Name = "JIFAlarmStatusRight"
        Me.JIFAlarmStatusRight.Size = New System.Drawing.Size(110, 20)
        Me.JIFAlarmStatusRight.TabIndex = 36
        Me.JIFAlarmStatusRight.Text = "-"
        Me.JIFAlarmStatusRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JIFAlarmStatusRight.valrevexDisableBackColor = False
        Me.JIFAlarmStatusRight.valrevexDisableText = False
        Me.JIFAlarmStatusRight.valrevexDpName = "JIFAlarmStatusRight"
        Me.JIFAlarmStatusRight.valrevexGrpIndex = 1
        '
        'JmuxAlarmStatusRight
        '
        Me.JmuxAlarmStatusRight.BackColor = System.Drawing.SystemColors.Control
        Me.JmuxAlarmStatusRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JmuxAlarmStatusRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxAlarmStatusRight.ForeColor = System.Drawing.Color.Black
        Me.JmuxAlarmStatusRight.FormatToType = valrevexLabel.FormatType.None
        Me.JmuxAlarmStatusRight.Location = New System.Drawing.Point(260, 52)
        Me.JmuxAlarmStatusRight.Name = "JmuxAlarmStatusRight"
        Me.JmuxAlarmStatusRight.Size = New System.Drawing.Size(110, 20)
        Me.JmuxAlarmStatusRight.TabIndex = 33
        Me.JmuxAlarmStatusRight.Text = "-"
        Me.JmuxAlarmStatusRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JmuxAlarmStatusRight.valrevexDisableBackColor = False
        Me.JmuxAlarmStatusRight.valrevexDisableText = False
        Me.JmuxAlarmStatusRight.valrevexDpName = "JmuxAlarmStatusRight"
        Me.JmuxAlarmStatusRight.valrevexGrpIndex = 1
        '
        'SyncAlarmStatusRight
        '
        Me.SyncAlarmStatusRight.BackColor = System.Drawing.SystemColors.Control
        Me.SyncAlarmStatusRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SyncAlarmStatusRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncAlarmStatusRight.ForeColor = System.Drawing.Color.Black
        Me.SyncAlarmStatusRight.FormatToType = valrevexLabel.FormatType.None
        Me.SyncAlarmStatusRight.Location = New System.Drawing.Point(260, 30)
        Me.SyncAlarmStatusRight.Name = "SyncAlarmStatusRight"
        Me.SyncAlarmStatusRight.Size = New System.Drawing.Size(110, 20)
        Me.SyncAlarmStatusRight.TabIndex = 30
        Me.SyncAlarmStatusRight.Text = "-"
        Me.SyncAlarmStatusRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncAlarmStatusRight.valrevexDisableBackColor = False
        Me.SyncAlarmStatusRight.valrevexDisableText = False
        Me.SyncAlarmStatusRight.valrevexDpName = "SyncAlarmStatusRight"
        Me.SyncAlarmStatusRight.valrevexGrpIndex = 1
        '
        'ChanAlarmStatusLeft
        '
        Me.ChanAlarmStatusLeft.BackColor = System.Drawing.SystemColors.Control
        Me.ChanAlarmStatusLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ChanAlarmStatusLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChanAlarmStatusLeft.ForeColor = System.Drawing.Color.Black
        Me.ChanAlarmStatusLeft.FormatToType = valrevexLabel.FormatType.None
        Me.ChanAlarmStatusLeft.Location = New System.Drawing.Point(127, 96)
        Me.ChanAlarmStatusLeft.Name = "ChanAlarmStatusLeft"
        Me.ChanAlarmStatusLeft.Size = New System.Drawing.Size(110, 20)
        Me.ChanAlarmStatusLeft.TabIndex = 38
        Me.ChanAlarmStatusLeft.Text = "-"
        Me.ChanAlarmStatusLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChanAlarmStatusLeft.valrevexDisableBackColor = False
        Me.ChanAlarmStatusLeft.valrevexDisableText = False
        Me.ChanAlarmStatusLeft.valrevexDpName = "ChanAlarmStatusLeft"
        Me.ChanAlarmStatusLeft.valrevexGrpIndex = 1
        '
        'JIFAlarmStatusLeft
        '
        Me.JIFAlarmStatusLeft.BackColor = System.Drawing.SystemColors.Control
        Me.JIFAlarmStatusLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JIFAlarmStatusLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
