Imports System.ComponentModel
Imports VALREVEX

Partial Public Class SERV
	Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.TabStatus = New System.Windows.Forms.TabPage
        Me.grbStatusServiceUnit = New System.Windows.Forms.GroupBox
        Me.AckButton = New valrevexCheckBox
        Me.SentinelAlarm = New valrevexLabel
        Me.lblSentinelAlarm = New valrevexHeader
        Me.ModemLockout = New valrevexLabel
        Me.lblModemLockout = New valrevexHeader
        Me.VoltRef = New valrevexLabel
        Me.UnitTemperature = New valrevexLabel
        Me.SUAlarm = New valrevexLabel
        Me.lblVoltRef = New valrevexHeader
        Me.lblSUAlarm = New valrevexHeader
        Me.lblUnitTemperature = New valrevexHeader
        Me.grbStatusNode = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ShelfPower = New valrevexLabel
        Me.lblShelfPower = New valrevexHeader
        Me.ChanAlarmStatusRight = New valrevexLabel
        Me.JIFAlarmStatusRight = New valrevexLabel
        Me.JmuxAlarmStatusRight = New valrevexLabel
        Me.SyncAlarmStatusRight = New valrevexLabel
        Me.ChanAlarmStatusLeft = New valrevexLabel
        Me.JIFAlarmStatusLeft = New valrevexLabel
        Me.JmuxAlarmStatusLeft = New valrevexLabel
        Me.SyncAlarmStatusLeft = New valrevexLabel
        Me.lblRightNode = New System.Windows.Forms.Label
        Me.lblLeftNode = New System.Windows.Forms.Label
        Me.lblSyncAlarmStatus = New valrevexHeader
        Me.lblJIFAlarmStatus = New valrevexHeader
        Me.lblChanAlarmStatus = New valrevexHeader
        Me.lblJmuxAlarmStatus = New valrevexHeader
        Me.grbStatusNMS = New System.Windows.Forms.GroupBox
        Me.PacketRate = New valrevexLabel
        Me.PBOC = New valrevexLabel
        Me.RcvErrors = New valrevexLabel
        Me.RcvPackets = New valrevexLabel
        Me.XmtPackets = New valrevexLabel
        Me.lblPacketRate = New valrevexHeader
        Me.lblPBOC = New valrevexHeader
        Me.lblRcvErrors = New valrevexHeader
        Me.lblRcvPackets = New valrevexHeader
        Me.lblXmtPackets = New valrevexHeader
        Me.TabSetup = New System.Windows.Forms.TabPage
        Me.grbSetupOverhead = New System.Windows.Forms.GroupBox
        Me.OverheadAlloc = New valrevexOverheadAlloc
        Me.grbSetupNode = New System.Windows.Forms.GroupBox
        Me.SyncRight = New valrevexCheckBox
        Me.JmuxRight = New valrevexCheckBox
        Me.SyncLeft = New valrevexCheckBox
        Me.JmuxLeft = New valrevexCheckBox
        Me.grbSetupServiceUnit = New System.Windows.Forms.GroupBox
        Me.OpticRate = New valrevexComboBox
        Me.SentinelMode = New valrevexComboBox
        Me.lblOpticRate = New valrevexHeader
        Me.lblSentinelMode = New valrevexHeader
        Me.MaxHops = New valrevexSpinBoxInt
        Me.Ring = New valrevexSpinBoxInt
        Me.Node = New valrevexSpinBoxInt
        Me.lblNode = New valrevexHeader
        Me.lblMaxHops = New valrevexHeader
        Me.lblRing = New valrevexHeader
        Me.TabTbos = New System.Windows.Forms.TabPage
        Me.tabTbosIn = New System.Windows.Forms.TabControl
        Me.tpNetworkElements = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TbosRateR = New valrevexLabel
        Me.TbosStatusR = New valrevexLabel
        Me.lblTbosStatusR = New valrevexHeader
        Me.lblTbosRateR = New valrevexHeader
        Me.grbNetworkElement = New System.Windows.Forms.GroupBox
        Me.AisLeftTbos = New valrevexColourLabel
        Me.SpeLeftTbos = New valrevexColourLabel
        Me.JmuxLeftTbos = New valrevexColourLabel
        Me.ChannelLeftTbos = New valrevexColourLabel
        Me.PowerTbos = New valrevexColourLabel
        Me.MajorTbos = New valrevexColourLabel
        Me.SyncLeftTbos = New valrevexColourLabel
        Me.ElementNumber = New System.Windows.Forms.Label
        Me.MinorTbos = New valrevexColourLabel
        Me.lblElemNumber = New System.Windows.Forms.Label
        Me.LinkTbos = New valrevexColourLabel
        Me.TbosLbl18 = New System.Windows.Forms.Label
        Me.TbosLbl17 = New System.Windows.Forms.Label
        Me.TbosLbl16 = New System.Windows.Forms.Label
        Me.TbosLbl14 = New System.Windows.Forms.Label
        Me.TbosLbl15 = New System.Windows.Forms.Label
        Me.TbosLbl13 = New System.Windows.Forms.Label
        Me.TbosLbl12 = New System.Windows.Forms.Label
        Me.TbosLbl11 = New System.Windows.Forms.Label
        Me.JmuxRightTbos = New valrevexColourLabel
        Me.AisRightTbos = New valrevexColourLabel
        Me.TbosLbl1 = New System.Windows.Forms.Label
        Me.TbosLbl2 = New System.Windows.Forms.Label
        Me.TbosLbl4 = New System.Windows.Forms.Label
        Me.TbosLbl9 = New System.Windows.Forms.Label
        Me.TbosLbl10 = New System.Windows.Forms.Label
        Me.TbosLbl8 = New System.Windows.Forms.Label
        Me.TbosLbl5 = New System.Windows.Forms.Label
        Me.TbosLbl6 = New System.Windows.Forms.Label
        Me.SpeRightTbos = New valrevexColourLabel
        Me.TbosLbl3 = New System.Windows.Forms.Label
        Me.ChannelRightTbos = New valrevexColourLabel
        Me.SyncRightTbos = New valrevexColourLabel
        Me.ElementComboBox = New System.Windows.Forms.ComboBox
        Me.TbosNodeR = New valrevexLabel
        Me.TbosRingR = New valrevexLabel
        Me.lblTbosRingR = New valrevexHeader
        Me.lblElementComboBox = New System.Windows.Forms.Label
        Me.lblTbosNodeR = New valrevexHeader
        Me.TbosLbl7 = New System.Windows.Forms.Label
        Me.tabNetSetup = New System.Windows.Forms.TabPage
        Me.grbTbos = New System.Windows.Forms.GroupBox
        Me.TbosStatus = New valrevexCheckBox
        Me.TbosRate = New valrevexComboBox
        Me.lblTbosRate = New valrevexHeader
        Me.grbNetworkSetup = New System.Windows.Forms.GroupBox
        Me.lblElement1 = New System.Windows.Forms.Label
        Me.lblElement10 = New System.Windows.Forms.Label
        Me.lblElement11 = New System.Windows.Forms.Label
        Me.lblElement12 = New System.Windows.Forms.Label
        Me.lblElement13 = New System.Windows.Forms.Label
        Me.lblElement14 = New System.Windows.Forms.Label
        Me.lblElement15 = New System.Windows.Forms.Label
        Me.lblElement16 = New System.Windows.Forms.Label
        Me.TbosNode16 = New valrevexSpinBoxInt
        Me.TbosRing16 = New valrevexSpinBoxInt
        Me.TbosNode15 = New valrevexSpinBoxInt
        Me.TbosRing15 = New valrevexSpinBoxInt
        Me.TbosNode14 = New valrevexSpinBoxInt
        Me.TbosNode13 = New valrevexSpinBoxInt
        Me.TbosRing14 = New valrevexSpinBoxInt
        Me.TbosRing13 = New valrevexSpinBoxInt
        Me.TbosNode12 = New valrevexSpinBoxInt
        Me.TbosRing12 = New valrevexSpinBoxInt
        Me.TbosNode11 = New valrevexSpinBoxInt
        Me.TbosRing11 = New valrevexSpinBoxInt
        Me.TbosNode10 = New valrevexSpinBoxInt
        Me.TbosRing10 = New valrevexSpinBoxInt
        Me.TbosRing9 = New valrevexSpinBoxInt
        Me.TbosNode9 = New valrevexSpinBoxInt
        Me.lblTbosNode2 = New valrevexHeader
        Me.lblTbosRing2 = New valrevexHeader
        Me.lblElement09 = New System.Windows.Forms.Label
        Me.lblElement02 = New System.Windows.Forms.Label
        Me.lblElement03 = New System.Windows.Forms.Label
        Me.TbosRing5 = New valrevexSpinBoxInt
        Me.lblElement08 = New System.Windows.Forms.Label
        Me.lblElement01 = New System.Windows.Forms.Label
        Me.TbosRing2 = New valrevexSpinBoxInt
        Me.TbosRing6 = New valrevexSpinBoxInt
        Me.lblElement04 = New System.Windows.Forms.Label
        Me.lblElement05 = New System.Windows.Forms.Label
        Me.lblElement2 = New System.Windows.Forms.Label
        Me.lblElement06 = New System.Windows.Forms.Label
        Me.TbosNode2 = New valrevexSpinBoxInt
        Me.TbosNode8 = New valrevexSpinBoxInt
        Me.TbosRing4 = New valrevexSpinBoxInt
        Me.TbosNode5 = New valrevexSpinBoxInt
        Me.TbosNode1 = New valrevexSpinBoxInt
        Me.TbosNode4 = New valrevexSpinBoxInt
        Me.lblTbosNode1 = New valrevexHeader
        Me.TbosNode3 = New valrevexSpinBoxInt
        Me.TbosRing8 = New valrevexSpinBoxInt
        Me.TbosRing7 = New valrevexSpinBoxInt
        Me.lblTbosRing1 = New valrevexHeader
        Me.TbosNode7 = New valrevexSpinBoxInt
        Me.TbosNode6 = New valrevexSpinBoxInt
        Me.TbosRing1 = New valrevexSpinBoxInt
        Me.TbosRing3 = New valrevexSpinBoxInt
        Me.lblElement07 = New System.Windows.Forms.Label
        Me.MainTabControl.SuspendLayout()
        Me.TabStatus.SuspendLayout()
        Me.grbStatusServiceUnit.SuspendLayout()
        Me.grbStatusNode.SuspendLayout()
        Me.grbStatusNMS.SuspendLayout()
        Me.TabSetup.SuspendLayout()
        Me.grbSetupOverhead.SuspendLayout()
        Me.grbSetupNode.SuspendLayout()
        Me.grbSetupServiceUnit.SuspendLayout()
        CType(Me.MaxHops, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ring, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Node, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabTbos.SuspendLayout()
        Me.tabTbosIn.SuspendLayout()
        Me.tpNetworkElements.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbNetworkElement.SuspendLayout()
        Me.tabNetSetup.SuspendLayout()
        Me.grbTbos.SuspendLayout()
        Me.grbNetworkSetup.SuspendLayout()
        CType(Me.TbosNode16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(504, 24)
        Me.lblUnitName.Text = "Service (86434-02)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 397)
        Me.lblHelp.Size = New System.Drawing.Size(504, 48)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabStatus)
        Me.MainTabControl.Controls.Add(Me.TabSetup)
        Me.MainTabControl.Controls.Add(Me.TabTbos)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(501, 370)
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
        Me.TabStatus.Size = New System.Drawing.Size(493, 343)
        Me.TabStatus.TabIndex = 0
        Me.TabStatus.Text = "Status"
        '
        'grbStatusServiceUnit
        '
        Me.grbStatusServiceUnit.Controls.Add(Me.AckButton)
        Me.grbStatusServiceUnit.Controls.Add(Me.SentinelAlarm)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblSentinelAlarm)
        Me.grbStatusServiceUnit.Controls.Add(Me.ModemLockout)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblModemLockout)
        Me.grbStatusServiceUnit.Controls.Add(Me.VoltRef)
        Me.grbStatusServiceUnit.Controls.Add(Me.UnitTemperature)
        Me.grbStatusServiceUnit.Controls.Add(Me.SUAlarm)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblVoltRef)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblSUAlarm)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblUnitTemperature)
        Me.grbStatusServiceUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusServiceUnit.Location = New System.Drawing.Point(8, 4)
        Me.grbStatusServiceUnit.Name = "grbStatusServiceUnit"
        Me.grbStatusServiceUnit.Size = New System.Drawing.Size(230, 150)
        Me.grbStatusServiceUnit.TabIndex = 2
        Me.grbStatusServiceUnit.TabStop = False
        Me.grbStatusServiceUnit.Text = " Service Unit"
        '
        'AckButton
        '
        Me.AckButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.AckButton.BackColor = System.Drawing.SystemColors.Control
        Me.AckButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AckButton.ForeColor = System.Drawing.Color.Black
        Me.AckButton.Location = New System.Drawing.Point(83, 23)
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
        'SentinelAlarm
        '
        Me.SentinelAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.SentinelAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SentinelAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SentinelAlarm.ForeColor = System.Drawing.Color.Black
        Me.SentinelAlarm.FormatToType = valrevexLabel.FormatType.None
        Me.SentinelAlarm.Location = New System.Drawing.Point(120, 47)
        Me.SentinelAlarm.Name = "SentinelAlarm"
        Me.SentinelAlarm.Size = New System.Drawing.Size(96, 21)
        Me.SentinelAlarm.TabIndex = 9
        Me.SentinelAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SentinelAlarm.valrevexDisableBackColor = False
        Me.SentinelAlarm.valrevexDisableText = False
        Me.SentinelAlarm.valrevexDpName = "SentinelAlarm"
        Me.SentinelAlarm.valrevexGrpIndex = 1
        '
        'lblSentinelAlarm
        '
        Me.lblSentinelAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentinelAlarm.Location = New System.Drawing.Point(7, 47)
        Me.lblSentinelAlarm.Name = "lblSentinelAlarm"
        Me.lblSentinelAlarm.Size = New System.Drawing.Size(137, 21)
        Me.lblSentinelAlarm.TabIndex = 8
        Me.lblSentinelAlarm.Text = "Sentinel"
        Me.lblSentinelAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSentinelAlarm.valrevexDpName = "SentinelAlarm"
        Me.lblSentinelAlarm.valrevexGrpIndex = 1
        '
        'ModemLockout
        '
        Me.ModemLockout.BackColor = System.Drawing.SystemColors.Control
        Me.ModemLockout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ModemLockout.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModemLockout.ForeColor = System.Drawing.Color.Black
        Me.ModemLockout.FormatToType = valrevexLabel.FormatType.None
        Me.ModemLockout.Location = New System.Drawing.Point(120, 71)
        Me.ModemLockout.Name = "ModemLockout"
        Me.ModemLockout.Size = New System.Drawing.Size(96, 21)
        Me.ModemLockout.TabIndex = 11
        Me.ModemLockout.Text = "-"
        Me.ModemLockout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ModemLockout.valrevexDisableBackColor = False
        Me.ModemLockout.valrevexDisableText = False
        Me.ModemLockout.valrevexDpName = "ModemLockout"
        Me.ModemLockout.valrevexGrpIndex = 1
        '
        'lblModemLockout
        '
        Me.lblModemLockout.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModemLockout.Location = New System.Drawing.Point(7, 71)
        Me.lblModemLockout.Name = "lblModemLockout"
        Me.lblModemLockout.Size = New System.Drawing.Size(145, 21)
        Me.lblModemLockout.TabIndex = 10
        Me.lblModemLockout.Text = "Modem Lockout"
        Me.lblModemLockout.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblModemLockout.valrevexDpName = "ModemLockout"
        Me.lblModemLockout.valrevexGrpIndex = 1
        '
        'VoltRef
        '
        Me.VoltRef.BackColor = System.Drawing.SystemColors.Control
        Me.VoltRef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VoltRef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltRef.ForeColor = System.Drawing.Color.Black
        Me.VoltRef.FormatToType = valrevexLabel.FormatType.None
        Me.VoltRef.Location = New System.Drawing.Point(120, 119)
        Me.VoltRef.Name = "VoltRef"
        Me.VoltRef.Size = New System.Drawing.Size(96, 21)
        Me.VoltRef.TabIndex = 15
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
        Me.UnitTemperature.Location = New System.Drawing.Point(120, 95)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(96, 21)
        Me.UnitTemperature.TabIndex = 13
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'SUAlarm
        '
        Me.SUAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.SUAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SUAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUAlarm.ForeColor = System.Drawing.Color.Black
        Me.SUAlarm.FormatToType = valrevexLabel.FormatType.None
        Me.SUAlarm.Location = New System.Drawing.Point(120, 23)
        Me.SUAlarm.Name = "SUAlarm"
        Me.SUAlarm.Size = New System.Drawing.Size(96, 21)
        Me.SUAlarm.TabIndex = 7
        Me.SUAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SUAlarm.valrevexDisableBackColor = False
        Me.SUAlarm.valrevexDisableText = False
        Me.SUAlarm.valrevexDpName = "Unit Status"
        Me.SUAlarm.valrevexGrpIndex = 1
        '
        'lblVoltRef
        '
        Me.lblVoltRef.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVoltRef.Location = New System.Drawing.Point(7, 119)
        Me.lblVoltRef.Name = "lblVoltRef"
        Me.lblVoltRef.Size = New System.Drawing.Size(137, 21)
        Me.lblVoltRef.TabIndex = 14
        Me.lblVoltRef.Text = "Power Bus Voltage"
        Me.lblVoltRef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVoltRef.valrevexDpName = "VoltRef"
        Me.lblVoltRef.valrevexGrpIndex = 1
        '
        'lblSUAlarm
        '
        Me.lblSUAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSUAlarm.Location = New System.Drawing.Point(7, 23)
        Me.lblSUAlarm.Name = "lblSUAlarm"
        Me.lblSUAlarm.Size = New System.Drawing.Size(137, 21)
        Me.lblSUAlarm.TabIndex = 5
        Me.lblSUAlarm.Text = "Local Status"
        Me.lblSUAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSUAlarm.valrevexDpName = "Unit Status"
        Me.lblSUAlarm.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 95)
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
        Me.grbStatusNode.Controls.Add(Me.Label1)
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
        Me.grbStatusNode.Location = New System.Drawing.Point(8, 160)
        Me.grbStatusNode.Name = "grbStatusNode"
        Me.grbStatusNode.Size = New System.Drawing.Size(472, 176)
        Me.grbStatusNode.TabIndex = 4
        Me.grbStatusNode.TabStop = False
        Me.grbStatusNode.Text = " Alarm Summary"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(0, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(472, 2)
        Me.Label1.TabIndex = 48
        '
        'ShelfPower
        '
        Me.ShelfPower.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfPower.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfPower.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfPower.ForeColor = System.Drawing.Color.Black
        Me.ShelfPower.FormatToType = valrevexLabel.FormatType.None
        Me.ShelfPower.Location = New System.Drawing.Point(120, 144)
        Me.ShelfPower.Name = "ShelfPower"
        Me.ShelfPower.Size = New System.Drawing.Size(96, 21)
        Me.ShelfPower.TabIndex = 41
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
        Me.ChanAlarmStatusRight.FormatToType = valrevexLabel.FormatType.None
        Me.ChanAlarmStatusRight.Location = New System.Drawing.Point(304, 104)
        Me.ChanAlarmStatusRight.Name = "ChanAlarmStatusRight"
        Me.ChanAlarmStatusRight.Size = New System.Drawing.Size(150, 21)
        Me.ChanAlarmStatusRight.TabIndex = 39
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
        Me.JIFAlarmStatusRight.Location = New System.Drawing.Point(304, 80)
        Me.JIFAlarmStatusRight.Name = "JIFAlarmStatusRight"
        Me.JIFAlarmStatusRight.Size = New System.Drawing.Size(150, 21)
        Me.JIFAlarmStatusRight.TabIndex = 36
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
        Me.JmuxAlarmStatusRight.Location = New System.Drawing.Point(304, 56)
        Me.JmuxAlarmStatusRight.Name = "JmuxAlarmStatusRight"
        Me.JmuxAlarmStatusRight.Size = New System.Drawing.Size(150, 21)
        Me.JmuxAlarmStatusRight.TabIndex = 33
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
        Me.SyncAlarmStatusRight.Location = New System.Drawing.Point(304, 32)
        Me.SyncAlarmStatusRight.Name = "SyncAlarmStatusRight"
        Me.SyncAlarmStatusRight.Size = New System.Drawing.Size(150, 21)
        Me.SyncAlarmStatusRight.TabIndex = 30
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
        Me.ChanAlarmStatusLeft.Location = New System.Drawing.Point(120, 104)
        Me.ChanAlarmStatusLeft.Name = "ChanAlarmStatusLeft"
        Me.ChanAlarmStatusLeft.Size = New System.Drawing.Size(150, 21)
        Me.ChanAlarmStatusLeft.TabIndex = 38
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
        Me.JIFAlarmStatusLeft.FormatToType = valrevexLabel.FormatType.None
        Me.JIFAlarmStatusLeft.Location = New System.Drawing.Point(120, 80)
        Me.JIFAlarmStatusLeft.Name = "JIFAlarmStatusLeft"
        Me.JIFAlarmStatusLeft.Size = New System.Drawing.Size(150, 21)
        Me.JIFAlarmStatusLeft.TabIndex = 35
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
        Me.JmuxAlarmStatusLeft.FormatToType = valrevexLabel.FormatType.None
        Me.JmuxAlarmStatusLeft.Location = New System.Drawing.Point(120, 56)
        Me.JmuxAlarmStatusLeft.Name = "JmuxAlarmStatusLeft"
        Me.JmuxAlarmStatusLeft.Size = New System.Drawing.Size(150, 21)
        Me.JmuxAlarmStatusLeft.TabIndex = 32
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
        Me.SyncAlarmStatusLeft.FormatToType = valrevexLabel.FormatType.None
        Me.SyncAlarmStatusLeft.Location = New System.Drawing.Point(120, 32)
        Me.SyncAlarmStatusLeft.Name = "SyncAlarmStatusLeft"
        Me.SyncAlarmStatusLeft.Size = New System.Drawing.Size(150, 21)
        Me.SyncAlarmStatusLeft.TabIndex = 29
        Me.SyncAlarmStatusLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncAlarmStatusLeft.valrevexDisableBackColor = False
        Me.SyncAlarmStatusLeft.valrevexDisableText = False
        Me.SyncAlarmStatusLeft.valrevexDpName = "SyncAlarmStatusLeft"
        Me.SyncAlarmStatusLeft.valrevexGrpIndex = 1
        '
        'lblRightNode
        '
        Me.lblRightNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRightNode.Location = New System.Drawing.Point(304, 12)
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
        Me.grbStatusNMS.Location = New System.Drawing.Point(248, 4)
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
        Me.PacketRate.FormatToType = valrevexLabel.FormatType.None
        Me.PacketRate.Location = New System.Drawing.Point(128, 95)
        Me.PacketRate.Name = "PacketRate"
        Me.PacketRate.Size = New System.Drawing.Size(88, 21)
        Me.PacketRate.TabIndex = 23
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
        Me.PBOC.FormatToType = valrevexLabel.FormatType.None
        Me.PBOC.Location = New System.Drawing.Point(128, 119)
        Me.PBOC.Name = "PBOC"
        Me.PBOC.Size = New System.Drawing.Size(88, 21)
        Me.PBOC.TabIndex = 25
        Me.PBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PBOC.valrevexDisableBackColor = False
        Me.PBOC.valrevexDisableText = False
        Me.PBOC.valrevexDpName = "PBOC"
        Me.PBOC.valrevexGrpIndex = 1
        '
        'RcvErrors
        '
        Me.RcvErrors.BackColor = System.Drawing.SystemColors.Control
        Me.RcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvErrors.ForeColor = System.Drawing.Color.Black
        Me.RcvErrors.FormatToType = valrevexLabel.FormatType.None
        Me.RcvErrors.Location = New System.Drawing.Point(128, 71)
        Me.RcvErrors.Name = "RcvErrors"
        Me.RcvErrors.Size = New System.Drawing.Size(88, 21)
        Me.RcvErrors.TabIndex = 21
        Me.RcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvErrors.valrevexDisableBackColor = False
        Me.RcvErrors.valrevexDisableText = False
        Me.RcvErrors.valrevexDpName = "RcvErrors"
        Me.RcvErrors.valrevexGrpIndex = 1
        '
        'RcvPackets
        '
        Me.RcvPackets.BackColor = System.Drawing.SystemColors.Control
        Me.RcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvPackets.ForeColor = System.Drawing.Color.Black
        Me.RcvPackets.FormatToType = valrevexLabel.FormatType.None
        Me.RcvPackets.Location = New System.Drawing.Point(128, 47)
        Me.RcvPackets.Name = "RcvPackets"
        Me.RcvPackets.Size = New System.Drawing.Size(88, 21)
        Me.RcvPackets.TabIndex = 19
        Me.RcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvPackets.valrevexDisableBackColor = False
        Me.RcvPackets.valrevexDisableText = False
        Me.RcvPackets.valrevexDpName = "RcvPackets"
        Me.RcvPackets.valrevexGrpIndex = 1
        '
        'XmtPackets
        '
        Me.XmtPackets.BackColor = System.Drawing.SystemColors.Control
        Me.XmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtPackets.ForeColor = System.Drawing.Color.Black
        Me.XmtPackets.FormatToType = valrevexLabel.FormatType.None
        Me.XmtPackets.Location = New System.Drawing.Point(128, 23)
        Me.XmtPackets.Name = "XmtPackets"
        Me.XmtPackets.Size = New System.Drawing.Size(88, 21)
        Me.XmtPackets.TabIndex = 17
        Me.XmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtPackets.valrevexDisableBackColor = False
        Me.XmtPackets.valrevexDisableText = False
        Me.XmtPackets.valrevexDpName = "XmtPackets"
        Me.XmtPackets.valrevexGrpIndex = 1
        '
        'lblPacketRate
        '
        Me.lblPacketRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPacketRate.Location = New System.Drawing.Point(7, 95)
        Me.lblPacketRate.Name = "lblPacketRate"
        Me.lblPacketRate.Size = New System.Drawing.Size(121, 21)
        Me.lblPacketRate.TabIndex = 22
        Me.lblPacketRate.Text = "Packet Rate"
        Me.lblPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPacketRate.valrevexDpName = "PacketRate"
        Me.lblPacketRate.valrevexGrpIndex = 1
        '
        'lblPBOC
        '
        Me.lblPBOC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPBOC.Location = New System.Drawing.Point(7, 119)
        Me.lblPBOC.Name = "lblPBOC"
        Me.lblPBOC.Size = New System.Drawing.Size(121, 21)
        Me.lblPBOC.TabIndex = 24
        Me.lblPBOC.Text = "PBOC"
        Me.lblPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPBOC.valrevexDpName = "PBOC"
        Me.lblPBOC.valrevexGrpIndex = 1
        '
        'lblRcvErrors
        '
        Me.lblRcvErrors.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvErrors.Location = New System.Drawing.Point(7, 71)
        Me.lblRcvErrors.Name = "lblRcvErrors"
        Me.lblRcvErrors.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvErrors.TabIndex = 20
        Me.lblRcvErrors.Text = "Receive Errors"
        Me.lblRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvErrors.valrevexDpName = "RcvErrors"
        Me.lblRcvErrors.valrevexGrpIndex = 1
        '
        'lblRcvPackets
        '
        Me.lblRcvPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
#End Region


End Class
