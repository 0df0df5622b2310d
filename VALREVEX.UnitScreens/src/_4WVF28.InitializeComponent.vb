Partial Class _4WVF28
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox
        Me.Slot = New valrevexSpinBoxInt
        Me.Shelf = New valrevexSpinBoxInt
        Me.Rack = New valrevexSpinBoxInt
        Me.lblSlot = New valrevexHeader
        Me.lblShelf = New valrevexHeader
        Me.lblRack = New valrevexHeader
        Me.grbSignalMonitor = New System.Windows.Forms.GroupBox
        Me.UnitStatus = New valrevexLabel
        Me.lblUnitStatus = New valrevexHeader
        Me.UnitTemperature = New valrevexLabel
        Me.lblUnitTemperature = New valrevexHeader
        Me.CommonPanel = New System.Windows.Forms.Panel
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.tabMain = New System.Windows.Forms.TabPage
        Me.PortsTabControl = New System.Windows.Forms.TabControl
        Me.tabPort1 = New System.Windows.Forms.TabPage
        Me.grbChannelSetup1 = New System.Windows.Forms.GroupBox
        Me.PCMcode1 = New valrevexComboBox
        Me.lblPCMcode1 = New valrevexHeader
        Me.Channel1 = New valrevexComboBox
        Me.lblChannel1 = New valrevexHeader
        Me.grbSignallingMonitor1 = New System.Windows.Forms.GroupBox
        Me.E_Status1 = New valrevexLabel
        Me.M_Status1 = New valrevexLabel
        Me.lblM_Status1 = New valrevexHeader
        Me.lblE_Status1 = New valrevexHeader
        Me.grbTestSetup1 = New System.Windows.Forms.GroupBox
        Me.cb1kHz0dBmTone1 = New valrevexComboBox
        Me.lbl1kHz0dBmTone1 = New valrevexHeader
        Me.Loopback1 = New valrevexComboBox
        Me.lblLoopback1 = New valrevexHeader
        Me.XmtSigTestMode1 = New valrevexComboBox
        Me.lblXmtSigTestMode1 = New valrevexHeader
        Me.RcvSigTestMode1 = New valrevexComboBox
        Me.lblRcvSigTestMode1 = New valrevexHeader
        Me.grbSignalSetup1 = New System.Windows.Forms.GroupBox
        Me.OffHookPattern1 = New valrevexComboBox
        Me.lblOffHookPattern1 = New valrevexHeader
        Me.OnHookPattern1 = New valrevexComboBox
        Me.lblOnHookPattern1 = New valrevexHeader
        Me.SignallingType1 = New valrevexComboBox
        Me.lblSignallingType1 = New valrevexHeader
        Me.grbVFSetup1 = New System.Windows.Forms.GroupBox
        Me.RcvLevel1 = New valrevexSpinBoxDec
        Me.XmtLevel1 = New valrevexSpinBoxDec
        Me.lblRcvLevel1 = New valrevexHeader
        Me.lblXmtLevel1 = New valrevexHeader
        Me.grbCircuitAddress1 = New System.Windows.Forms.GroupBox
        Me.Addressable1 = New valrevexCheckBox
        Me.XmtAddress1 = New valrevexSpinBoxInt
        Me.lblXmtAddress1 = New valrevexHeader
        Me.RcvAddress1 = New valrevexLabel
        Me.ExpAddress1 = New valrevexSpinBoxInt
        Me.lblExpAddress1 = New valrevexHeader
        Me.lblRcvAddress1 = New valrevexHeader
        Me.tabPort2 = New System.Windows.Forms.TabPage
        Me.grbCircuitAddress2 = New System.Windows.Forms.GroupBox
        Me.Addressable2 = New valrevexCheckBox
        Me.XmtAddress2 = New valrevexSpinBoxInt
        Me.lblXmtAddress2 = New valrevexHeader
        Me.RcvAddress2 = New valrevexLabel
        Me.ExpAddress2 = New valrevexSpinBoxInt
        Me.lblExpAddress2 = New valrevexHeader
        Me.lblRcvAddress2 = New valrevexHeader
        Me.grbChannelSetup2 = New System.Windows.Forms.GroupBox
        Me.PCMcode2 = New valrevexComboBox
        Me.lblPCMcode2 = New valrevexHeader
        Me.Channel2 = New valrevexComboBox
        Me.lblChannel2 = New valrevexHeader
        Me.grbVFSetup2 = New System.Windows.Forms.GroupBox
        Me.RcvLevel2 = New valrevexSpinBoxDec
        Me.XmtLevel2 = New valrevexSpinBoxDec
        Me.lblRcvLevel2 = New valrevexHeader
        Me.lblXmtLevel2 = New valrevexHeader
        Me.grbTestSetup2 = New System.Windows.Forms.GroupBox
        Me.cb1kHz0dBmTone2 = New valrevexComboBox
        Me.lbl1kHz0dBmTone2 = New valrevexHeader
        Me.Loopback2 = New valrevexComboBox
        Me.lblLoopback2 = New valrevexHeader
        Me.XmtSigTestMode2 = New valrevexComboBox
        Me.lblXmtSigTestMode2 = New valrevexHeader
        Me.RcvSigTestMode2 = New valrevexComboBox
        Me.lblRcvSigTestMode2 = New valrevexHeader
        Me.grbSignallingMonitor2 = New System.Windows.Forms.GroupBox
        Me.E_Status2 = New valrevexLabel
        Me.M_Status2 = New valrevexLabel
        Me.lblM_Status2 = New valrevexHeader
        Me.lblE_Status2 = New valrevexHeader
        Me.grbSignalSetup2 = New System.Windows.Forms.GroupBox
        Me.OffHookPattern2 = New valrevexComboBox
        Me.lblOffHookPattern2 = New valrevexHeader
        Me.OnHookPattern2 = New valrevexComboBox
        Me.lblOnHookPattern2 = New valrevexHeader
        Me.SignallingType2 = New valrevexComboBox
        Me.lblSignallingType2 = New valrevexHeader
        Me.tabPort3 = New System.Windows.Forms.TabPage
        Me.grbCircuitAddress3 = New System.Windows.Forms.GroupBox
        Me.Addressable3 = New valrevexCheckBox
        Me.XmtAddress3 = New valrevexSpinBoxInt
        Me.lblXmtAddress3 = New valrevexHeader
        Me.RcvAddress3 = New valrevexLabel
        Me.ExpAddress3 = New valrevexSpinBoxInt
        Me.lblExpAddress3 = New valrevexHeader
        Me.lblRcvAddress3 = New valrevexHeader
        Me.grbChannelSetup3 = New System.Windows.Forms.GroupBox
        Me.PCMcode3 = New valrevexComboBox
        Me.lblPCMcode3 = New valrevexHeader
        Me.Channel3 = New valrevexComboBox
        Me.lblChannel3 = New valrevexHeader
        Me.grbVFSetup3 = New System.Windows.Forms.GroupBox
        Me.RcvLevel3 = New valrevexSpinBoxDec
        Me.XmtLevel3 = New valrevexSpinBoxDec
        Me.lblRcvLevel3 = New valrevexHeader
        Me.lblXmtLevel3 = New valrevexHeader
        Me.grbTestSetup3 = New System.Windows.Forms.GroupBox
        Me.cb1kHz0dBmTone3 = New valrevexComboBox
        Me.lbl1kHz0dBmTone3 = New valrevexHeader
        Me.Loopback3 = New valrevexComboBox
        Me.lblLoopback3 = New valrevexHeader
        Me.XmtSigTestMode3 = New valrevexComboBox
        Me.lblXmtSigTestMode3 = New valrevexHeader
        Me.RcvSigTestMode3 = New valrevexComboBox
        Me.lblRcvSigTestMode3 = New valrevexHeader
        Me.grbSignallingMonitor3 = New System.Windows.Forms.GroupBox
        Me.E_Status3 = New valrevexLabel
        Me.M_Status3 = New valrevexLabel
        Me.lblM_Status3 = New valrevexHeader
        Me.lblE_Status3 = New valrevexHeader
        Me.grbSignalSetup3 = New System.Windows.Forms.GroupBox
        Me.OffHookPattern3 = New valrevexComboBox
        Me.lblOffHookPattern3 = New valrevexHeader
        Me.OnHookPattern3 = New valrevexComboBox
        Me.lblOnHookPattern3 = New valrevexHeader
        Me.SignallingType3 = New valrevexComboBox
        Me.lblSignallingType3 = New valrevexHeader
        Me.tabPort4 = New System.Windows.Forms.TabPage
        Me.grbCircuitAddress4 = New System.Windows.Forms.GroupBox
        Me.Addressable4 = New valrevexCheckBox
        Me.XmtAddress4 = New valrevexSpinBoxInt
        Me.lblXmtAddress4 = New valrevexHeader
        Me.RcvAddress4 = New valrevexLabel
        Me.ExpAddress4 = New valrevexSpinBoxInt
        Me.lblExpAddress4 = New valrevexHeader
        Me.lblRcvAddress4 = New valrevexHeader
        Me.grbChannelSetup4 = New System.Windows.Forms.GroupBox
        Me.PCMcode4 = New valrevexComboBox
        Me.lblPCMcode4 = New valrevexHeader
        Me.Channel4 = New valrevexComboBox
        Me.lblChannel4 = New valrevexHeader
        Me.grbVFSetup4 = New System.Windows.Forms.GroupBox
        Me.RcvLevel4 = New valrevexSpinBoxDec
        Me.XmtLevel4 = New valrevexSpinBoxDec
        Me.lblRcvLevel4 = New valrevexHeader
        Me.lblXmtLevel4 = New valrevexHeader
        Me.grbTestSetup4 = New System.Windows.Forms.GroupBox
        Me.cb1kHz0dBmTone4 = New valrevexComboBox
        Me.lbl1kHz0dBmTone4 = New valrevexHeader
        Me.Loopback4 = New valrevexComboBox
        Me.lblLoopback4 = New valrevexHeader
        Me.XmtSigTestMode4 = New valrevexComboBox
        Me.lblXmtSigTestMode4 = New valrevexHeader
        Me.RcvSigTestMode4 = New valrevexComboBox
        Me.lblRcvSigTestMode4 = New valrevexHeader
        Me.grbSignallingMonitor4 = New System.Windows.Forms.GroupBox
        Me.E_Status4 = New valrevexLabel
        Me.M_Status4 = New valrevexLabel
        Me.lblM_Status4 = New valrevexHeader
        Me.lblE_Status4 = New valrevexHeader
        Me.grbSignalSetup4 = New System.Windows.Forms.GroupBox
        Me.OffHookPattern4 = New valrevexComboBox
        Me.lblOffHookPattern4 = New valrevexHeader
        Me.OnHookPattern4 = New valrevexComboBox
        Me.lblOnHookPattern4 = New valrevexHeader
        Me.SignallingType4 = New valrevexComboBox
        Me.lblSignallingType4 = New valrevexHeader
        Me.tabFirmware = New System.Windows.Forms.TabPage
        Me.grbFirmware = New System.Windows.Forms.GroupBox
        Me.grbPackage2 = New System.Windows.Forms.GroupBox
        Me.BootPackage2 = New valrevexCheckBox
        Me.Reboot2 = New valrevexCheckBox
        Me.Package2Status = New valrevexLabel
        Me.lblPackage2Status = New valrevexHeader
        Me.Package2Version = New valrevexLabel
        Me.lblPackage2Version = New valrevexHeader
        Me.grbPackage1 = New System.Windows.Forms.GroupBox
        Me.BootPackage1 = New valrevexCheckBox
        Me.Reboot1 = New valrevexCheckBox
        Me.Package1Status = New valrevexLabel
        Me.lblPackage1Status = New valrevexHeader
        Me.Package1Version = New valrevexLabel
        Me.lblPackage1Version = New valrevexHeader
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSignalMonitor.SuspendLayout()
        Me.CommonPanel.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.PortsTabControl.SuspendLayout()
        Me.tabPort1.SuspendLayout()
        Me.grbChannelSetup1.SuspendLayout()
        Me.grbSignallingMonitor1.SuspendLayout()
        Me.grbTestSetup1.SuspendLayout()
        Me.grbSignalSetup1.SuspendLayout()
        Me.grbVFSetup1.SuspendLayout()
        CType(Me.RcvLevel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbCircuitAddress1.SuspendLayout()
        CType(Me.XmtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPort2.SuspendLayout()
        Me.grbCircuitAddress2.SuspendLayout()
        CType(Me.XmtAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbChannelSetup2.SuspendLayout()
        Me.grbVFSetup2.SuspendLayout()
        CType(Me.RcvLevel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTestSetup2.SuspendLayout()
        Me.grbSignallingMonitor2.SuspendLayout()
        Me.grbSignalSetup2.SuspendLayout()
        Me.tabPort3.SuspendLayout()
        Me.grbCircuitAddress3.SuspendLayout()
        CType(Me.XmtAddress3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpAddress3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbChannelSetup3.SuspendLayout()
        Me.grbVFSetup3.SuspendLayout()
        CType(Me.RcvLevel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTestSetup3.SuspendLayout()
        Me.grbSignallingMonitor3.SuspendLayout()
        Me.grbSignalSetup3.SuspendLayout()
        Me.tabPort4.SuspendLayout()
        Me.grbCircuitAddress4.SuspendLayout()
        CType(Me.XmtAddress4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpAddress4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbChannelSetup4.SuspendLayout()
        Me.grbVFSetup4.SuspendLayout()
        CType(Me.RcvLevel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTestSetup4.SuspendLayout()
        Me.grbSignallingMonitor4.SuspendLayout()
        Me.grbSignalSetup4.SuspendLayout()
        Me.tabFirmware.SuspendLayout()
        Me.grbFirmware.SuspendLayout()
        Me.grbPackage2.SuspendLayout()
        Me.grbPackage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(496, 24)
        Me.lblUnitName.Text = "4WVF (86444-28)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 464)
        Me.lblHelp.Size = New System.Drawing.Size(496, 60)
        Me.lblHelp.TabIndex = 126
        '
        'grbAddress
        '
        Me.grbAddress.Controls.Add(Me.Slot)
        Me.grbAddress.Controls.Add(Me.Shelf)
        Me.grbAddress.Controls.Add(Me.Rack)
        Me.grbAddress.Controls.Add(Me.lblSlot)
        Me.grbAddress.Controls.Add(Me.lblShelf)
        Me.grbAddress.Controls.Add(Me.lblRack)
        Me.grbAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbAddress.Location = New System.Drawing.Point(2, 14)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(228, 52)
        Me.grbAddress.TabIndex = 114
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(182, 24)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(38, 21)
        Me.Slot.TabIndex = 120
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(110, 24)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(38, 21)
        Me.Shelf.TabIndex = 118
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(35, 24)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(38, 21)
        Me.Rack.TabIndex = 116
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(156, 24)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(56, 21)
        Me.lblSlot.TabIndex = 119
        Me.lblSlot.Text = "Slot "
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(77, 24)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(48, 21)
        Me.lblShelf.TabIndex = 117
        Me.lblShelf.Text = "Shelf "
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(4, 24)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(48, 21)
        Me.lblRack.TabIndex = 115
        Me.lblRack.Text = "Rack "
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbSignalMonitor
        '
        Me.grbSignalMonitor.Controls.Add(Me.UnitStatus)
        Me.grbSignalMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbSignalMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbSignalMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbSignalMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalMonitor.Location = New System.Drawing.Point(236, 2)
        Me.grbSignalMonitor.Name = "grbSignalMonitor"
        Me.grbSignalMonitor.Size = New System.Drawing.Size(236, 64)
        Me.grbSignalMonitor.TabIndex = 121
        Me.grbSignalMonitor.TabStop = False
        Me.grbSignalMonitor.Text = " Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(122, 14)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(106, 21)
        Me.UnitStatus.TabIndex = 123
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitStatus.Location = New System.Drawing.Point(7, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(127, 21)
        Me.lblUnitStatus.TabIndex = 122
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(122, 38)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(106, 21)
        Me.UnitTemperature.TabIndex = 125
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 38)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(127, 21)
        Me.lblUnitTemperature.TabIndex = 124
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'CommonPanel
        '
        Me.CommonPanel.Controls.Add(Me.grbSignalMonitor)
        Me.CommonPanel.Controls.Add(Me.grbAddress)
        Me.CommonPanel.Location = New System.Drawing.Point(3, 333)
        Me.CommonPanel.Name = "CommonPanel"
        Me.CommonPanel.Size = New System.Drawing.Size(482, 73)
        Me.CommonPanel.TabIndex = 23
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tabMain)
        Me.MainTabControl.Controls.Add(Me.tabFirmware)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 27)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(495, 436)
        Me.MainTabControl.TabIndex = 127
        '
        'tabMain
        '
        Me.tabMain.BackColor = System.Drawing.SystemColors.Control
        Me.tabMain.Controls.Add(Me.PortsTabControl)
        Me.tabMain.Controls.Add(Me.CommonPanel)
        Me.tabMain.Location = New System.Drawing.Point(4, 23)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMain.Size = New System.Drawing.Size(487, 409)
        Me.tabMain.TabIndex = 0
        Me.tabMain.Text = "Main"
        '
        'PortsTabControl
        '
        Me.PortsTabControl.Controls.Add(Me.tabPort1)
        Me.PortsTabControl.Controls.Add(Me.tabPort2)
        Me.PortsTabControl.Controls.Add(Me.tabPort3)
        Me.PortsTabControl.Controls.Add(Me.tabPort4)
        Me.PortsTabControl.Location = New System.Drawing.Point(3, 3)
        Me.PortsTabControl.Name = "PortsTabControl"
        Me.PortsTabControl.SelectedIndex = 0
        Me.PortsTabControl.Size = New System.Drawing.Size(484, 330)
        Me.PortsTabControl.TabIndex = 24
        '
        'tabPort1
        '
        Me.tabPort1.BackColor = System.Drawing.SystemColors.Control
        Me.tabPort1.Controls.Add(Me.grbChannelSetup1)
        Me.tabPort1.Controls.Add(Me.grbSignallingMonitor1)
        Me.tabPort1.Controls.Add(Me.grbTestSetup1)
        Me.tabPort1.Controls.Add(Me.grbSignalSetup1)
        Me.tabPort1.Controls.Add(Me.grbVFSetup1)
        Me.tabPort1.Controls.Add(Me.grbCircuitAddress1)
        Me.tabPort1.Location = New System.Drawing.Point(4, 23)
        Me.tabPort1.Name = "tabPort1"
        Me.tabPort1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPort1.Size = New System.Drawing.Size(476, 303)
        Me.tabPort1.TabIndex = 0
        Me.tabPort1.Text = "Port 1"
        '
        'grbChannelSetup1
        '
        Me.grbChannelSetup1.Controls.Add(Me.PCMcode1)
        Me.grbChannelSetup1.Controls.Add(Me.lblPCMcode1)
        Me.grbChannelSetup1.Controls.Add(Me.Channel1)
        Me.grbChannelSetup1.Controls.Add(Me.lblChannel1)
        Me.grbChannelSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup1.Location = New System.Drawing.Point(3, 6)
        Me.grbChannelSetup1.Name = "grbChannelSetup1"
        Me.grbChannelSetup1.Size = New System.Drawing.Size(223, 72)
        Me.grbChannelSetup1.TabIndex = 133
        Me.grbChannelSetup1.TabStop = False
        Me.grbChannelSetup1.Text = " Channel Setup "
        '
        'PCMcode1
        '
        Me.PCMcode1.BackColor = System.Drawing.SystemColors.Window
        Me.PCMcode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PCMcode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCMcode1.ForeColor = System.Drawing.Color.Black
        Me.PCMcode1.FormatToType = valrevexComboBox.FormatType.None
        Me.PCMcode1.Location = New System.Drawing.Point(118, 43)
        Me.PCMcode1.MaxDropDownItems = 5
        Me.PCMcode1.Name = "PCMcode1"
        Me.PCMcode1.Size = New System.Drawing.Size(98, 21)
        Me.PCMcode1.TabIndex = 6
        Me.PCMcode1.ValuesToDiscard = Nothing
        Me.PCMcode1.ValuesToKeep = Nothing
        Me.PCMcode1.valrevexDisableText = False
        Me.PCMcode1.valrevexDpAdditionalValue = Nothing
        Me.PCMcode1.valrevexDpMax = 0
        Me.PCMcode1.valrevexDpMin = 0
        Me.PCMcode1.valrevexDpName = "PCMcode"
        Me.PCMcode1.valrevexGrpIndex = 1
        '
        'lblPCMcode1
        '
        Me.lblPCMcode1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCMcode1.Location = New System.Drawing.Point(7, 43)
        Me.lblPCMcode1.Name = "lblPCMcode1"
        Me.lblPCMcode1.Size = New System.Drawing.Size(160, 21)
        Me.lblPCMcode1.TabIndex = 5
        Me.lblPCMcode1.Text = "PCM Companding"
        Me.lblPCMcode1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcode1.valrevexDpName = "PCMcode"
        Me.lblPCMcode1.valrevexGrpIndex = 1
        '
        'Channel1
        '
        Me.Channel1.BackColor = System.Drawing.SystemColors.Window
        Me.Channel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel1.ForeColor = System.Drawing.Color.Black
        Me.Channel1.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel1.Location = New System.Drawing.Point(118, 19)
        Me.Channel1.MaxDropDownItems = 26
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(98, 21)
        Me.Channel1.TabIndex = 4
        Me.Channel1.ValuesToDiscard = Nothing
        Me.Channel1.ValuesToKeep = Nothing
        Me.Channel1.valrevexDisableText = False
        Me.Channel1.valrevexDpAdditionalValue = "-"
        Me.Channel1.valrevexDpFillType = 1
        Me.Channel1.valrevexDpMax = 24
        Me.Channel1.valrevexDpMin = 1
        Me.Channel1.valrevexDpName = "Channel"
        Me.Channel1.valrevexGrpIndex = 1
        '
        'lblChannel1
        '
        Me.lblChannel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel1.Location = New System.Drawing.Point(7, 19)
        Me.lblChannel1.Name = "lblChannel1"
        Me.lblChannel1.Size = New System.Drawing.Size(160, 21)
        Me.lblChannel1.TabIndex = 3
        Me.lblChannel1.Text = "Channel "
        Me.lblChannel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel1.valrevexDpName = "Channel"
        Me.lblChannel1.valrevexGrpIndex = 1
        '
        'grbSignallingMonitor1
        '
        Me.grbSignallingMonitor1.Controls.Add(Me.E_Status1)
        Me.grbSignallingMonitor1.Controls.Add(Me.M_Status1)
        Me.grbSignallingMonitor1.Controls.Add(Me.lblM_Status1)
        Me.grbSignallingMonitor1.Controls.Add(Me.lblE_Status1)
        Me.grbSignallingMonitor1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignallingMonitor1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignallingMonitor1.Location = New System.Drawing.Point(232, 227)
        Me.grbSignallingMonitor1.Name = "grbSignallingMonitor1"
        Me.grbSignallingMonitor1.Size = New System.Drawing.Size(236, 72)
        Me.grbSignallingMonitor1.TabIndex = 137
        Me.grbSignallingMonitor1.TabStop = False
        Me.grbSignallingMonitor1.Text = " Signaling Monitor"
        '
        'E_Status1
        '
        Me.E_Status1.BackColor = System.Drawing.SystemColors.Control
        Me.E_Status1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_Status1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Status1.ForeColor = System.Drawing.Color.Black
        Me.E_Status1.FormatToType = valrevexLabel.FormatType.None
        Me.E_Status1.Location = New System.Drawing.Point(124, 17)
        Me.E_Status1.Name = "E_Status1"
        Me.E_Status1.Size = New System.Drawing.Size(106, 21)
        Me.E_Status1.TabIndex = 57
        Me.E_Status1.Text = "-"
        Me.E_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status1.valrevexDisableBackColor = False
        Me.E_Status1.valrevexDisableText = True
        Me.E_Status1.valrevexDpName = "E_Status"
        Me.E_Status1.valrevexGrpIndex = 1
        '
        'M_Status1
        '
        Me.M_Status1.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status1.ForeColor = System.Drawing.Color.Black
        Me.M_Status1.FormatToType = valrevexLabel.FormatType.None
        Me.M_Status1.Location = New System.Drawing.Point(124, 41)
        Me.M_Status1.Name = "M_Status1"
        Me.M_Status1.Size = New System.Drawing.Size(106, 21)
        Me.M_Status1.TabIndex = 59
        Me.M_Status1.Text = "-"
        Me.M_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status1.valrevexDisableBackColor = False
        Me.M_Status1.valrevexDisableText = True
        Me.M_Status1.valrevexDpName = "M_Status"
        Me.M_Status1.valrevexGrpIndex = 1
        '
        'lblM_Status1
        '
        Me.lblM_Status1.Enabled = False
        Me.lblM_Status1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Status1.Location = New System.Drawing.Point(9, 42)
        Me.lblM_Status1.Name = "lblM_Status1"
        Me.lblM_Status1.Size = New System.Drawing.Size(137, 21)
        Me.lblM_Status1.TabIndex = 58
        Me.lblM_Status1.Text = "M Lead"
        Me.lblM_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblM_Status1.valrevexDpName = "M_Status"
        Me.lblM_Status1.valrevexGrpIndex = 1
        '
        'lblE_Status1
        '
        Me.lblE_Status1.Enabled = False
        Me.lblE_Status1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE_Status1.Location = New System.Drawing.Point(9, 18)
        Me.lblE_Status1.Name = "lblE_Status1"
        Me.lblE_Status1.Size = New System.Drawing.Size(137, 21)
        Me.lblE_Status1.TabIndex = 56
        Me.lblE_Status1.Text = "E Lead"
        Me.lblE_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE_Status1.valrevexDpName = "E_Status"
        Me.lblE_Status1.valrevexGrpIndex = 1
        '
        'grbTestSetup1
        '
        Me.grbTestSetup1.Controls.Add(Me.cb1kHz0dBmTone1)
        Me.grbTestSetup1.Controls.Add(Me.lbl1kHz0dBmTone1)
        Me.grbTestSetup1.Controls.Add(Me.Loopback1)
        Me.grbTestSetup1.Controls.Add(Me.lblLoopback1)
        Me.grbTestSetup1.Controls.Add(Me.XmtSigTestMode1)
        Me.grbTestSetup1.Controls.Add(Me.lblXmtSigTestMode1)
        Me.grbTestSetup1.Controls.Add(Me.RcvSigTestMode1)
        Me.grbTestSetup1.Controls.Add(Me.lblRcvSigTestMode1)
        Me.grbTestSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTestSetup1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTestSetup1.Location = New System.Drawing.Point(232, 104)
        Me.grbTestSetup1.Name = "grbTestSetup1"
        Me.grbTestSetup1.Size = New System.Drawing.Size(236, 116)
        Me.grbTestSetup1.TabIndex = 136
        Me.grbTestSetup1.TabStop = False
        Me.grbTestSetup1.Text = " Test Setup "
        '
        'cb1kHz0dBmTone1
        '
        Me.cb1kHz0dBmTone1.BackColor = System.Drawing.SystemColors.Window
        Me.cb1kHz0dBmTone1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb1kHz0dBmTone1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1kHz0dBmTone1.ForeColor = System.Drawing.Color.Black
        Me.cb1kHz0dBmTone1.FormatToType = valrevexComboBox.FormatType.None
        Me.cb1kHz0dBmTone1.Location = New System.Drawing.Point(124, 39)
        Me.cb1kHz0dBmTone1.MaxDropDownItems = 5
        Me.cb1kHz0dBmTone1.Name = "cb1kHz0dBmTone1"
        Me.cb1kHz0dBmTone1.Size = New System.Drawing.Size(106, 21)
        Me.cb1kHz0dBmTone1.TabIndex = 54
        Me.cb1kHz0dBmTone1.ValuesToDiscard = Nothing
        Me.cb1kHz0dBmTone1.ValuesToKeep = Nothing
        Me.cb1kHz0dBmTone1.valrevexDisableText = False
        Me.cb1kHz0dBmTone1.valrevexDpAdditionalValue = Nothing
        Me.cb1kHz0dBmTone1.valrevexDpMax = 0
        Me.cb1kHz0dBmTone1.valrevexDpMin = 0
        Me.cb1kHz0dBmTone1.valrevexDpName = "1kHz0dBmTone"
        Me.cb1kHz0dBmTone1.valrevexGrpIndex = 1
        '
        'lbl1kHz0dBmTone1
        '
        Me.lbl1kHz0dBmTone1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbl1kHz0dBmTone1.Location = New System.Drawing.Point(7, 39)
        Me.lbl1kHz0dBmTone1.Name = "lbl1kHz0dBmTone1"
        Me.lbl1kHz0dBmTone1.Size = New System.Drawing.Size(139, 21)
        Me.lbl1kHz0dBmTone1.TabIndex = 53
        Me.lbl1kHz0dBmTone1.Text = "1 kHz, 0 dBm0 Tone"
        Me.lbl1kHz0dBmTone1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1kHz0dBmTone1.valrevexDpName = "1kHz0dBmTone"
        Me.lbl1kHz0dBmTone1.valrevexGrpIndex = 1
        '
        'Loopback1
        '
        Me.Loopback1.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback1.ForeColor = System.Drawing.Color.Black
        Me.Loopback1.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback1.Location = New System.Drawing.Point(124, 16)
        Me.Loopback1.MaxDropDownItems = 5
        Me.Loopback1.Name = "Loopback1"
        Me.Loopback1.Size = New System.Drawing.Size(106, 21)
        Me.Loopback1.TabIndex = 52
        Me.Loopback1.ValuesToDiscard = Nothing
        Me.Loopback1.ValuesToKeep = Nothing
        Me.Loopback1.valrevexDisableText = False
        Me.Loopback1.valrevexDpAdditionalValue = Nothing
        Me.Loopback1.valrevexDpMax = 0
        Me.Loopback1.valrevexDpMin = 0
        Me.Loopback1.valrevexDpName = "Loopback"
        Me.Loopback1.valrevexGrpIndex = 1
        '
        'lblLoopback1
        '
        Me.lblLoopback1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopback1.Location = New System.Drawing.Point(7, 16)
        Me.lblLoopback1.Name = "lblLoopback1"
        Me.lblLoopback1.Size = New System.Drawing.Size(139, 21)
        Me.lblLoopback1.TabIndex = 51
        Me.lblLoopback1.Text = "Loopback"
        Me.lblLoopback1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback1.valrevexDpName = "Loopback"
        Me.lblLoopback1.valrevexGrpIndex = 1
        '
        'XmtSigTestMode1
        '
        Me.XmtSigTestMode1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtSigTestMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtSigTestMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigTestMode1.ForeColor = System.Drawing.Color.Black
        Me.XmtSigTestMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtSigTestMode1.Location = New System.Drawing.Point(124, 62)
        Me.XmtSigTestMode1.MaxDropDownItems = 5
        Me.XmtSigTestMode1.Name = "XmtSigTestMode1"
        Me.XmtSigTestMode1.Size = New System.Drawing.Size(106, 21)
        Me.XmtSigTestMode1.TabIndex = 23
        Me.XmtSigTestMode1.Text = "-"
        Me.XmtSigTestMode1.ValuesToDiscard = Nothing
        Me.XmtSigTestMode1.ValuesToKeep = Nothing
        Me.XmtSigTestMode1.valrevexDisableText = True
        Me.XmtSigTestMode1.valrevexDpAdditionalValue = Nothing
        Me.XmtSigTestMode1.valrevexDpMax = 0
        Me.XmtSigTestMode1.valrevexDpMin = 0
        Me.XmtSigTestMode1.valrevexDpName = "XmtSigTestMode"
        Me.XmtSigTestMode1.valrevexGrpIndex = 1
        '
        'lblXmtSigTestMode1
        '
        Me.lblXmtSigTestMode1.Enabled = False
        Me.lblXmtSigTestMode1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigTestMode1.Location = New System.Drawing.Point(7, 62)
        Me.lblXmtSigTestMode1.Name = "lblXmtSigTestMode1"
        Me.lblXmtSigTestMode1.Size = New System.Drawing.Size(139, 21)
        Me.lblXmtSigTestMode1.TabIndex = 22
        Me.lblXmtSigTestMode1.Text = "XMT Signaling"
        Me.lblXmtSigTestMode1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigTestMode1.valrevexDpName = "XmtSigTestMode"
        Me.lblXmtSigTestMode1.valrevexGrpIndex = 1
        '
        'RcvSigTestMode1
        '
        Me.RcvSigTestMode1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvSigTestMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvSigTestMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigTestMode1.ForeColor = System.Drawing.Color.Black
        Me.RcvSigTestMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvSigTestMode1.Location = New System.Drawing.Point(124, 85)
        Me.RcvSigTestMode1.MaxDropDownItems = 5
        Me.RcvSigTestMode1.Name = "RcvSigTestMode1"
        Me.RcvSigTestMode1.Size = New System.Drawing.Size(106, 21)
        Me.RcvSigTestMode1.TabIndex = 25
        Me.RcvSigTestMode1.Text = "-"
        Me.RcvSigTestMode1.ValuesToDiscard = Nothing
        Me.RcvSigTestMode1.ValuesToKeep = Nothing
        Me.RcvSigTestMode1.valrevexDisableText = True
        Me.RcvSigTestMode1.valrevexDpAdditionalValue = Nothing
        Me.RcvSigTestMode1.valrevexDpMax = 0
        Me.RcvSigTestMode1.valrevexDpMin = 0
        Me.RcvSigTestMode1.valrevexDpName = "RcvSigTestMode"
        Me.RcvSigTestMode1.valrevexGrpIndex = 1
        '
        'lblRcvSigTestMode1
        '
        Me.lblRcvSigTestMode1.Enabled = False
        Me.lblRcvSigTestMode1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigTestMode1.Location = New System.Drawing.Point(7, 85)
        Me.lblRcvSigTestMode1.Name = "lblRcvSigTestMode1"
        Me.lblRcvSigTestMode1.Size = New System.Drawing.Size(139, 21)
        Me.lblRcvSigTestMode1.TabIndex = 24
        Me.lblRcvSigTestMode1.Text = "RCV Signaling"
        Me.lblRcvSigTestMode1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigTestMode1.valrevexDpName = "RcvSigTestMode"
        Me.lblRcvSigTestMode1.valrevexGrpIndex = 1
        '
        'grbSignalSetup1
        '
        Me.grbSignalSetup1.Controls.Add(Me.OffHookPattern1)
        Me.grbSignalSetup1.Controls.Add(Me.lblOffHookPattern1)
        Me.grbSignalSetup1.Controls.Add(Me.OnHookPattern1)
        Me.grbSignalSetup1.Controls.Add(Me.lblOnHookPattern1)
        Me.grbSignalSetup1.Controls.Add(Me.SignallingType1)
        Me.grbSignalSetup1.Controls.Add(Me.lblSignallingType1)
        Me.grbSignalSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalSetup1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalSetup1.Location = New System.Drawing.Point(232, 6)
        Me.grbSignalSetup1.Name = "grbSignalSetup1"
        Me.grbSignalSetup1.Size = New System.Drawing.Size(236, 92)
        Me.grbSignalSetup1.TabIndex = 134
        Me.grbSignalSetup1.TabStop = False
        Me.grbSignalSetup1.Text = " Signaling Setup "
        '
        'OffHookPattern1
        '
        Me.OffHookPattern1.BackColor = System.Drawing.SystemColors.Control
        Me.OffHookPattern1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OffHookPattern1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffHookPattern1.ForeColor = System.Drawing.Color.Black
        Me.OffHookPattern1.FormatToType = valrevexComboBox.FormatType.None
        Me.OffHookPattern1.Location = New System.Drawing.Point(124, 63)
        Me.OffHookPattern1.MaxDropDownItems = 5
        Me.OffHookPattern1.Name = "OffHookPattern1"
        Me.OffHookPattern1.Size = New System.Drawing.Size(106, 21)
        Me.OffHookPattern1.TabIndex = 21
        Me.OffHookPattern1.Text = "-"
        Me.OffHookPattern1.ValuesToDiscard = Nothing
        Me.OffHookPattern1.ValuesToKeep = Nothing
        Me.OffHookPattern1.valrevexDisableText = True
        Me.OffHookPattern1.valrevexDpAdditionalValue = Nothing
        Me.OffHookPattern1.valrevexDpMax = 0
        Me.OffHookPattern1.valrevexDpMin = 0
        Me.OffHookPattern1.valrevexDpName = "OffHookPattern"
        Me.OffHookPattern1.valrevexGrpIndex = 1
        '
        'lblOffHookPattern1
        '
        Me.lblOffHookPattern1.Enabled = False
        Me.lblOffHookPattern1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOffHookPattern1.Location = New System.Drawing.Point(7, 63)
        Me.lblOffHookPattern1.Name = "lblOffHookPattern1"
        Me.lblOffHookPattern1.Size = New System.Drawing.Size(157, 21)
        Me.lblOffHookPattern1.TabIndex = 20
        Me.lblOffHookPattern1.Text = "Off-Hook Pattern"
        Me.lblOffHookPattern1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOffHookPattern1.valrevexDpName = "OffHookPattern"
        Me.lblOffHookPattern1.valrevexGrpIndex = 1
        '
        'OnHookPattern1
        '
        Me.OnHookPattern1.BackColor = System.Drawing.SystemColors.Control
        Me.OnHookPattern1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OnHookPattern1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnHookPattern1.ForeColor = System.Drawing.Color.Black
        Me.OnHookPattern1.FormatToType = valrevexComboBox.FormatType.None
        Me.OnHookPattern1.Location = New System.Drawing.Point(124, 41)
        Me.OnHookPattern1.MaxDropDownItems = 5
        Me.OnHookPattern1.Name = "OnHookPattern1"
        Me.OnHookPattern1.Size = New System.Drawing.Size(106, 21)
        Me.OnHookPattern1.TabIndex = 19
        Me.OnHookPattern1.Text = "-"
        Me.OnHookPattern1.ValuesToDiscard = Nothing
        Me.OnHookPattern1.ValuesToKeep = Nothing
        Me.OnHookPattern1.valrevexDisableText = True
        Me.OnHookPattern1.valrevexDpAdditionalValue = Nothing
        Me.OnHookPattern1.valrevexDpMax = 0
        Me.OnHookPattern1.valrevexDpMin = 0
        Me.OnHookPattern1.valrevexDpName = "OnHookPattern"
        Me.OnHookPattern1.valrevexGrpIndex = 1
        '
        'lblOnHookPattern1
        '
        Me.lblOnHookPattern1.Enabled = False
        Me.lblOnHookPattern1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOnHookPattern1.Location = New System.Drawing.Point(7, 41)
        Me.lblOnHookPattern1.Name = "lblOnHookPattern1"
        Me.lblOnHookPattern1.Size = New System.Drawing.Size(157, 21)
        Me.lblOnHookPattern1.TabIndex = 18
        Me.lblOnHookPattern1.Text = "On-Hook Pattern"
        Me.lblOnHookPattern1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOnHookPattern1.valrevexDpName = "OnHookPattern"
        Me.lblOnHookPattern1.valrevexGrpIndex = 1
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
