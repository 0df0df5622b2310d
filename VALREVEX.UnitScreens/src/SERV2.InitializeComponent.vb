#Region "Imports"

Imports System
Imports System.IO.Ports
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices


Imports Events = System.Diagnostics.Eventing
Imports Diag = System.Diagnostics

Imports ValrevexControls


Imports VALREVEX.Monitor
Imports VALREVEX.Configuration
Imports VALREVEX.Diagnostics
Imports valrevexObjects
Imports VALREVEX.CodeMaker.Common
Imports Defs
Imports VALREVEX.Draw

#End Region

Partial Public Class SERV2
    Inherits UnitBaseControl


#Region "Dynamic Code"

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.TabStatus = New System.Windows.Forms.TabPage
        Me.grbStatusServiceUnit = New System.Windows.Forms.GroupBox
        Me.RearEtherPortIP = New ValrevexControls.valrevexLabel
        Me.FrontEtherPortIP = New ValrevexControls.valrevexLabel
        Me.lblRearEtherPortIP = New ValrevexControls.valrevexHeader
        Me.blbFrontEtherPortIP = New ValrevexControls.valrevexHeader
        Me.AckButton = New ValrevexControls.valrevexCheckBox
        Me.ValrevexLabel2 = New ValrevexControls.valrevexLabel
        Me.ValrevexLabel1 = New ValrevexControls.valrevexLabel
        Me.SentinelAlarm = New ValrevexControls.valrevexLabel
        Me.ValrevexHeader1 = New ValrevexControls.valrevexHeader
        Me.lblSentinelAlarm = New ValrevexControls.valrevexHeader
        Me.lblUnitStatus = New ValrevexControls.valrevexHeader
        Me.VoltRef = New ValrevexControls.valrevexLabel
        Me.UnitTemperature = New ValrevexControls.valrevexLabel
        Me.LocalStatus = New ValrevexControls.valrevexLabel
        Me.lblVoltRef = New ValrevexControls.valrevexHeader
        Me.lblLocalStatus = New ValrevexControls.valrevexHeader
        Me.lblUnitTemperature = New ValrevexControls.valrevexHeader
        Me.grbStatusNode = New System.Windows.Forms.GroupBox
        Me.lblBorder = New System.Windows.Forms.Label
        Me.ShelfPower = New ValrevexControls.valrevexLabel
        Me.lblShelfPower = New ValrevexControls.valrevexHeader
        Me.ChanAlarmStatusRight = New ValrevexControls.valrevexLabel
        Me.JIFAlarmStatusRight = New ValrevexControls.valrevexLabel
        Me.JmuxAlarmStatusRight = New ValrevexControls.valrevexLabel
        Me.SyncAlarmStatusRight = New ValrevexControls.valrevexLabel
        Me.ChanAlarmStatusLeft = New ValrevexControls.valrevexLabel
        Me.JIFAlarmStatusLeft = New ValrevexControls.valrevexLabel
        Me.JmuxAlarmStatusLeft = New ValrevexControls.valrevexLabel
        Me.SyncAlarmStatusLeft = New ValrevexControls.valrevexLabel
        Me.lblRightNode = New System.Windows.Forms.Label
        Me.lblLeftNode = New System.Windows.Forms.Label
        Me.lblSyncAlarmStatus = New ValrevexControls.valrevexHeader
        Me.lblJIFAlarmStatus = New ValrevexControls.valrevexHeader
        Me.lblChanAlarmStatus = New ValrevexControls.valrevexHeader
        Me.lblJmuxAlarmStatus = New ValrevexControls.valrevexHeader
        Me.grbStatusNMS = New System.Windows.Forms.GroupBox
        Me.PacketRate = New ValrevexControls.valrevexLabel
        Me.PBOC = New ValrevexControls.valrevexLabel
        Me.RcvErrors = New ValrevexControls.valrevexLabel
        Me.RcvPackets = New ValrevexControls.valrevexLabel
        Me.XmtPackets = New ValrevexControls.valrevexLabel
        Me.lblPacketRate = New ValrevexControls.valrevexHeader
        Me.lblPBOC = New ValrevexControls.valrevexHeader
        Me.lblRcvErrors = New ValrevexControls.valrevexHeader
        Me.lblRcvPackets = New ValrevexControls.valrevexHeader
        Me.lblXmtPackets = New ValrevexControls.valrevexHeader
        Me.TabSetup = New System.Windows.Forms.TabPage
        Me.grbCraftInterfaceMode = New System.Windows.Forms.GroupBox
        Me.ChangePassword = New System.Windows.Forms.Button
        Me.CraftInterfaceMode = New ValrevexControls.valrevexRadioGroupBox
        Me.CraftInterfaceModeStd = New RadioButtonColored
        Me.CraftInterfaceModeRest = New RadioButtonColored
        Me.grbLocation = New System.Windows.Forms.GroupBox
        Me.Building = New ValrevexControls.valrevexSpinBoxInt
        Me.Latitude = New ValrevexControls.valrevexTextBox
        Me.lblLatitude = New ValrevexControls.valrevexHeader
        Me.Longitude = New ValrevexControls.valrevexTextBox
        Me.lblLongitude = New ValrevexControls.valrevexHeader
        Me.Shelf = New ValrevexControls.valrevexSpinBoxInt
        Me.Rack = New ValrevexControls.valrevexSpinBoxInt
        Me.lblBuilding = New ValrevexControls.valrevexHeader
        Me.lblRack = New ValrevexControls.valrevexHeader
        Me.lblShelf = New ValrevexControls.valrevexHeader
        Me.grbInputContacts = New System.Windows.Forms.GroupBox
        Me.ACOButton1 = New ValrevexControls.valrevexCheckBox
        Me.ACOButton4 = New ValrevexControls.valrevexCheckBox
        Me.ACOButton2 = New ValrevexControls.valrevexCheckBox
        Me.ACOButton3 = New ValrevexControls.valrevexCheckBox
        Me.NMSAlert4 = New ValrevexControls.valrevexCheckBox
        Me.Invert4 = New ValrevexControls.valrevexCheckBox
        Me.DeclaredState4 = New ValrevexControls.valrevexLabel
        Me.ExtInput4 = New ValrevexControls.valrevexLabel
        Me.lblInputContact4 = New System.Windows.Forms.Label
        Me.Alias4 = New ValrevexControls.valrevexTextBox
        Me.NMSAlert3 = New ValrevexControls.valrevexCheckBox
        Me.Invert3 = New ValrevexControls.valrevexCheckBox
        Me.DeclaredState3 = New ValrevexControls.valrevexLabel
        Me.ExtInput3 = New ValrevexControls.valrevexLabel
        Me.lblInputContact3 = New System.Windows.Forms.Label
        Me.Alias3 = New ValrevexControls.valrevexTextBox
        Me.NMSAlert2 = New ValrevexControls.valrevexCheckBox
        Me.Invert2 = New ValrevexControls.valrevexCheckBox
        Me.DeclaredState2 = New ValrevexControls.valrevexLabel
        Me.ExtInput2 = New ValrevexControls.valrevexLabel
        Me.lblInputContact2 = New System.Windows.Forms.Label
        Me.Alias2 = New ValrevexControls.valrevexTextBox
        Me.lblInvert = New ValrevexControls.valrevexHeader
        Me.lblNMSAlert = New ValrevexControls.valrevexHeader
        Me.lblExtInput = New ValrevexControls.valrevexHeader
        Me.lblAlias = New ValrevexControls.valrevexHeader
        Me.NMSAlert1 = New ValrevexControls.valrevexCheckBox
        Me.Invert1 = New ValrevexControls.valrevexCheckBox
        Me.DeclaredState1 = New ValrevexControls.valrevexLabel
        Me.ExtInput1 = New ValrevexControls.valrevexLabel
        Me.lblInputContact1 = New System.Windows.Forms.Label
        Me.Alias1 = New ValrevexControls.valrevexTextBox
        Me.lblDeclaredState = New ValrevexControls.valrevexHeader
        Me.grbSetupOverhead = New System.Windows.Forms.GroupBox
        Me.OverheadAlloc = New valrevexOverheadAlloc
        Me.grbSetupNode = New System.Windows.Forms.GroupBox
        Me.SyncRight = New ValrevexControls.valrevexCheckBox
        Me.JmuxRight = New ValrevexControls.valrevexCheckBox
        Me.SyncLeft = New ValrevexControls.valrevexCheckBox
        Me.JmuxLeft = New ValrevexControls.valrevexCheckBox
        Me.grbSetupServiceUnit = New System.Windows.Forms.GroupBox
        Me.NodeNameSNMP = New ValrevexControls.valrevexTextBox
        Me.OpticRate = New ValrevexControls.valrevexComboBox
        Me.SentinelMode = New ValrevexControls.valrevexComboBox
        Me.lblOpticRate = New ValrevexControls.valrevexHeader
        Me.lblSentinelMode = New ValrevexControls.valrevexHeader
        Me.MaxHops = New ValrevexControls.valrevexSpinBoxInt
        Me.Ring = New ValrevexControls.valrevexSpinBoxInt
        Me.Node = New ValrevexControls.valrevexSpinBoxInt
        Me.lblNode = New ValrevexControls.valrevexHeader
        Me.lblMaxHops = New ValrevexControls.valrevexHeader
        Me.lblRing = New ValrevexControls.valrevexHeader
        Me.lblNodeNameSNMP = New ValrevexControls.valrevexHeader
        Me.NetworkSetup = New System.Windows.Forms.TabPage
        Me.grbTCPUDPPorts = New System.Windows.Forms.GroupBox
        Me.RemoteDataTCPPort = New ValrevexControls.valrevexTextBox
        Me.lblRemoteDataTCPPort = New ValrevexControls.valrevexHeader
        Me.grbRearEthernetPort = New System.Windows.Forms.GroupBox
        Me.RearEtherPortStatus = New ValrevexControls.valrevexLabel
        Me.RearEtherPortDNSServerIPR = New ValrevexControls.valrevexLabel
        Me.RearEtherPortGatewayIPR = New ValrevexControls.valrevexLabel
        Me.RearEtherPortMacAddress = New ValrevexControls.valrevexLabel
        Me.RearEtherPortSubnetMaskR = New ValrevexControls.valrevexLabel
        Me.RearEtherPortDHCP = New ValrevexControls.valrevexComboBox
        Me.RearEtherPortLocalIPR = New ValrevexControls.valrevexLabel
        Me.lblRearEtherPortDHCP = New ValrevexControls.valrevexHeader
        Me.RearEtherPortDNSServerIP = New ValrevexControls.valrevexIP
        Me.RearEtherPortGatewayIP = New ValrevexControls.valrevexIP
        Me.RearEtherPortSubnetMask = New ValrevexControls.valrevexIP
        Me.RearEtherPortLocalIP = New ValrevexControls.valrevexIP
        Me.lblRearEtherPortDNSServerIP = New ValrevexControls.valrevexHeader
        Me.lblRearEtherPortGatewayIP = New ValrevexControls.valrevexHeader
        Me.lblRearEtherPortSubnetMask = New ValrevexControls.valrevexHeader
        Me.lblRearEtherPortLocalIP = New ValrevexControls.valrevexHeader
        Me.lblRearEtherPortMacAddress = New ValrevexControls.valrevexHeader
        Me.RearPortEnabled = New ValrevexControls.valrevexCheckBox
        Me.grbFrontEthernetPort = New System.Windows.Forms.GroupBox
        Me.FrontEtherPortStatus = New ValrevexControls.valrevexLabel
        Me.FrontEtherPortDNSServerIPR = New ValrevexControls.valrevexLabel
        Me.FrontEtherPortGatewayIPR = New ValrevexControls.valrevexLabel
        Me.FrontEtherPortSubnetMaskR = New ValrevexControls.valrevexLabel
        Me.FrontEtherPortLocalIPR = New ValrevexControls.valrevexLabel
        Me.FrontEtherPortMacAddress = New ValrevexControls.valrevexLabel
        Me.DhcpFrontPort = New ValrevexControls.valrevexComboBox
        Me.lblDhcpFrontPort = New ValrevexControls.valrevexHeader
        Me.FrontEtherPortDNSServerIP = New ValrevexControls.valrevexIP
        Me.FrontEtherPortGatewayIP = New ValrevexControls.valrevexIP
        Me.FrontEtherPortSubnetMask = New ValrevexControls.valrevexIP
        Me.FrontEtherPortLocalIP = New ValrevexControls.valrevexIP
        Me.lblFrontEtherPortDNSServerIP = New ValrevexControls.valrevexHeader
        Me.lblFrontEtherPortGatewayIP = New ValrevexControls.valrevexHeader
        Me.lblFrontEtherPortSubnetMask = New ValrevexControls.valrevexHeader
        Me.lblFrontEtherPortLocalIP = New ValrevexControls.valrevexHeader
        Me.lblFrontEtherPortMacAddress = New ValrevexControls.valrevexHeader
        Me.FrontPortEnabled = New ValrevexControls.valrevexCheckBox
        Me.Firmware = New System.Windows.Forms.TabPage
        Me.grbHardwareID = New System.Windows.Forms.GroupBox
        Me.ValrevexTextBox6 = New ValrevexControls.valrevexTextBox
        Me.grbFirmware = New System.Windows.Forms.GroupBox
        Me.grbPackage2 = New System.Windows.Forms.GroupBox
        Me.btnUpgrade2 = New System.Windows.Forms.Button
        Me.PackageName2 = New ValrevexControls.valrevexTextBox
        Me.lblPackageName2 = New ValrevexControls.valrevexHeader
        Me.Package2UnitMode = New ValrevexControls.valrevexComboBox
        Me.lblPackage2UnitMode = New ValrevexControls.valrevexHeader
        Me.Reboot2 = New ValrevexControls.valrevexCheckBox
        Me.Package2Status = New ValrevexControls.valrevexLabel
        Me.lblPackage2Status = New ValrevexControls.valrevexHeader
        Me.Package2CRC1 = New ValrevexControls.valrevexLabel
        Me.lblPackage2CRC = New ValrevexControls.valrevexHeader
        Me.Package2Version = New ValrevexControls.valrevexLabel
        Me.lblPackage2Version = New ValrevexControls.valrevexHeader
        Me.grbPackage1 = New System.Windows.Forms.GroupBox
        Me.btnUpgrade1 = New System.Windows.Forms.Button
        Me.PackageName1 = New ValrevexControls.valrevexTextBox
        Me.lblPackageName1 = New ValrevexControls.valrevexHeader
        Me.Package1UnitMode = New ValrevexControls.valrevexComboBox
        Me.Reboot1 = New ValrevexControls.valrevexCheckBox
        Me.Package1Status = New ValrevexControls.valrevexLabel
        Me.lblPackage1Status = New ValrevexControls.valrevexHeader
        Me.Package1CRC1 = New ValrevexControls.valrevexLabel
        Me.lblPackage1CRC = New ValrevexControls.valrevexHeader
        Me.Package1Version = New ValrevexControls.valrevexLabel
        Me.lblPackage1Version = New ValrevexControls.valrevexHeader
        Me.lblPackage1UnitMode = New ValrevexControls.valrevexHeader
        Me.ReplaceFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.MainTabControl.SuspendLayout()
        Me.TabStatus.SuspendLayout()
        Me.grbStatusServiceUnit.SuspendLayout()
        Me.grbStatusNode.SuspendLayout()
        Me.grbStatusNMS.SuspendLayout()
        Me.TabSetup.SuspendLayout()
        Me.grbCraftInterfaceMode.SuspendLayout()
        Me.CraftInterfaceMode.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Building, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbInputContacts.SuspendLayout()
        Me.grbSetupOverhead.SuspendLayout()
        Me.grbSetupNode.SuspendLayout()
        Me.grbSetupServiceUnit.SuspendLayout()
        CType(Me.MaxHops, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ring, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Node, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NetworkSetup.SuspendLayout()
        Me.grbTCPUDPPorts.SuspendLayout()
        Me.grbRearEthernetPort.SuspendLayout()
        Me.grbFrontEthernetPort.SuspendLayout()
        Me.Firmware.SuspendLayout()
        Me.grbHardwareID.SuspendLayout()
        Me.grbFirmware.SuspendLayout()
        Me.grbPackage2.SuspendLayout()
        Me.grbPackage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(576, 24)
        Me.lblUnitName.Text = "Service (86434-02)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 539)
        Me.lblHelp.Size = New System.Drawing.Size(576, 48)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabStatus)
        Me.MainTabControl.Controls.Add(Me.TabSetup)
        Me.MainTabControl.Controls.Add(Me.NetworkSetup)
        Me.MainTabControl.Controls.Add(Me.Firmware)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(573, 512)
        Me.MainTabControl.TabIndex = 1
        Me.MainTabControl.Visible = False
        '
        'TabStatus
        '
        Me.TabStatus.Controls.Add(Me.grbStatusServiceUnit)
        Me.TabStatus.Controls.Add(Me.grbStatusNode)
        Me.TabStatus.Controls.Add(Me.grbStatusNMS)
        Me.TabStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabStatus.Name = "TabStatus"
        Me.TabStatus.Size = New System.Drawing.Size(565, 485)
        Me.TabStatus.TabIndex = 0
        Me.TabStatus.Text = "Status"
        '
        'grbStatusServiceUnit
        '
        Me.grbStatusServiceUnit.Controls.Add(Me.RearEtherPortIP)
        Me.grbStatusServiceUnit.Controls.Add(Me.FrontEtherPortIP)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblRearEtherPortIP)
        Me.grbStatusServiceUnit.Controls.Add(Me.blbFrontEtherPortIP)
        Me.grbStatusServiceUnit.Controls.Add(Me.AckButton)
        Me.grbStatusServiceUnit.Controls.Add(Me.ValrevexLabel2)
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
        Me.grbStatusServiceUnit.Location = New System.Drawing.Point(28, 18)
        Me.grbStatusServiceUnit.Name = "grbStatusServiceUnit"
        Me.grbStatusServiceUnit.Size = New System.Drawing.Size(230, 218)
        Me.grbStatusServiceUnit.TabIndex = 2
        Me.grbStatusServiceUnit.TabStop = False
        Me.grbStatusServiceUnit.Text = " Service Unit"
        '
        'RearEtherPortIP
        '
        Me.RearEtherPortIP.BackColor = System.Drawing.SystemColors.Control
        Me.RearEtherPortIP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RearEtherPortIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortIP.ForeColor = System.Drawing.Color.Black
        Me.RearEtherPortIP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RearEtherPortIP.Location = New System.Drawing.Point(120, 182)
        Me.RearEtherPortIP.Name = "RearEtherPortIP"
        Me.RearEtherPortIP.Size = New System.Drawing.Size(96, 21)
        Me.RearEtherPortIP.TabIndex = 19
        Me.RearEtherPortIP.Text = "-"
        Me.RearEtherPortIP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RearEtherPortIP.valrevexDisableBackColor = False
        Me.RearEtherPortIP.valrevexDisableText = False
        Me.RearEtherPortIP.valrevexDpName = "Rear Ether Port IP"
        Me.RearEtherPortIP.valrevexGrpIndex = 1
        '
        'FrontEtherPortIP
        '
        Me.FrontEtherPortIP.BackColor = System.Drawing.SystemColors.Control
        Me.FrontEtherPortIP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrontEtherPortIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortIP.ForeColor = System.Drawing.Color.Black
        Me.FrontEtherPortIP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FrontEtherPortIP.Location = New System.Drawing.Point(120, 159)
        Me.FrontEtherPortIP.Name = "FrontEtherPortIP"
        Me.FrontEtherPortIP.Size = New System.Drawing.Size(96, 21)
        Me.FrontEtherPortIP.TabIndex = 17
        Me.FrontEtherPortIP.Text = "-"
        Me.FrontEtherPortIP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontEtherPortIP.valrevexDisableBackColor = False
        Me.FrontEtherPortIP.valrevexDisableText = False
        Me.FrontEtherPortIP.valrevexDpName = "Front Ether Port IP"
        Me.FrontEtherPortIP.valrevexGrpIndex = 1
        '
        'lblRearEtherPortIP
        '
        Me.lblRearEtherPortIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRearEtherPortIP.Location = New System.Drawing.Point(7, 182)
        Me.lblRearEtherPortIP.Name = "lblRearEtherPortIP"
        Me.lblRearEtherPortIP.Size = New System.Drawing.Size(137, 21)
        Me.lblRearEtherPortIP.TabIndex = 18
        Me.lblRearEtherPortIP.Text = "Rear Ether Port IP"
        Me.lblRearEtherPortIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRearEtherPortIP.valrevexDpName = "Rear Ether Port IP"
        Me.lblRearEtherPortIP.valrevexGrpIndex = 1
        '
        'blbFrontEtherPortIP
        '
        Me.blbFrontEtherPortIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blbFrontEtherPortIP.Location = New System.Drawing.Point(7, 159)
        Me.blbFrontEtherPortIP.Name = "blbFrontEtherPortIP"
        Me.blbFrontEtherPortIP.Size = New System.Drawing.Size(137, 21)
        Me.blbFrontEtherPortIP.TabIndex = 16
        Me.blbFrontEtherPortIP.Text = "Front Ether Port IP"
        Me.blbFrontEtherPortIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.blbFrontEtherPortIP.valrevexDpName = "Front Ether Port IP"
        Me.blbFrontEtherPortIP.valrevexGrpIndex = 1
        '
        'AckButton
        '
        Me.AckButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.AckButton.BackColor = System.Drawing.SystemColors.Control
        Me.AckButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AckButton.ForeColor = System.Drawing.Color.Black
        Me.AckButton.Location = New System.Drawing.Point(83, 44)
        Me.AckButton.Name = "AckButton"
        Me.AckButton.Size = New System.Drawing.Size(35, 21)
        Me.AckButton.TabIndex = 6
        Me.AckButton.Text = "ACK"
        Me.AckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AckButton.UseVisualStyleBackColor = False
        Me.AckButton.valrevexDisableBackColor = True
        Me.AckButton.valrevexDisableText = False
        Me.AckButton.valrevexDpName = "ACK"
        Me.AckButton.valrevexGrpIndex = 1
        Me.AckButton.Visible = False
        '
        'ValrevexLabel2
        '
        Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel2.Location = New System.Drawing.Point(120, 90)
        Me.ValrevexLabel2.Name = "ValrevexLabel2"
        Me.ValrevexLabel2.Size = New System.Drawing.Size(96, 21)
        Me.ValrevexLabel2.TabIndex = 9
        Me.ValrevexLabel2.Text = "-"
        Me.ValrevexLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel2.valrevexDisableBackColor = False
        Me.ValrevexLabel2.valrevexDisableText = False
        Me.ValrevexLabel2.valrevexDpName = "UnitStatus"
        Me.ValrevexLabel2.valrevexGrpIndex = 1
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(120, 21)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(96, 21)
        Me.ValrevexLabel1.TabIndex = 9
        Me.ValrevexLabel1.Text = "-"
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "UnitMode"
        Me.ValrevexLabel1.valrevexGrpIndex = 5
        '
        'SentinelAlarm
        '
        Me.SentinelAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.SentinelAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SentinelAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SentinelAlarm.ForeColor = System.Drawing.Color.Black
        Me.SentinelAlarm.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SentinelAlarm.Location = New System.Drawing.Point(120, 67)
        Me.SentinelAlarm.Name = "SentinelAlarm"
        Me.SentinelAlarm.Size = New System.Drawing.Size(96, 21)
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
        Me.ValrevexHeader1.Location = New System.Drawing.Point(7, 21)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(137, 21)
        Me.ValrevexHeader1.TabIndex = 8
        Me.ValrevexHeader1.Text = "Mode of Operation"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "UnitMode"
        Me.ValrevexHeader1.valrevexGrpIndex = 5
        '
        'lblSentinelAlarm
        '
        Me.lblSentinelAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentinelAlarm.Location = New System.Drawing.Point(7, 67)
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
        Me.lblUnitStatus.Location = New System.Drawing.Point(7, 90)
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
        Me.VoltRef.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VoltRef.Location = New System.Drawing.Point(120, 136)
        Me.VoltRef.Name = "VoltRef"
        Me.VoltRef.Size = New System.Drawing.Size(96, 21)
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
        Me.UnitTemperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(120, 113)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(96, 21)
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
        Me.LocalStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LocalStatus.Location = New System.Drawing.Point(120, 44)
        Me.LocalStatus.Name = "LocalStatus"
        Me.LocalStatus.Size = New System.Drawing.Size(96, 21)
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
        Me.lblVoltRef.Location = New System.Drawing.Point(7, 136)
        Me.lblVoltRef.Name = "lblVoltRef"
        Me.lblVoltRef.Size = New System.Drawing.Size(137, 21)
        Me.lblVoltRef.TabIndex = 14
        Me.lblVoltRef.Text = "Power Bus Voltage"
        Me.lblVoltRef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVoltRef.valrevexDpName = "VoltRef"
        Me.lblVoltRef.valrevexGrpIndex = 1
        '
        'lblLocalStatus
        '
        Me.lblLocalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalStatus.Location = New System.Drawing.Point(7, 44)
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
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 113)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(137, 21)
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
        Me.grbStatusNode.Location = New System.Drawing.Point(28, 242)
        Me.grbStatusNode.Name = "grbStatusNode"
        Me.grbStatusNode.Size = New System.Drawing.Size(481, 176)
        Me.grbStatusNode.TabIndex = 4
        Me.grbStatusNode.TabStop = False
        Me.grbStatusNode.Text = " Alarm Summary"
        '
        'lblBorder
        '
        Me.lblBorder.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBorder.Location = New System.Drawing.Point(0, 136)
        Me.lblBorder.Name = "lblBorder"
        Me.lblBorder.Size = New System.Drawing.Size(472, 2)
        Me.lblBorder.TabIndex = 48
        '
        'ShelfPower
        '
        Me.ShelfPower.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfPower.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfPower.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfPower.ForeColor = System.Drawing.Color.Black
        Me.ShelfPower.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ShelfPower.Location = New System.Drawing.Point(120, 144)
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
        Me.lblShelfPower.Location = New System.Drawing.Point(8, 144)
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
        Me.ChanAlarmStatusRight.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ChanAlarmStatusRight.Location = New System.Drawing.Point(314, 104)
        Me.ChanAlarmStatusRight.Name = "ChanAlarmStatusRight"
        Me.ChanAlarmStatusRight.Size = New System.Drawing.Size(150, 21)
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
        Me.JIFAlarmStatusRight.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.JIFAlarmStatusRight.Location = New System.Drawing.Point(314, 80)
        Me.JIFAlarmStatusRight.Name = "JIFAlarmStatusRight"
        Me.JIFAlarmStatusRight.Size = New System.Drawing.Size(150, 21)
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
        Me.JmuxAlarmStatusRight.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.JmuxAlarmStatusRight.Location = New System.Drawing.Point(314, 56)
        Me.JmuxAlarmStatusRight.Name = "JmuxAlarmStatusRight"
        Me.JmuxAlarmStatusRight.Size = New System.Drawing.Size(150, 21)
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
        Me.SyncAlarmStatusRight.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SyncAlarmStatusRight.Location = New System.Drawing.Point(314, 32)
        Me.SyncAlarmStatusRight.Name = "SyncAlarmStatusRight"
        Me.SyncAlarmStatusRight.Size = New System.Drawing.Size(150, 21)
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
        Me.ChanAlarmStatusLeft.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ChanAlarmStatusLeft.Location = New System.Drawing.Point(120, 104)
        Me.ChanAlarmStatusLeft.Name = "ChanAlarmStatusLeft"
        Me.ChanAlarmStatusLeft.Size = New System.Drawing.Size(150, 21)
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
        Me.JIFAlarmStatusLeft.ForeColor = System.Drawing.Color.Black
        Me.JIFAlarmStatusLeft.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.JIFAlarmStatusLeft.Location = New System.Drawing.Point(120, 80)
        Me.JIFAlarmStatusLeft.Name = "JIFAlarmStatusLeft"
        Me.JIFAlarmStatusLeft.Size = New System.Drawing.Size(150, 21)
        Me.JIFAlarmStatusLeft.TabIndex = 35
        Me.JIFAlarmStatusLeft.Text = "-"
        Me.JIFAlarmStatusLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JIFAlarmStatusLeft.valrevexDisableBackColor = False
        Me.JIFAlarmStatusLeft.valrevexDisableText = False
        Me.JIFAlarmStatusLeft.valrevexDpName = "JIFAlarmStatusLeft"
        Me.JIFAlarmStatusLeft.valrevexGrpIndex = 1
        '
        'JmuxAlarmStatusLeft
        '
        Me.JmuxAlarmStatusLeft.BackColor = System.Drawing.SystemColors.Control
        Me.JmuxAlarmStatusLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JmuxAlarmStatusLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxAlarmStatusLeft.ForeColor = System.Drawing.Color.Black
        Me.JmuxAlarmStatusLeft.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.JmuxAlarmStatusLeft.Location = New System.Drawing.Point(120, 56)
        Me.JmuxAlarmStatusLeft.Name = "JmuxAlarmStatusLeft"
        Me.JmuxAlarmStatusLeft.Size = New System.Drawing.Size(150, 21)
        Me.JmuxAlarmStatusLeft.TabIndex = 32
        Me.JmuxAlarmStatusLeft.Text = "-"
        Me.JmuxAlarmStatusLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JmuxAlarmStatusLeft.valrevexDisableBackColor = False
        Me.JmuxAlarmStatusLeft.valrevexDisableText = False
        Me.JmuxAlarmStatusLeft.valrevexDpName = "JmuxAlarmStatusLeft"
        Me.JmuxAlarmStatusLeft.valrevexGrpIndex = 1
        '
        'SyncAlarmStatusLeft
        '
        Me.SyncAlarmStatusLeft.BackColor = System.Drawing.SystemColors.Control
        Me.SyncAlarmStatusLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SyncAlarmStatusLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncAlarmStatusLeft.ForeColor = System.Drawing.Color.Black
        Me.SyncAlarmStatusLeft.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SyncAlarmStatusLeft.Location = New System.Drawing.Point(120, 32)
        Me.SyncAlarmStatusLeft.Name = "SyncAlarmStatusLeft"
        Me.SyncAlarmStatusLeft.Size = New System.Drawing.Size(150, 21)
        Me.SyncAlarmStatusLeft.TabIndex = 29
        Me.SyncAlarmStatusLeft.Text = "-"
        Me.SyncAlarmStatusLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncAlarmStatusLeft.valrevexDisableBackColor = False
        Me.SyncAlarmStatusLeft.valrevexDisableText = False
        Me.SyncAlarmStatusLeft.valrevexDpName = "SyncAlarmStatusLeft"
        Me.SyncAlarmStatusLeft.valrevexGrpIndex = 1
        '
        'lblRightNode
        '
        Me.lblRightNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRightNode.Location = New System.Drawing.Point(314, 12)
        Me.lblRightNode.Name = "lblRightNode"
        Me.lblRightNode.Size = New System.Drawing.Size(150, 20)
        Me.lblRightNode.TabIndex = 27
        Me.lblRightNode.Text = "Right"
        Me.lblRightNode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLeftNode
        '
        Me.lblLeftNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeftNode.Location = New System.Drawing.Point(120, 12)
        Me.lblLeftNode.Name = "lblLeftNode"
        Me.lblLeftNode.Size = New System.Drawing.Size(150, 20)
        Me.lblLeftNode.TabIndex = 26
        Me.lblLeftNode.Text = "Left"
        Me.lblLeftNode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSyncAlarmStatus
        '
        Me.lblSyncAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncAlarmStatus.Location = New System.Drawing.Point(8, 32)
        Me.lblSyncAlarmStatus.Name = "lblSyncAlarmStatus"
        Me.lblSyncAlarmStatus.Size = New System.Drawing.Size(120, 21)
        Me.lblSyncAlarmStatus.TabIndex = 28
        Me.lblSyncAlarmStatus.Text = "Sync"
        Me.lblSyncAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncAlarmStatus.valrevexDpName = "SyncAlarmStatusLeft"
        Me.lblSyncAlarmStatus.valrevexGrpIndex = 1
        '
        'lblJIFAlarmStatus
        '
        Me.lblJIFAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJIFAlarmStatus.Location = New System.Drawing.Point(7, 80)
        Me.lblJIFAlarmStatus.Name = "lblJIFAlarmStatus"
        Me.lblJIFAlarmStatus.Size = New System.Drawing.Size(120, 21)
        Me.lblJIFAlarmStatus.TabIndex = 34
        Me.lblJIFAlarmStatus.Text = "JIF/SPE/CBW"
        Me.lblJIFAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJIFAlarmStatus.valrevexDpName = "JIFAlarmStatusLeft"
        Me.lblJIFAlarmStatus.valrevexGrpIndex = 1
        '
        'lblChanAlarmStatus
        '
        Me.lblChanAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChanAlarmStatus.Location = New System.Drawing.Point(8, 104)
        Me.lblChanAlarmStatus.Name = "lblChanAlarmStatus"
        Me.lblChanAlarmStatus.Size = New System.Drawing.Size(120, 21)
        Me.lblChanAlarmStatus.TabIndex = 37
        Me.lblChanAlarmStatus.Text = "Channel"
        Me.lblChanAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChanAlarmStatus.valrevexDpName = "ChanAlarmStatusLeft"
        Me.lblChanAlarmStatus.valrevexGrpIndex = 1
        '
        'lblJmuxAlarmStatus
        '
        Me.lblJmuxAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJmuxAlarmStatus.Location = New System.Drawing.Point(7, 56)
        Me.lblJmuxAlarmStatus.Name = "lblJmuxAlarmStatus"
        Me.lblJmuxAlarmStatus.Size = New System.Drawing.Size(120, 21)
        Me.lblJmuxAlarmStatus.TabIndex = 31
        Me.lblJmuxAlarmStatus.Text = "JMUX"
        Me.lblJmuxAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJmuxAlarmStatus.valrevexDpName = "JmuxAlarmStatusLeft"
        Me.lblJmuxAlarmStatus.valrevexGrpIndex = 1
        '
        'grbStatusNMS
        '
        Me.grbStatusNMS.Controls.Add(Me.PacketRate)
        Me.grbStatusNMS.Controls.Add(Me.PBOC)
        Me.grbStatusNMS.Controls.Add(Me.RcvErrors)
        Me.grbStatusNMS.Controls.Add(Me.RcvPackets)
        Me.grbStatusNMS.Controls.Add(Me.XmtPackets)
        Me.grbStatusNMS.Controls.Add(Me.lblPacketRate)
        Me.grbStatusNMS.Controls.Add(Me.lblPBOC)
        Me.grbStatusNMS.Controls.Add(Me.lblRcvErrors)
        Me.grbStatusNMS.Controls.Add(Me.lblRcvPackets)
        Me.grbStatusNMS.Controls.Add(Me.lblXmtPackets)
        Me.grbStatusNMS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusNMS.Location = New System.Drawing.Point(279, 18)
        Me.grbStatusNMS.Name = "grbStatusNMS"
        Me.grbStatusNMS.Size = New System.Drawing.Size(230, 150)
        Me.grbStatusNMS.TabIndex = 3
        Me.grbStatusNMS.TabStop = False
        Me.grbStatusNMS.Text = " NMS"
        '
        'PacketRate
        '
        Me.PacketRate.BackColor = System.Drawing.SystemColors.Control
        Me.PacketRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PacketRate.ForeColor = System.Drawing.Color.Black
        Me.PacketRate.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PacketRate.Location = New System.Drawing.Point(128, 95)
        Me.PacketRate.Name = "PacketRate"
        Me.PacketRate.Size = New System.Drawing.Size(88, 21)
        Me.PacketRate.TabIndex = 23
        Me.PacketRate.Text = "-"
        Me.PacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PacketRate.valrevexDisableBackColor = False
        Me.PacketRate.valrevexDisableText = False
        Me.PacketRate.valrevexDpName = "PacketRate"
        Me.PacketRate.valrevexGrpIndex = 1
        '
        'PBOC
        '
        Me.PBOC.BackColor = System.Drawing.SystemColors.Control
        Me.PBOC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PBOC.ForeColor = System.Drawing.Color.Black

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

#End Region


End Class
