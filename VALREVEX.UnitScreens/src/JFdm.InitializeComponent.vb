' Lays out the unit screen's four tabs, binding each control to a data point by name and group
' index.
Imports ValrevexControls
Partial Class JFdm
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabFdmStatus = New System.Windows.Forms.TabPage()
        Me.grbUnit = New System.Windows.Forms.GroupBox()
        Me.lblRack = New ValrevexControls.valrevexHeader()
        Me.Rack = New ValrevexControls.valrevexSpinBoxInt()
        Me.lblShelf = New ValrevexControls.valrevexHeader()
        Me.Shelf = New ValrevexControls.valrevexSpinBoxInt()
        Me.lblSlot = New ValrevexControls.valrevexHeader()
        Me.Slot = New ValrevexControls.valrevexSpinBoxInt()
        Me.grbTestSetup = New System.Windows.Forms.GroupBox()
        Me.lblLoopback = New ValrevexControls.valrevexHeader()
        Me.Loopback = New ValrevexControls.valrevexComboBox()
        Me.grbMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitStatus = New ValrevexControls.valrevexLabel()
        Me.lblTemperature = New ValrevexControls.valrevexHeader()
        Me.Temperature = New ValrevexControls.valrevexLabel()
        Me.V15Volts = New ValrevexControls.valrevexLabel()
        Me.lbl15vVolts = New ValrevexControls.valrevexHeader()
        Me.V5Volts = New ValrevexControls.valrevexLabel()
        Me.lbl5vVolts = New ValrevexControls.valrevexHeader()
        Me.lblVcxoVolts = New ValrevexControls.valrevexHeader()
        Me.VcxoVolts = New ValrevexControls.valrevexLabel()
        Me.lblVcoVolts = New ValrevexControls.valrevexHeader()
        Me.VcoVolts = New ValrevexControls.valrevexLabel()
        Me.lblStatus = New ValrevexControls.valrevexHeader()
        Me.grbSetup = New System.Windows.Forms.GroupBox()
        Me.PortSlots = New ValrevexControls.valrevexComboBox()
        Me.lblVtStatus = New System.Windows.Forms.Label()
        Me.VtStatus = New System.Windows.Forms.Label()
        Me.lblVts = New System.Windows.Forms.Label()
        Me.Vts = New System.Windows.Forms.Label()
        Me.Output = New ValrevexControls.valrevexLabel()
        Me.lblOutput = New ValrevexControls.valrevexHeader()
        Me.SuperGroup = New ValrevexControls.valrevexComboBox()
        Me.lblSuperGroup = New ValrevexControls.valrevexHeader()
        Me.lblSoy = New ValrevexControls.valrevexHeader()
        Me.lblForce = New ValrevexControls.valrevexHeader()
        Me.lblJvtSlots = New ValrevexControls.valrevexHeader()
        Me.Priority = New ValrevexControls.valrevexComboBox()
        Me.lblPriority = New ValrevexControls.valrevexHeader()
        Me.Soy = New ValrevexControls.valrevexComboBox()
        Me.Force = New ValrevexControls.valrevexComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.v6 = New ValrevexControls.valrevexLabel()
        Me.v4 = New ValrevexControls.valrevexLabel()
        Me.v2 = New ValrevexControls.valrevexLabel()
        Me.v7 = New ValrevexControls.valrevexLabel()
        Me.v5 = New ValrevexControls.valrevexLabel()
        Me.v3 = New ValrevexControls.valrevexLabel()
        Me.v1 = New ValrevexControls.valrevexLabel()
        Me.vs6 = New ValrevexControls.valrevexLabel()
        Me.vs4 = New ValrevexControls.valrevexLabel()
        Me.vs2 = New ValrevexControls.valrevexLabel()
        Me.vs7 = New ValrevexControls.valrevexLabel()
        Me.vs5 = New ValrevexControls.valrevexLabel()
        Me.vs3 = New ValrevexControls.valrevexLabel()
        Me.vs1 = New ValrevexControls.valrevexLabel()
        Me.TabJvtStatus = New System.Windows.Forms.TabPage()
        Me.grbSlotData = New System.Windows.Forms.GroupBox()
        Me.Thresh2 = New ValrevexControls.valrevexComboBox()
        Me.lblThresh2 = New ValrevexControls.valrevexHeader()
        Me.clrBerCount = New ValrevexControls.valrevexCheckBox()
        Me.FarCount7 = New ValrevexControls.valrevexLabel()
        Me.FarCount6 = New ValrevexControls.valrevexLabel()
        Me.FarCount5 = New ValrevexControls.valrevexLabel()
        Me.FarCount4 = New ValrevexControls.valrevexLabel()
        Me.FarBer7 = New ValrevexControls.valrevexLabel()
        Me.FarBer6 = New ValrevexControls.valrevexLabel()
        Me.FarBer5 = New ValrevexControls.valrevexLabel()
        Me.FarBer4 = New ValrevexControls.valrevexLabel()
        Me.lblFarCount = New ValrevexControls.valrevexHeader()
        Me.LocCount7 = New ValrevexControls.valrevexLabel()
        Me.LocCount6 = New ValrevexControls.valrevexLabel()
        Me.LocCount5 = New ValrevexControls.valrevexLabel()
        Me.LocCount4 = New ValrevexControls.valrevexLabel()
        Me.LocBer7 = New ValrevexControls.valrevexLabel()
        Me.LocBer6 = New ValrevexControls.valrevexLabel()
        Me.LocBer5 = New ValrevexControls.valrevexLabel()
        Me.LocBer4 = New ValrevexControls.valrevexLabel()
        Me.lblLCount = New ValrevexControls.valrevexHeader()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RcvByte7 = New ValrevexControls.valrevexLabel()
        Me.RcvByte6 = New ValrevexControls.valrevexLabel()
        Me.RcvByte5 = New ValrevexControls.valrevexLabel()
        Me.RcvByte4 = New ValrevexControls.valrevexLabel()
        Me.RcvByte3 = New ValrevexControls.valrevexLabel()
        Me.RcvByte2 = New ValrevexControls.valrevexLabel()
        Me.RcvByte1 = New ValrevexControls.valrevexLabel()
        Me.XmtByte7 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte6 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte5 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte4 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte3 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte2 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte1 = New ValrevexControls.valrevexEnableCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VtStatus7 = New ValrevexControls.valrevexLabel()
        Me.VtStatus6 = New ValrevexControls.valrevexLabel()
        Me.VtStatus5 = New ValrevexControls.valrevexLabel()
        Me.VtStatus4 = New ValrevexControls.valrevexLabel()
        Me.VtStatus3 = New ValrevexControls.valrevexLabel()
        Me.VtStatus2 = New ValrevexControls.valrevexLabel()
        Me.VtStatus1 = New ValrevexControls.valrevexLabel()
        Me.Vt7 = New ValrevexControls.valrevexLabel()
        Me.Vt6 = New ValrevexControls.valrevexLabel()
        Me.Vt5 = New ValrevexControls.valrevexLabel()
        Me.Vt4 = New ValrevexControls.valrevexLabel()
        Me.Vt3 = New ValrevexControls.valrevexLabel()
        Me.Vt2 = New ValrevexControls.valrevexLabel()
        Me.Vt1 = New ValrevexControls.valrevexLabel()
        Me.lblSLot7 = New System.Windows.Forms.Label()
        Me.lblSlot6 = New System.Windows.Forms.Label()
        Me.lblSLot5 = New System.Windows.Forms.Label()
        Me.lblSlot4 = New System.Windows.Forms.Label()
        Me.lblSlot3 = New System.Windows.Forms.Label()
        Me.lblSlot2 = New System.Windows.Forms.Label()
        Me.FarCount3 = New ValrevexControls.valrevexLabel()
        Me.FarBer3 = New ValrevexControls.valrevexLabel()
        Me.FarCount2 = New ValrevexControls.valrevexLabel()
        Me.FarBer2 = New ValrevexControls.valrevexLabel()
        Me.FarCount1 = New ValrevexControls.valrevexLabel()
        Me.FarBer1 = New ValrevexControls.valrevexLabel()
        Me.lblFarBer = New ValrevexControls.valrevexHeader()
        Me.lblRcvByte = New ValrevexControls.valrevexHeader()
        Me.lblVt = New ValrevexControls.valrevexHeader()
        Me.LocCount3 = New ValrevexControls.valrevexLabel()
        Me.LocBer3 = New ValrevexControls.valrevexLabel()
        Me.LocCount2 = New ValrevexControls.valrevexLabel()
        Me.LocBer2 = New ValrevexControls.valrevexLabel()
        Me.lblSlot1 = New System.Windows.Forms.Label()
        Me.LocCount1 = New ValrevexControls.valrevexLabel()
        Me.LocBer1 = New ValrevexControls.valrevexLabel()
        Me.lblLBer = New ValrevexControls.valrevexHeader()
        Me.lblStatusa = New ValrevexControls.valrevexHeader()
        Me.lblXmtByte = New ValrevexControls.valrevexHeader()
        Me.lblSlotX = New System.Windows.Forms.Label()
        Me.TabFdmSetup = New System.Windows.Forms.TabPage()
        Me.grpMapping = New System.Windows.Forms.GroupBox()
        Me.Quantization = New ValrevexControls.valrevexLabel()
        Me.SuperGroup2 = New ValrevexControls.valrevexLabel()
        Me.lblBand = New ValrevexControls.valrevexHeader()
        Me.lblQuant = New ValrevexControls.valrevexHeader()
        Me.grpFdmSetup = New System.Windows.Forms.GroupBox()
        Me.AlarmThresh = New ValrevexControls.valrevexSpinBoxInt()
        Me.RcvLevel = New ValrevexControls.valrevexSpinBoxText()
        Me.XmtLevel = New ValrevexControls.valrevexSpinBoxText()
        Me.lblRcvOutputStatus = New ValrevexControls.valrevexHeader()
        Me.RcvOpStatus = New ValrevexControls.valrevexLabel()
        Me.RcvForceStatus = New ValrevexControls.valrevexLabel()
        Me.XmtForceStatus = New ValrevexControls.valrevexLabel()
        Me.lblForceAis = New ValrevexControls.valrevexHeader()
        Me.lblForceStatus = New ValrevexControls.valrevexHeader()
        Me.RcvMargin = New ValrevexControls.valrevexLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblAlarmThresh = New ValrevexControls.valrevexHeader()
        Me.XmtMargin = New ValrevexControls.valrevexLabel()
        Me.AlarmEnable = New ValrevexControls.valrevexComboBox()
        Me.lblRcvMute = New ValrevexControls.valrevexHeader()
        Me.lblTestTone = New ValrevexControls.valrevexHeader()
        Me.lblMargin = New ValrevexControls.valrevexHeader()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblAlarmEnable = New ValrevexControls.valrevexHeader()
        Me.ForceAis = New ValrevexControls.valrevexComboBox()
        Me.RcvOpMute = New ValrevexControls.valrevexComboBox()
        Me.TabJvtData = New System.Windows.Forms.TabPage()
        Me.grbJvtSel = New System.Windows.Forms.GroupBox()
        Me.Jvt7 = New System.Windows.Forms.RadioButton()
        Me.Jvt6 = New System.Windows.Forms.RadioButton()
        Me.Jvt5 = New System.Windows.Forms.RadioButton()
        Me.Jvt4 = New System.Windows.Forms.RadioButton()
        Me.Jvt3 = New System.Windows.Forms.RadioButton()
        Me.Jvt2 = New System.Windows.Forms.RadioButton()
        Me.Jvt1 = New System.Windows.Forms.RadioButton()
        Me.pnlLegend = New System.Windows.Forms.Panel()
        Me.lblV5 = New System.Windows.Forms.Label()
        Me.lblV2 = New System.Windows.Forms.Label()
        Me.lblV1 = New System.Windows.Forms.Label()
        Me.grbJvtData = New System.Windows.Forms.GroupBox()
        Me.jvtDataTable = New ValrevexControls.valrevexJvtData()
        Me.lblNoAssigned = New System.Windows.Forms.Label()
        Me.UnitTemperature = New ValrevexControls.valrevexLabel()
        Me.lblUnitTemperature = New ValrevexControls.valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.TabFdmStatus.SuspendLayout()
        Me.grbUnit.SuspendLayout()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTestSetup.SuspendLayout()
        Me.grbMonitor.SuspendLayout()
        Me.grbSetup.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbSlotData.SuspendLayout()
        Me.TabFdmSetup.SuspendLayout()
        Me.grpMapping.SuspendLayout()
        Me.grpFdmSetup.SuspendLayout()
        CType(Me.AlarmThresh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabJvtData.SuspendLayout()
        Me.grbJvtSel.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(501, 24)
        Me.lblUnitName.Text = "JIF-FDM (86483-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 422)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabFdmStatus)
        Me.MainTabControl.Controls.Add(Me.TabFdmSetup)
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(501, 396)
        Me.MainTabControl.TabIndex = 16
        Me.MainTabControl.Visible = False
        '
        'TabFdmStatus
        '
        Me.TabFdmStatus.Controls.Add(Me.grbUnit)
        Me.TabFdmStatus.Controls.Add(Me.grbTestSetup)
        Me.TabFdmStatus.Controls.Add(Me.grbMonitor)
        Me.TabFdmStatus.Controls.Add(Me.grbSetup)
        Me.TabFdmStatus.Controls.Add(Me.GroupBox2)
        Me.TabFdmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabFdmStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabFdmStatus.Name = "TabFdmStatus"
        Me.TabFdmStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabFdmStatus.TabIndex = 0
        Me.TabFdmStatus.Text = "Main"
        Me.TabFdmStatus.ToolTipText = "Main Unit Information"
        '
        'grbUnit
        '
        Me.grbUnit.Controls.Add(Me.lblRack)
        Me.grbUnit.Controls.Add(Me.Rack)
        Me.grbUnit.Controls.Add(Me.lblShelf)
        Me.grbUnit.Controls.Add(Me.Shelf)
        Me.grbUnit.Controls.Add(Me.lblSlot)
        Me.grbUnit.Controls.Add(Me.Slot)
        Me.grbUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnit.Location = New System.Drawing.Point(3, 210)
        Me.grbUnit.Name = "grbUnit"
        Me.grbUnit.Size = New System.Drawing.Size(245, 43)
        Me.grbUnit.TabIndex = 75
        Me.grbUnit.TabStop = False
        Me.grbUnit.Text = "Unit Location"
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(4, 16)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(32, 21)
        Me.lblRack.TabIndex = 238
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(36, 16)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 9
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(86, 16)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(32, 21)
        Me.lblShelf.TabIndex = 239
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(120, 16)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 10
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(170, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(30, 21)
        Me.lblSlot.TabIndex = 240
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(200, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 11
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        '
        'grbTestSetup
        '
        Me.grbTestSetup.Controls.Add(Me.lblLoopback)
        Me.grbTestSetup.Controls.Add(Me.Loopback)
        Me.grbTestSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grbTestSetup.Location = New System.Drawing.Point(257, 6)
        Me.grbTestSetup.Name = "grbTestSetup"
        Me.grbTestSetup.Size = New System.Drawing.Size(220, 43)
        Me.grbTestSetup.TabIndex = 77
        Me.grbTestSetup.TabStop = False
        Me.grbTestSetup.Text = "Test Setup"
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(8, 16)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(58, 21)
        Me.lblLoopback.TabIndex = 607
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 1
        '
        'Loopback
        '
        Me.Loopback.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback.ForeColor = System.Drawing.Color.Black
        Me.Loopback.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.Loopback.ItemHeight = 13
        Me.Loopback.Location = New System.Drawing.Point(70, 16)
        Me.Loopback.MaxDropDownItems = 15
        Me.Loopback.Name = "Loopback"
        Me.Loopback.Size = New System.Drawing.Size(144, 21)
        Me.Loopback.TabIndex = 606
        Me.Loopback.valrevexDisableText = False
        Me.Loopback.valrevexDpAdditionalValue = ""
        Me.Loopback.valrevexDpMax = 0
        Me.Loopback.valrevexDpMin = 0
        Me.Loopback.valrevexDpName = "Loopback"
        Me.Loopback.valrevexGrpIndex = 1
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.UnitStatus)
        Me.grbMonitor.Controls.Add(Me.lblTemperature)
        Me.grbMonitor.Controls.Add(Me.Temperature)
        Me.grbMonitor.Controls.Add(Me.V15Volts)
        Me.grbMonitor.Controls.Add(Me.lbl15vVolts)
        Me.grbMonitor.Controls.Add(Me.V5Volts)
        Me.grbMonitor.Controls.Add(Me.lbl5vVolts)
        Me.grbMonitor.Controls.Add(Me.lblVcxoVolts)
        Me.grbMonitor.Controls.Add(Me.VcxoVolts)
        Me.grbMonitor.Controls.Add(Me.lblVcoVolts)
        Me.grbMonitor.Controls.Add(Me.VcoVolts)
        Me.grbMonitor.Controls.Add(Me.lblStatus)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grbMonitor.Location = New System.Drawing.Point(257, 99)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(220, 154)
        Me.grbMonitor.TabIndex = 76
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = "Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.UnitStatus.Location = New System.Drawing.Point(102, 18)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(110, 21)
        Me.UnitStatus.TabIndex = 601
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 123)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(82, 21)
        Me.lblTemperature.TabIndex = 600
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Temperature.Location = New System.Drawing.Point(102, 123)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(110, 21)
        Me.Temperature.TabIndex = 599
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        'V15Volts
        '
        Me.V15Volts.BackColor = System.Drawing.SystemColors.Control
        Me.V15Volts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.V15Volts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V15Volts.ForeColor = System.Drawing.Color.Black
        Me.V15Volts.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.V15Volts.Location = New System.Drawing.Point(102, 102)
        Me.V15Volts.Name = "V15Volts"
        Me.V15Volts.Size = New System.Drawing.Size(110, 21)
        Me.V15Volts.TabIndex = 340
        Me.V15Volts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.V15Volts.valrevexDisableBackColor = False
        Me.V15Volts.valrevexDisableText = False
        Me.V15Volts.valrevexDpName = "V15Volts"
        Me.V15Volts.valrevexGrpIndex = 1
        '
        'lbl15vVolts
        '
        Me.lbl15vVolts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15vVolts.Location = New System.Drawing.Point(6, 102)
        Me.lbl15vVolts.Name = "lbl15vVolts"
        Me.lbl15vVolts.Size = New System.Drawing.Size(90, 21)
        Me.lbl15vVolts.TabIndex = 339
        Me.lbl15vVolts.Text = "-15V Monitor"
        Me.lbl15vVolts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl15vVolts.valrevexDpName = "V15Volts"
        Me.lbl15vVolts.valrevexGrpIndex = 1
        '
        'V5Volts
        '
        Me.V5Volts.BackColor = System.Drawing.SystemColors.Control
        Me.V5Volts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.V5Volts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V5Volts.ForeColor = System.Drawing.Color.Black
        Me.V5Volts.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.V5Volts.Location = New System.Drawing.Point(102, 81)
        Me.V5Volts.Name = "V5Volts"
        Me.V5Volts.Size = New System.Drawing.Size(110, 21)
        Me.V5Volts.TabIndex = 338
        Me.V5Volts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.V5Volts.valrevexDisableBackColor = False
        Me.V5Volts.valrevexDisableText = False
        Me.V5Volts.valrevexDpName = "V5Volts"
        Me.V5Volts.valrevexGrpIndex = 1
        '
        'lbl5vVolts
        '
        Me.lbl5vVolts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5vVolts.Location = New System.Drawing.Point(6, 81)
        Me.lbl5vVolts.Name = "lbl5vVolts"
        Me.lbl5vVolts.Size = New System.Drawing.Size(90, 21)
        Me.lbl5vVolts.TabIndex = 337
        Me.lbl5vVolts.Text = "-5V Monitor"
        Me.lbl5vVolts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl5vVolts.valrevexDpName = "V5Volts"
        Me.lbl5vVolts.valrevexGrpIndex = 1
        '
        'lblVcxoVolts
        '
        Me.lblVcxoVolts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVcxoVolts.Location = New System.Drawing.Point(6, 60)
        Me.lblVcxoVolts.Name = "lblVcxoVolts"
        Me.lblVcxoVolts.Size = New System.Drawing.Size(90, 21)
        Me.lblVcxoVolts.TabIndex = 335
        Me.lblVcxoVolts.Text = "VCXO Voltage"
        Me.lblVcxoVolts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVcxoVolts.valrevexDpName = "VcxoVolts"
        Me.lblVcxoVolts.valrevexGrpIndex = 1
        '
        'VcxoVolts
        '
        Me.VcxoVolts.BackColor = System.Drawing.SystemColors.Control
        Me.VcxoVolts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VcxoVolts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VcxoVolts.ForeColor = System.Drawing.Color.Black
        Me.VcxoVolts.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.VcxoVolts.Location = New System.Drawing.Point(102, 60)
        Me.VcxoVolts.Name = "VcxoVolts"
        Me.VcxoVolts.Size = New System.Drawing.Size(110, 21)
        Me.VcxoVolts.TabIndex = 334
        Me.VcxoVolts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VcxoVolts.valrevexDisableBackColor = False
        Me.VcxoVolts.valrevexDisableText = False
        Me.VcxoVolts.valrevexDpName = "VcxoVolts"
        Me.VcxoVolts.valrevexGrpIndex = 1
        '
        'lblVcoVolts
        '
        Me.lblVcoVolts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVcoVolts.Location = New System.Drawing.Point(6, 39)
        Me.lblVcoVolts.Name = "lblVcoVolts"
        Me.lblVcoVolts.Size = New System.Drawing.Size(90, 21)
        Me.lblVcoVolts.TabIndex = 333
        Me.lblVcoVolts.Text = "VCO Voltage"
        Me.lblVcoVolts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVcoVolts.valrevexDpName = "VcoVolts"
        Me.lblVcoVolts.valrevexGrpIndex = 1
        '
        'VcoVolts
        '
        Me.VcoVolts.BackColor = System.Drawing.SystemColors.Control
        Me.VcoVolts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VcoVolts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VcoVolts.ForeColor = System.Drawing.Color.Black
        Me.VcoVolts.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.VcoVolts.Location = New System.Drawing.Point(102, 39)
        Me.VcoVolts.Name = "VcoVolts"
        Me.VcoVolts.Size = New System.Drawing.Size(110, 21)
        Me.VcoVolts.TabIndex = 332
        Me.VcoVolts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VcoVolts.valrevexDisableBackColor = False
        Me.VcoVolts.valrevexDisableText = False
        Me.VcoVolts.valrevexDpName = "VcoVolts"
        Me.VcoVolts.valrevexGrpIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 18)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(90, 21)
        Me.lblStatus.TabIndex = 264
        Me.lblStatus.Text = "Unit Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.valrevexDpName = "UnitStatus"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        'grbSetup
        '
        Me.grbSetup.Controls.Add(Me.PortSlots)
        Me.grbSetup.Controls.Add(Me.lblVtStatus)
        Me.grbSetup.Controls.Add(Me.VtStatus)
        Me.grbSetup.Controls.Add(Me.lblVts)
        Me.grbSetup.Controls.Add(Me.Vts)
        Me.grbSetup.Controls.Add(Me.Output)
        Me.grbSetup.Controls.Add(Me.lblOutput)
        Me.grbSetup.Controls.Add(Me.SuperGroup)
        Me.grbSetup.Controls.Add(Me.lblSuperGroup)
        Me.grbSetup.Controls.Add(Me.lblSoy)
        Me.grbSetup.Controls.Add(Me.lblForce)
        Me.grbSetup.Controls.Add(Me.lblJvtSlots)
        Me.grbSetup.Controls.Add(Me.Priority)
        Me.grbSetup.Controls.Add(Me.lblPriority)
        Me.grbSetup.Controls.Add(Me.Soy)
        Me.grbSetup.Controls.Add(Me.Force)
        Me.grbSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grbSetup.Location = New System.Drawing.Point(3, 6)
        Me.grbSetup.Name = "grbSetup"
        Me.grbSetup.Size = New System.Drawing.Size(244, 199)
        Me.grbSetup.TabIndex = 73
        Me.grbSetup.TabStop = False
        Me.grbSetup.Text = "Setup"
        '
        'PortSlots
        '
        Me.PortSlots.BackColor = System.Drawing.SystemColors.Window
        Me.PortSlots.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PortSlots.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSlots.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlots.ForeColor = System.Drawing.Color.Black
        Me.PortSlots.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PortSlots.ItemHeight = 13
        Me.PortSlots.Location = New System.Drawing.Point(92, 109)
        Me.PortSlots.MaxDropDownItems = 15
        Me.PortSlots.Name = "PortSlots"
        Me.PortSlots.Size = New System.Drawing.Size(146, 19)
        Me.PortSlots.TabIndex = 603
        Me.PortSlots.valrevexDisableText = False
        Me.PortSlots.valrevexDpAdditionalValue = ""
        Me.PortSlots.valrevexDpMax = 7
        Me.PortSlots.valrevexDpMin = 1
        Me.PortSlots.valrevexDpName = "Assigned"
        Me.PortSlots.valrevexGrpIndex = 1
        '
        'lblVtStatus
        '
        Me.lblVtStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblVtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblVtStatus.Location = New System.Drawing.Point(8, 25)
        Me.lblVtStatus.Name = "lblVtStatus"
        Me.lblVtStatus.Size = New System.Drawing.Size(84, 21)
        Me.lblVtStatus.TabIndex = 602
        Me.lblVtStatus.Text = "VT Status"
        Me.lblVtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VtStatus
        '
        Me.VtStatus.BackColor = System.Drawing.SystemColors.Control
        Me.VtStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.VtStatus.Location = New System.Drawing.Point(92, 25)
        Me.VtStatus.Name = "VtStatus"
        Me.VtStatus.Size = New System.Drawing.Size(146, 21)
        Me.VtStatus.TabIndex = 601
        Me.VtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVts
        '
        Me.lblVts.BackColor = System.Drawing.SystemColors.Control
        Me.lblVts.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblVts.Location = New System.Drawing.Point(8, 67)
        Me.lblVts.Name = "lblVts"
        Me.lblVts.Size = New System.Drawing.Size(84, 21)
        Me.lblVts.TabIndex = 600
        Me.lblVts.Text = "VT#s"
        Me.lblVts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Vts
        '
        Me.Vts.BackColor = System.Drawing.SystemColors.Control
        Me.Vts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vts.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vts.Location = New System.Drawing.Point(92, 67)
        Me.Vts.Name = "Vts"
        Me.Vts.Size = New System.Drawing.Size(146, 21)
        Me.Vts.TabIndex = 599
        Me.Vts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Output
        '
        Me.Output.BackColor = System.Drawing.SystemColors.Control
        Me.Output.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Output.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output.ForeColor = System.Drawing.Color.Black
        Me.Output.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Output.Location = New System.Drawing.Point(92, 46)
        Me.Output.Name = "Output"
        Me.Output.Size = New System.Drawing.Size(146, 21)
        Me.Output.TabIndex = 347
        Me.Output.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Output.valrevexDisableBackColor = False
        Me.Output.valrevexDisableText = False
        Me.Output.valrevexDpName = "Online"
        Me.Output.valrevexGrpIndex = 1
        '
        'lblOutput
        '
        Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(8, 46)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(84, 21)
        Me.lblOutput.TabIndex = 346
        Me.lblOutput.Text = "Output"
        Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutput.valrevexDpName = "Online"
        Me.lblOutput.valrevexGrpIndex = 1
        '
        'SuperGroup
        '
        Me.SuperGroup.BackColor = System.Drawing.SystemColors.Window
        Me.SuperGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SuperGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SuperGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperGroup.ForeColor = System.Drawing.Color.Black
        Me.SuperGroup.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SuperGroup.ItemHeight = 13
        Me.SuperGroup.Location = New System.Drawing.Point(92, 88)
        Me.SuperGroup.MaxDropDownItems = 15
        Me.SuperGroup.Name = "SuperGroup"
        Me.SuperGroup.Size = New System.Drawing.Size(146, 19)
        Me.SuperGroup.TabIndex = 1
        Me.SuperGroup.valrevexDisableText = False
        Me.SuperGroup.valrevexDpAdditionalValue = ""
        Me.SuperGroup.valrevexDpMax = 7
        Me.SuperGroup.valrevexDpMin = 1
        Me.SuperGroup.valrevexDpName = "SuperGroup"
        Me.SuperGroup.valrevexGrpIndex = 1
        '
        'lblSuperGroup
        '
        Me.lblSuperGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuperGroup.Location = New System.Drawing.Point(8, 88)
        Me.lblSuperGroup.Name = "lblSuperGroup"
        Me.lblSuperGroup.Size = New System.Drawing.Size(84, 21)
        Me.lblSuperGroup.TabIndex = 343
        Me.lblSuperGroup.Text = "Supergroup"
        Me.lblSuperGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSuperGroup.valrevexDpName = "SuperGroup"
        Me.lblSuperGroup.valrevexGrpIndex = 1
        '
        'lblSoy
        '
        Me.lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoy.Location = New System.Drawing.Point(8, 151)
        Me.lblSoy.Name = "lblSoy"
        Me.lblSoy.Size = New System.Drawing.Size(84, 21)
        Me.lblSoy.TabIndex = 341
        Me.lblSoy.Text = "Switch on RDI"
        Me.lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoy.valrevexDpName = "JvtSOY"
        Me.lblSoy.valrevexGrpIndex = 1
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(8, 172)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(84, 21)
        Me.lblForce.TabIndex = 320
        Me.lblForce.Text = "Force Off-line"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce.valrevexDpName = "JvtForce"
        Me.lblForce.valrevexGrpIndex = 1
        '
        'lblJvtSlots
        '
        Me.lblJvtSlots.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtSlots.Location = New System.Drawing.Point(8, 109)
        Me.lblJvtSlots.Name = "lblJvtSlots"
        Me.lblJvtSlots.Size = New System.Drawing.Size(84, 21)
        Me.lblJvtSlots.TabIndex = 273
        Me.lblJvtSlots.Text = "JIFport Slots"
        Me.lblJvtSlots.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJvtSlots.valrevexDpName = "Assigned"
        Me.lblJvtSlots.valrevexGrpIndex = 1
        '
        'Priority
        '
        Me.Priority.BackColor = System.Drawing.SystemColors.Window
        Me.Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority.ForeColor = System.Drawing.Color.Black
        Me.Priority.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.Priority.ItemHeight = 13
        Me.Priority.Location = New System.Drawing.Point(92, 130)
        Me.Priority.MaxDropDownItems = 15
        Me.Priority.Name = "Priority"
        Me.Priority.Size = New System.Drawing.Size(146, 21)
        Me.Priority.TabIndex = 4
        Me.Priority.valrevexDisableText = False
        Me.Priority.valrevexDpAdditionalValue = ""
        Me.Priority.valrevexDpMax = 0
        Me.Priority.valrevexDpMin = 0
        Me.Priority.valrevexDpName = "Priority"
        Me.Priority.valrevexGrpIndex = 1
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(8, 130)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(84, 21)
        Me.lblPriority.TabIndex = 248
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPriority.valrevexDpName = "Priority"
        Me.lblPriority.valrevexGrpIndex = 1
        '
        'Soy
        '
        Me.Soy.BackColor = System.Drawing.SystemColors.Window
        Me.Soy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy.ForeColor = System.Drawing.Color.Black
        Me.Soy.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.Soy.ItemHeight = 13
        Me.Soy.Location = New System.Drawing.Point(92, 151)
        Me.Soy.MaxDropDownItems = 15
        Me.Soy.Name = "Soy"
        Me.Soy.Size = New System.Drawing.Size(146, 21)
        Me.Soy.TabIndex = 5
        Me.Soy.valrevexDisableText = False
        Me.Soy.valrevexDpAdditionalValue = ""
        Me.Soy.valrevexDpMax = 0
        Me.Soy.valrevexDpMin = 0
        Me.Soy.valrevexDpName = "JvtSOY"
        Me.Soy.valrevexGrpIndex = 1
        '
        'Force
        '
        Me.Force.BackColor = System.Drawing.SystemColors.Window
        Me.Force.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force.ForeColor = System.Drawing.Color.Black
        Me.Force.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.Force.ItemHeight = 13
        Me.Force.Location = New System.Drawing.Point(92, 172)
        Me.Force.MaxDropDownItems = 15
        Me.Force.Name = "Force"
        Me.Force.Size = New System.Drawing.Size(146, 21)
        Me.Force.TabIndex = 7
        Me.Force.valrevexDisableText = False
        Me.Force.valrevexDpAdditionalValue = "-"
        Me.Force.valrevexDpMax = 0
        Me.Force.valrevexDpMin = 0
        Me.Force.valrevexDpName = "JvtForce"
        Me.Force.valrevexGrpIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.v6)
        Me.GroupBox2.Controls.Add(Me.v4)
        Me.GroupBox2.Controls.Add(Me.v2)
        Me.GroupBox2.Controls.Add(Me.v7)
        Me.GroupBox2.Controls.Add(Me.v5)
        Me.GroupBox2.Controls.Add(Me.v3)
        Me.GroupBox2.Controls.Add(Me.v1)
        Me.GroupBox2.Controls.Add(Me.vs6)
        Me.GroupBox2.Controls.Add(Me.vs4)
        Me.GroupBox2.Controls.Add(Me.vs2)
        Me.GroupBox2.Controls.Add(Me.vs7)
        Me.GroupBox2.Controls.Add(Me.vs5)
        Me.GroupBox2.Controls.Add(Me.vs3)
        Me.GroupBox2.Controls.Add(Me.vs1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(257, 47)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 50)
        Me.GroupBox2.TabIndex = 79
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Unit"
        Me.GroupBox2.Visible = False
        '
        'v6
        '
        Me.v6.BackColor = System.Drawing.SystemColors.Control
        Me.v6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v6.ForeColor = System.Drawing.Color.Black
        Me.v6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.v6.Location = New System.Drawing.Point(88, 32)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(10, 10)
        Me.v6.TabIndex = 396
        Me.v6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v6.valrevexDisableBackColor = False
        Me.v6.valrevexDisableText = False
        Me.v6.valrevexDpArrayIndex = 5
        Me.v6.valrevexDpName = "SlotVt"
        Me.v6.valrevexGrpIndex = 1
        Me.v6.Visible = False
        '
        'v4
        '
        Me.v4.BackColor = System.Drawing.SystemColors.Control
        Me.v4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v4.ForeColor = System.Drawing.Color.Black
        Me.v4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.v4.Location = New System.Drawing.Point(56, 32)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(10, 10)
        Me.v4.TabIndex = 395
        Me.v4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v4.valrevexDisableBackColor = False
        Me.v4.valrevexDisableText = False
        Me.v4.valrevexDpArrayIndex = 3
        Me.v4.valrevexDpName = "SlotVt"
        Me.v4.valrevexGrpIndex = 1
        Me.v4.Visible = False
        '
        'v2
        '
        Me.v2.BackColor = System.Drawing.SystemColors.Control
        Me.v2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v2.ForeColor = System.Drawing.Color.Black
        Me.v2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.v2.Location = New System.Drawing.Point(24, 32)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(10, 10)
        Me.v2.TabIndex = 394
        Me.v2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v2.valrevexDisableBackColor = False
        Me.v2.valrevexDisableText = False
        Me.v2.valrevexDpArrayIndex = 1
        Me.v2.valrevexDpName = "SlotVt"
        Me.v2.valrevexGrpIndex = 1
        Me.v2.Visible = False
        '
        'v7
        '
        Me.v7.BackColor = System.Drawing.SystemColors.Control
        Me.v7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v7.ForeColor = System.Drawing.Color.Black
        Me.v7.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.v7.Location = New System.Drawing.Point(104, 32)
        Me.v7.Name = "v7"
        Me.v7.Size = New System.Drawing.Size(10, 10)
        Me.v7.TabIndex = 393
        Me.v7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v7.valrevexDisableBackColor = False
        Me.v7.valrevexDisableText = False
        Me.v7.valrevexDpArrayIndex = 6
        Me.v7.valrevexDpName = "SlotVt"
        Me.v7.valrevexGrpIndex = 1
        Me.v7.Visible = False
        '
        'v5
        '
        Me.v5.BackColor = System.Drawing.SystemColors.Control
        Me.v5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v5.ForeColor = System.Drawing.Color.Black
        Me.v5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.v5.Location = New System.Drawing.Point(72, 32)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(10, 10)
        Me.v5.TabIndex = 392
        Me.v5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v5.valrevexDisableBackColor = False
        Me.v5.valrevexDisableText = False
        Me.v5.valrevexDpArrayIndex = 4
        Me.v5.valrevexDpName = "SlotVt"
        Me.v5.valrevexGrpIndex = 1
        Me.v5.Visible = False
        '
        'v3
        '
        Me.v3.BackColor = System.Drawing.SystemColors.Control
        Me.v3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v3.ForeColor = System.Drawing.Color.Black
        Me.v3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.v3.Location = New System.Drawing.Point(40, 32)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(10, 10)
        Me.v3.TabIndex = 391
        Me.v3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v3.valrevexDisableBackColor = False
        Me.v3.valrevexDisableText = False
        Me.v3.valrevexDpArrayIndex = 2
        Me.v3.valrevexDpName = "SlotVt"
        Me.v3.valrevexGrpIndex = 1
        Me.v3.Visible = False
        '
        'v1
        '
        Me.v1.BackColor = System.Drawing.SystemColors.Control
        Me.v1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1.ForeColor = System.Drawing.Color.Black
        Me.v1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.v1.Location = New System.Drawing.Point(8, 32)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(10, 10)
        Me.v1.TabIndex = 390
        Me.v1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v1.valrevexDisableBackColor = False
        Me.v1.valrevexDisableText = False
        Me.v1.valrevexDpName = "SlotVt"
        Me.v1.valrevexGrpIndex = 1
        Me.v1.Visible = False
        '
        'vs6
        '
        Me.vs6.BackColor = System.Drawing.SystemColors.Control
        Me.vs6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vs6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vs6.ForeColor = System.Drawing.Color.Black
        Me.vs6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.vs6.Location = New System.Drawing.Point(88, 16)
        Me.vs6.Name = "vs6"
        Me.vs6.Size = New System.Drawing.Size(10, 10)
        Me.vs6.TabIndex = 361
        Me.vs6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vs6.valrevexDisableBackColor = False
        Me.vs6.valrevexDisableText = False
        Me.vs6.valrevexDpArrayIndex = 5
        Me.vs6.valrevexDpName = "JvtStatus"
        Me.vs6.valrevexGrpIndex = 1
        Me.vs6.Visible = False
        '
        'vs4
        '
        Me.vs4.BackColor = System.Drawing.SystemColors.Control
        Me.vs4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vs4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vs4.ForeColor = System.Drawing.Color.Black
        Me.vs4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.vs4.Location = New System.Drawing.Point(56, 16)
        Me.vs4.Name = "vs4"
        Me.vs4.Size = New System.Drawing.Size(10, 10)
        Me.vs4.TabIndex = 360
        Me.vs4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vs4.valrevexDisableBackColor = False
        Me.vs4.valrevexDisableText = False
        Me.vs4.valrevexDpArrayIndex = 3
        Me.vs4.valrevexDpName = "JvtStatus"
        Me.vs4.valrevexGrpIndex = 1
        Me.vs4.Visible = False
        '
        'vs2
        '
        Me.vs2.BackColor = System.Drawing.SystemColors.Control
        Me.vs2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vs2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vs2.ForeColor = System.Drawing.Color.Black
        Me.vs2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.vs2.Location = New System.Drawing.Point(24, 16)
        Me.vs2.Name = "vs2"
        Me.vs2.Size = New System.Drawing.Size(10, 10)
        Me.vs2.TabIndex = 359
        Me.vs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vs2.valrevexDisableBackColor = False
        Me.vs2.valrevexDisableText = False
        Me.vs2.valrevexDpArrayIndex = 1
        Me.vs2.valrevexDpName = "JvtStatus"
        Me.vs2.valrevexGrpIndex = 1
        Me.vs2.Visible = False
        '
        'vs7
        '
        Me.vs7.BackColor = System.Drawing.SystemColors.Control
        Me.vs7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vs7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vs7.ForeColor = System.Drawing.Color.Black
        Me.vs7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.vs7.Location = New System.Drawing.Point(104, 16)
        Me.vs7.Name = "vs7"
        Me.vs7.Size = New System.Drawing.Size(10, 10)
        Me.vs7.TabIndex = 358
        Me.vs7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vs7.valrevexDisableBackColor = False
        Me.vs7.valrevexDisableText = False
        Me.vs7.valrevexDpArrayIndex = 6
        Me.vs7.valrevexDpName = "JvtStatus"
        Me.vs7.valrevexGrpIndex = 1
        Me.vs7.Visible = False
        '
        'vs5
        '
        Me.vs5.BackColor = System.Drawing.SystemColors.Control
        Me.vs5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vs5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vs5.ForeColor = System.Drawing.Color.Black
        Me.vs5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.vs5.Location = New System.Drawing.Point(72, 16)
        Me.vs5.Name = "vs5"
        Me.vs5.Size = New System.Drawing.Size(10, 10)
        Me.vs5.TabIndex = 357
        Me.vs5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vs5.valrevexDisableBackColor = False
        Me.vs5.valrevexDisableText = False
        Me.vs5.valrevexDpArrayIndex = 4
        Me.vs5.valrevexDpName = "JvtStatus"
        Me.vs5.valrevexGrpIndex = 1
        Me.vs5.Visible = False
        '
        'vs3
        '
        Me.vs3.BackColor = System.Drawing.SystemColors.Control
        Me.vs3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vs3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vs3.ForeColor = System.Drawing.Color.Black
        Me.vs3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.vs3.Location = New System.Drawing.Point(40, 16)
        Me.vs3.Name = "vs3"
        Me.vs3.Size = New System.Drawing.Size(10, 10)
        Me.vs3.TabIndex = 356
        Me.vs3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vs3.valrevexDisableBackColor = False
        Me.vs3.valrevexDisableText = False
        Me.vs3.valrevexDpArrayIndex = 2
        Me.vs3.valrevexDpName = "JvtStatus"
        Me.vs3.valrevexGrpIndex = 1
        Me.vs3.Visible = False
        '
        'vs1
        '
        Me.vs1.BackColor = System.Drawing.SystemColors.Control
        Me.vs1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vs1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vs1.ForeColor = System.Drawing.Color.Black
        Me.vs1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.vs1.Location = New System.Drawing.Point(8, 16)
        Me.vs1.Name = "vs1"
        Me.vs1.Size = New System.Drawing.Size(10, 10)
        Me.vs1.TabIndex = 355
        Me.vs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vs1.valrevexDisableBackColor = False
        Me.vs1.valrevexDisableText = False
        Me.vs1.valrevexDpName = "JvtStatus"
        Me.vs1.valrevexGrpIndex = 1
        Me.vs1.Visible = False
        '
        'TabJvtStatus
        '
        Me.TabJvtStatus.Controls.Add(Me.grbSlotData)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtStatus.TabIndex = 2
        Me.TabJvtStatus.Text = "VT Status"
        Me.TabJvtStatus.ToolTipText = "VT Status Information"
        Me.TabJvtStatus.Visible = False
        '
        'grbSlotData
        '
        Me.grbSlotData.Controls.Add(Me.Thresh2)
        Me.grbSlotData.Controls.Add(Me.lblThresh2)
        Me.grbSlotData.Controls.Add(Me.clrBerCount)
        Me.grbSlotData.Controls.Add(Me.FarCount7)
        Me.grbSlotData.Controls.Add(Me.FarCount6)
        Me.grbSlotData.Controls.Add(Me.FarCount5)
        Me.grbSlotData.Controls.Add(Me.FarCount4)
        Me.grbSlotData.Controls.Add(Me.FarBer7)
        Me.grbSlotData.Controls.Add(Me.FarBer6)
        Me.grbSlotData.Controls.Add(Me.FarBer5)
        Me.grbSlotData.Controls.Add(Me.FarBer4)
        Me.grbSlotData.Controls.Add(Me.lblFarCount)
        Me.grbSlotData.Controls.Add(Me.LocCount7)
        Me.grbSlotData.Controls.Add(Me.LocCount6)
        Me.grbSlotData.Controls.Add(Me.LocCount5)
        Me.grbSlotData.Controls.Add(Me.LocCount4)
        Me.grbSlotData.Controls.Add(Me.LocBer7)
        Me.grbSlotData.Controls.Add(Me.LocBer6)
        Me.grbSlotData.Controls.Add(Me.LocBer5)
        Me.grbSlotData.Controls.Add(Me.LocBer4)
        Me.grbSlotData.Controls.Add(Me.lblLCount)
        Me.grbSlotData.Controls.Add(Me.Label3)
        Me.grbSlotData.Controls.Add(Me.Label2)
        Me.grbSlotData.Controls.Add(Me.RcvByte7)
        Me.grbSlotData.Controls.Add(Me.RcvByte6)
        Me.grbSlotData.Controls.Add(Me.RcvByte5)
        Me.grbSlotData.Controls.Add(Me.RcvByte4)
        Me.grbSlotData.Controls.Add(Me.RcvByte3)
        Me.grbSlotData.Controls.Add(Me.RcvByte2)
        Me.grbSlotData.Controls.Add(Me.RcvByte1)
        Me.grbSlotData.Controls.Add(Me.XmtByte7)
        Me.grbSlotData.Controls.Add(Me.XmtByte6)
        Me.grbSlotData.Controls.Add(Me.XmtByte5)
        Me.grbSlotData.Controls.Add(Me.XmtByte4)
        Me.grbSlotData.Controls.Add(Me.XmtByte3)
        Me.grbSlotData.Controls.Add(Me.XmtByte2)
        Me.grbSlotData.Controls.Add(Me.XmtByte1)
        Me.grbSlotData.Controls.Add(Me.Label1)
        Me.grbSlotData.Controls.Add(Me.VtStatus7)
        Me.grbSlotData.Controls.Add(Me.VtStatus6)
        Me.grbSlotData.Controls.Add(Me.VtStatus5)
        Me.grbSlotData.Controls.Add(Me.VtStatus4)
        Me.grbSlotData.Controls.Add(Me.VtStatus3)
        Me.grbSlotData.Controls.Add(Me.VtStatus2)
        Me.grbSlotData.Controls.Add(Me.VtStatus1)
        Me.grbSlotData.Controls.Add(Me.Vt7)
        Me.grbSlotData.Controls.Add(Me.Vt6)
        Me.grbSlotData.Controls.Add(Me.Vt5)
        Me.grbSlotData.Controls.Add(Me.Vt4)
        Me.grbSlotData.Controls.Add(Me.Vt3)
        Me.grbSlotData.Controls.Add(Me.Vt2)
        Me.grbSlotData.Controls.Add(Me.Vt1)
        Me.grbSlotData.Controls.Add(Me.lblSLot7)
        Me.grbSlotData.Controls.Add(Me.lblSlot6)
        Me.grbSlotData.Controls.Add(Me.lblSLot5)
        Me.grbSlotData.Controls.Add(Me.lblSlot4)
        Me.grbSlotData.Controls.Add(Me.lblSlot3)
        Me.grbSlotData.Controls.Add(Me.lblSlot2)
        Me.grbSlotData.Controls.Add(Me.FarCount3)
        Me.grbSlotData.Controls.Add(Me.FarBer3)
        Me.grbSlotData.Controls.Add(Me.FarCount2)
        Me.grbSlotData.Controls.Add(Me.FarBer2)
        Me.grbSlotData.Controls.Add(Me.FarCount1)
        Me.grbSlotData.Controls.Add(Me.FarBer1)
        Me.grbSlotData.Controls.Add(Me.lblFarBer)
        Me.grbSlotData.Controls.Add(Me.lblRcvByte)
        Me.grbSlotData.Controls.Add(Me.lblVt)
        Me.grbSlotData.Controls.Add(Me.LocCount3)
        Me.grbSlotData.Controls.Add(Me.LocBer3)
        Me.grbSlotData.Controls.Add(Me.LocCount2)
        Me.grbSlotData.Controls.Add(Me.LocBer2)
        Me.grbSlotData.Controls.Add(Me.lblSlot1)
        Me.grbSlotData.Controls.Add(Me.LocCount1)
        Me.grbSlotData.Controls.Add(Me.LocBer1)
        Me.grbSlotData.Controls.Add(Me.lblLBer)
        Me.grbSlotData.Controls.Add(Me.lblStatusa)
        Me.grbSlotData.Controls.Add(Me.lblXmtByte)
        Me.grbSlotData.Controls.Add(Me.lblSlotX)
        Me.grbSlotData.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grbSlotData.Location = New System.Drawing.Point(3, 6)
        Me.grbSlotData.Name = "grbSlotData"
        Me.grbSlotData.Size = New System.Drawing.Size(468, 218)
        Me.grbSlotData.TabIndex = 75
        Me.grbSlotData.TabStop = False
        Me.grbSlotData.Text = "VT Status"
        '
        'Thresh2
        '
        Me.Thresh2.BackColor = System.Drawing.SystemColors.Window
        Me.Thresh2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Thresh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thresh2.ForeColor = System.Drawing.Color.Black
        Me.Thresh2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.Thresh2.ItemHeight = 13
        Me.Thresh2.Location = New System.Drawing.Point(237, 192)
        Me.Thresh2.MaxDropDownItems = 15
        Me.Thresh2.Name = "Thresh2"
        Me.Thresh2.Size = New System.Drawing.Size(66, 21)
        Me.Thresh2.TabIndex = 685
        Me.Thresh2.valrevexDisableText = False
        Me.Thresh2.valrevexDpAdditionalValue = "-"
        Me.Thresh2.valrevexDpMax = 0
        Me.Thresh2.valrevexDpMin = 0
        Me.Thresh2.valrevexDpName = "Bip2Threshold"
        Me.Thresh2.valrevexGrpIndex = 1
        '
        'lblThresh2
        '
        Me.lblThresh2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThresh2.Location = New System.Drawing.Point(157, 192)
        Me.lblThresh2.Name = "lblThresh2"
        Me.lblThresh2.Size = New System.Drawing.Size(80, 21)
        Me.lblThresh2.TabIndex = 686
        Me.lblThresh2.Text = "BER Alarm @"
        Me.lblThresh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThresh2.valrevexDpName = "Bip2Threshold"
        Me.lblThresh2.valrevexGrpIndex = 1
        '
        'clrBerCount
        '
        Me.clrBerCount.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBerCount.BackColor = System.Drawing.SystemColors.Control
        Me.clrBerCount.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBerCount.ForeColor = System.Drawing.Color.Black
        Me.clrBerCount.Location = New System.Drawing.Point(349, 192)
        Me.clrBerCount.Name = "clrBerCount"
        Me.clrBerCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBerCount.Size = New System.Drawing.Size(111, 21)
        Me.clrBerCount.TabIndex = 677
        Me.clrBerCount.Text = "Clear CV Counters"
        Me.clrBerCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBerCount.valrevexDisableBackColor = True
        Me.clrBerCount.valrevexDisableText = False
        Me.clrBerCount.valrevexDpName = "rstBip2All"
        Me.clrBerCount.valrevexGrpIndex = 1
        '
        'FarCount7
        '
        Me.FarCount7.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount7.ForeColor = System.Drawing.Color.Black
        Me.FarCount7.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarCount7.Location = New System.Drawing.Point(416, 164)
        Me.FarCount7.Name = "FarCount7"
        Me.FarCount7.Size = New System.Drawing.Size(44, 21)
        Me.FarCount7.TabIndex = 676
        Me.FarCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount7.valrevexDisableBackColor = False
        Me.FarCount7.valrevexDisableText = False
        Me.FarCount7.valrevexDpArrayIndex = 6
        Me.FarCount7.valrevexDpName = "Bip2FebeCount"
        Me.FarCount7.valrevexGrpIndex = 1
        '
        'FarCount6
        '
        Me.FarCount6.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount6.ForeColor = System.Drawing.Color.Black
        Me.FarCount6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarCount6.Location = New System.Drawing.Point(416, 143)
        Me.FarCount6.Name = "FarCount6"
        Me.FarCount6.Size = New System.Drawing.Size(44, 21)
        Me.FarCount6.TabIndex = 675
        Me.FarCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount6.valrevexDisableBackColor = False
        Me.FarCount6.valrevexDisableText = False
        Me.FarCount6.valrevexDpArrayIndex = 5
        Me.FarCount6.valrevexDpName = "Bip2FebeCount"
        Me.FarCount6.valrevexGrpIndex = 1
        '
        'FarCount5
        '
        Me.FarCount5.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount5.ForeColor = System.Drawing.Color.Black
        Me.FarCount5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarCount5.Location = New System.Drawing.Point(416, 122)
        Me.FarCount5.Name = "FarCount5"
        Me.FarCount5.Size = New System.Drawing.Size(44, 21)
        Me.FarCount5.TabIndex = 674
        Me.FarCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount5.valrevexDisableBackColor = False
        Me.FarCount5.valrevexDisableText = False
        Me.FarCount5.valrevexDpArrayIndex = 4
        Me.FarCount5.valrevexDpName = "Bip2FebeCount"
        Me.FarCount5.valrevexGrpIndex = 1
        '
        'FarCount4
        '
        Me.FarCount4.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount4.ForeColor = System.Drawing.Color.Black
        Me.FarCount4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarCount4.Location = New System.Drawing.Point(416, 101)
        Me.FarCount4.Name = "FarCount4"
        Me.FarCount4.Size = New System.Drawing.Size(44, 21)
        Me.FarCount4.TabIndex = 673
        Me.FarCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount4.valrevexDisableBackColor = False
        Me.FarCount4.valrevexDisableText = False
        Me.FarCount4.valrevexDpArrayIndex = 3
        Me.FarCount4.valrevexDpName = "Bip2FebeCount"
        Me.FarCount4.valrevexGrpIndex = 1
        '
        'FarBer7
        '
        Me.FarBer7.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer7.ForeColor = System.Drawing.Color.Black
        Me.FarBer7.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarBer7.Location = New System.Drawing.Point(349, 164)
        Me.FarBer7.Name = "FarBer7"
        Me.FarBer7.Size = New System.Drawing.Size(66, 21)
        Me.FarBer7.TabIndex = 672
        Me.FarBer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer7.valrevexDisableBackColor = False
        Me.FarBer7.valrevexDisableText = False
        Me.FarBer7.valrevexDpArrayIndex = 6
        Me.FarBer7.valrevexDpName = "Bip2Feber"
        Me.FarBer7.valrevexGrpIndex = 1
        '
        'FarBer6
        '
        Me.FarBer6.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer6.ForeColor = System.Drawing.Color.Black
        Me.FarBer6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarBer6.Location = New System.Drawing.Point(349, 143)
        Me.FarBer6.Name = "FarBer6"
        Me.FarBer6.Size = New System.Drawing.Size(66, 21)
        Me.FarBer6.TabIndex = 671
        Me.FarBer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer6.valrevexDisableBackColor = False
        Me.FarBer6.valrevexDisableText = False
        Me.FarBer6.valrevexDpArrayIndex = 5
        Me.FarBer6.valrevexDpName = "Bip2Feber"
        Me.FarBer6.valrevexGrpIndex = 1
        '
        'FarBer5
        '
        Me.FarBer5.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer5.ForeColor = System.Drawing.Color.Black
        Me.FarBer5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarBer5.Location = New System.Drawing.Point(349, 122)
        Me.FarBer5.Name = "FarBer5"
        Me.FarBer5.Size = New System.Drawing.Size(66, 21)
        Me.FarBer5.TabIndex = 670
        Me.FarBer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer5.valrevexDisableBackColor = False
        Me.FarBer5.valrevexDisableText = False
        Me.FarBer5.valrevexDpArrayIndex = 4
        Me.FarBer5.valrevexDpName = "Bip2Feber"
        Me.FarBer5.valrevexGrpIndex = 1
        '
        'FarBer4
        '
        Me.FarBer4.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer4.ForeColor = System.Drawing.Color.Black
        Me.FarBer4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarBer4.Location = New System.Drawing.Point(349, 101)
        Me.FarBer4.Name = "FarBer4"
        Me.FarBer4.Size = New System.Drawing.Size(66, 21)
        Me.FarBer4.TabIndex = 669
        Me.FarBer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer4.valrevexDisableBackColor = False
        Me.FarBer4.valrevexDisableText = False
        Me.FarBer4.valrevexDpArrayIndex = 3
        Me.FarBer4.valrevexDpName = "Bip2Feber"
        Me.FarBer4.valrevexGrpIndex = 1
        '
        'lblFarCount
        '
        Me.lblFarCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarCount.Location = New System.Drawing.Point(416, 25)
        Me.lblFarCount.Name = "lblFarCount"
        Me.lblFarCount.Size = New System.Drawing.Size(44, 13)
        Me.lblFarCount.TabIndex = 668
        Me.lblFarCount.Text = "CV"
        Me.lblFarCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFarCount.valrevexDpName = "Bip2FebeCount"
        Me.lblFarCount.valrevexGrpIndex = 1
        '
        'LocCount7
        '
        Me.LocCount7.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount7.ForeColor = System.Drawing.Color.Black
        Me.LocCount7.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocCount7.Location = New System.Drawing.Point(304, 164)
        Me.LocCount7.Name = "LocCount7"
        Me.LocCount7.Size = New System.Drawing.Size(44, 21)
        Me.LocCount7.TabIndex = 667
        Me.LocCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount7.valrevexDisableBackColor = False
        Me.LocCount7.valrevexDisableText = False
        Me.LocCount7.valrevexDpArrayIndex = 6
        Me.LocCount7.valrevexDpName = "Bip2Count"
        Me.LocCount7.valrevexGrpIndex = 1
        '
        'LocCount6
        '
        Me.LocCount6.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount6.ForeColor = System.Drawing.Color.Black
        Me.LocCount6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocCount6.Location = New System.Drawing.Point(304, 143)
        Me.LocCount6.Name = "LocCount6"
        Me.LocCount6.Size = New System.Drawing.Size(44, 21)
        Me.LocCount6.TabIndex = 666
        Me.LocCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount6.valrevexDisableBackColor = False
        Me.LocCount6.valrevexDisableText = False
        Me.LocCount6.valrevexDpArrayIndex = 5
        Me.LocCount6.valrevexDpName = "Bip2Count"
        Me.LocCount6.valrevexGrpIndex = 1
        '
        'LocCount5
        '
        Me.LocCount5.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount5.ForeColor = System.Drawing.Color.Black
        Me.LocCount5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocCount5.Location = New System.Drawing.Point(304, 122)
        Me.LocCount5.Name = "LocCount5"
        Me.LocCount5.Size = New System.Drawing.Size(44, 21)
        Me.LocCount5.TabIndex = 665
        Me.LocCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount5.valrevexDisableBackColor = False
        Me.LocCount5.valrevexDisableText = False
        Me.LocCount5.valrevexDpArrayIndex = 4
        Me.LocCount5.valrevexDpName = "Bip2Count"
        Me.LocCount5.valrevexGrpIndex = 1
        '
        'LocCount4
        '
        Me.LocCount4.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount4.ForeColor = System.Drawing.Color.Black
        Me.LocCount4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocCount4.Location = New System.Drawing.Point(304, 101)
        Me.LocCount4.Name = "LocCount4"
        Me.LocCount4.Size = New System.Drawing.Size(44, 21)
        Me.LocCount4.TabIndex = 664
        Me.LocCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount4.valrevexDisableBackColor = False
        Me.LocCount4.valrevexDisableText = False
        Me.LocCount4.valrevexDpArrayIndex = 3
        Me.LocCount4.valrevexDpName = "Bip2Count"
        Me.LocCount4.valrevexGrpIndex = 1
        '
        'LocBer7
        '
        Me.LocBer7.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer7.ForeColor = System.Drawing.Color.Black
        Me.LocBer7.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocBer7.Location = New System.Drawing.Point(237, 164)
        Me.LocBer7.Name = "LocBer7"
        Me.LocBer7.Size = New System.Drawing.Size(66, 21)
        Me.LocBer7.TabIndex = 663
        Me.LocBer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer7.valrevexDisableBackColor = False
        Me.LocBer7.valrevexDisableText = False
        Me.LocBer7.valrevexDpArrayIndex = 6
        Me.LocBer7.valrevexDpName = "Bip2Ber"
        Me.LocBer7.valrevexGrpIndex = 1
        '
        'LocBer6
        '
        Me.LocBer6.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer6.ForeColor = System.Drawing.Color.Black
        Me.LocBer6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocBer6.Location = New System.Drawing.Point(237, 143)
        Me.LocBer6.Name = "LocBer6"
        Me.LocBer6.Size = New System.Drawing.Size(66, 21)
        Me.LocBer6.TabIndex = 662
        Me.LocBer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer6.valrevexDisableBackColor = False
        Me.LocBer6.valrevexDisableText = False
        Me.LocBer6.valrevexDpArrayIndex = 5
        Me.LocBer6.valrevexDpName = "Bip2Ber"
        Me.LocBer6.valrevexGrpIndex = 1
        '
        'LocBer5
        '
        Me.LocBer5.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer5.ForeColor = System.Drawing.Color.Black
        Me.LocBer5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocBer5.Location = New System.Drawing.Point(237, 122)
        Me.LocBer5.Name = "LocBer5"
        Me.LocBer5.Size = New System.Drawing.Size(66, 21)
        Me.LocBer5.TabIndex = 661
        Me.LocBer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer5.valrevexDisableBackColor = False
        Me.LocBer5.valrevexDisableText = False
        Me.LocBer5.valrevexDpArrayIndex = 4
        Me.LocBer5.valrevexDpName = "Bip2Ber"
        Me.LocBer5.valrevexGrpIndex = 1
        '
        'LocBer4
        '
        Me.LocBer4.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer4.ForeColor = System.Drawing.Color.Black
        Me.LocBer4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocBer4.Location = New System.Drawing.Point(237, 101)
        Me.LocBer4.Name = "LocBer4"
        Me.LocBer4.Size = New System.Drawing.Size(66, 21)
        Me.LocBer4.TabIndex = 660
        Me.LocBer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer4.valrevexDisableBackColor = False
        Me.LocBer4.valrevexDisableText = False
        Me.LocBer4.valrevexDpArrayIndex = 3
        Me.LocBer4.valrevexDpName = "Bip2Ber"
        Me.LocBer4.valrevexGrpIndex = 1
        '
        'lblLCount
        '
        Me.lblLCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLCount.Location = New System.Drawing.Point(304, 25)
        Me.lblLCount.Name = "lblLCount"
        Me.lblLCount.Size = New System.Drawing.Size(44, 13)
        Me.lblLCount.TabIndex = 659
        Me.lblLCount.Text = "CV"
        Me.lblLCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLCount.valrevexDpName = "Bip2Count"
        Me.lblLCount.valrevexGrpIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(349, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 13)
        Me.Label3.TabIndex = 658
        Me.Label3.Text = "Far End"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(237, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 657
        Me.Label2.Text = "Local"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RcvByte7
        '
        Me.RcvByte7.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte7.ForeColor = System.Drawing.Color.Black
        Me.RcvByte7.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvByte7.Location = New System.Drawing.Point(208, 164)
        Me.RcvByte7.Name = "RcvByte7"
        Me.RcvByte7.Size = New System.Drawing.Size(28, 21)
        Me.RcvByte7.TabIndex = 656
        Me.RcvByte7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte7.valrevexDisableBackColor = False
        Me.RcvByte7.valrevexDisableText = False
        Me.RcvByte7.valrevexDpName = "JvtRcvByte7"
        Me.RcvByte7.valrevexGrpIndex = 1
        '
        'RcvByte6
        '
        Me.RcvByte6.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte6.ForeColor = System.Drawing.Color.Black
        Me.RcvByte6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvByte6.Location = New System.Drawing.Point(208, 143)
        Me.RcvByte6.Name = "RcvByte6"
        Me.RcvByte6.Size = New System.Drawing.Size(28, 21)
        Me.RcvByte6.TabIndex = 655
        Me.RcvByte6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte6.valrevexDisableBackColor = False
        Me.RcvByte6.valrevexDisableText = False
        Me.RcvByte6.valrevexDpName = "JvtRcvByte6"
        Me.RcvByte6.valrevexGrpIndex = 1
        '
        'RcvByte5
        '
        Me.RcvByte5.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte5.ForeColor = System.Drawing.Color.Black
        Me.RcvByte5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvByte5.Location = New System.Drawing.Point(208, 122)
        Me.RcvByte5.Name = "RcvByte5"
        Me.RcvByte5.Size = New System.Drawing.Size(28, 21)
        Me.RcvByte5.TabIndex = 654
        Me.RcvByte5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte5.valrevexDisableBackColor = False
        Me.RcvByte5.valrevexDisableText = False
        Me.RcvByte5.valrevexDpName = "JvtRcvByte5"
        Me.RcvByte5.valrevexGrpIndex = 1
        '
        'RcvByte4
        '
        Me.RcvByte4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte4.ForeColor = System.Drawing.Color.Black
        Me.RcvByte4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvByte4.Location = New System.Drawing.Point(208, 101)
        Me.RcvByte4.Name = "RcvByte4"
        Me.RcvByte4.Size = New System.Drawing.Size(28, 21)
        Me.RcvByte4.TabIndex = 653
        Me.RcvByte4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte4.valrevexDisableBackColor = False
        Me.RcvByte4.valrevexDisableText = False
        Me.RcvByte4.valrevexDpName = "JvtRcvByte4"
        Me.RcvByte4.valrevexGrpIndex = 1
        '
        'RcvByte3
        '
        Me.RcvByte3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte3.ForeColor = System.Drawing.Color.Black
        Me.RcvByte3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvByte3.Location = New System.Drawing.Point(208, 80)
        Me.RcvByte3.Name = "RcvByte3"
        Me.RcvByte3.Size = New System.Drawing.Size(28, 21)
        Me.RcvByte3.TabIndex = 652
        Me.RcvByte3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte3.valrevexDisableBackColor = False
        Me.RcvByte3.valrevexDisableText = False
        Me.RcvByte3.valrevexDpName = "JvtRcvByte3"
        Me.RcvByte3.valrevexGrpIndex = 1
        '
        'RcvByte2
        '
        Me.RcvByte2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte2.ForeColor = System.Drawing.Color.Black
        Me.RcvByte2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvByte2.Location = New System.Drawing.Point(208, 59)
        Me.RcvByte2.Name = "RcvByte2"
        Me.RcvByte2.Size = New System.Drawing.Size(28, 21)
        Me.RcvByte2.TabIndex = 651
        Me.RcvByte2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte2.valrevexDisableBackColor = False
        Me.RcvByte2.valrevexDisableText = False
        Me.RcvByte2.valrevexDpName = "JvtRcvByte2"
        Me.RcvByte2.valrevexGrpIndex = 1
        '
        'RcvByte1
        '
        Me.RcvByte1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte1.ForeColor = System.Drawing.Color.Black
        Me.RcvByte1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvByte1.Location = New System.Drawing.Point(208, 38)
        Me.RcvByte1.Name = "RcvByte1"
        Me.RcvByte1.Size = New System.Drawing.Size(28, 21)
        Me.RcvByte1.TabIndex = 650
        Me.RcvByte1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte1.valrevexDisableBackColor = False
        Me.RcvByte1.valrevexDisableText = False
        Me.RcvByte1.valrevexDpName = "JvtRcvByte1"
        Me.RcvByte1.valrevexGrpIndex = 1
        '
        'XmtByte7
        '
        Me.XmtByte7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte7.ItemHeight = 13
        Me.XmtByte7.Location = New System.Drawing.Point(167, 164)
        Me.XmtByte7.MaxDropDownItems = 20
        Me.XmtByte7.Name = "XmtByte7"
        Me.XmtByte7.Size = New System.Drawing.Size(40, 21)
        Me.XmtByte7.TabIndex = 649
        Me.XmtByte7.valrevexDisabledText = "-"
        Me.XmtByte7.valrevexDisableText = False
        Me.XmtByte7.vcidpArrayIndex = 6
        Me.XmtByte7.vcidpEnableArrayIndex = 6
        Me.XmtByte7.vcidpEnableName = "JvtXmtTest"
        Me.XmtByte7.vcidpName = "JvtXmtByte"
        Me.XmtByte7.valrevexGrpIndex = 1
        '
        'XmtByte6
        '
        Me.XmtByte6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte6.ItemHeight = 13
        Me.XmtByte6.Location = New System.Drawing.Point(167, 143)
        Me.XmtByte6.MaxDropDownItems = 20
        Me.XmtByte6.Name = "XmtByte6"
        Me.XmtByte6.Size = New System.Drawing.Size(40, 21)
        Me.XmtByte6.TabIndex = 648
        Me.XmtByte6.valrevexDisabledText = "-"
        Me.XmtByte6.valrevexDisableText = False
        Me.XmtByte6.vcidpArrayIndex = 5
        Me.XmtByte6.vcidpEnableArrayIndex = 5
        Me.XmtByte6.vcidpEnableName = "JvtXmtTest"
        Me.XmtByte6.vcidpName = "JvtXmtByte"
        Me.XmtByte6.valrevexGrpIndex = 1
        '
        'XmtByte5
        '
        Me.XmtByte5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte5.ItemHeight = 13
        Me.XmtByte5.Location = New System.Drawing.Point(167, 122)
        Me.XmtByte5.MaxDropDownItems = 20
        Me.XmtByte5.Name = "XmtByte5"
        Me.XmtByte5.Size = New System.Drawing.Size(40, 21)
        Me.XmtByte5.TabIndex = 647
        Me.XmtByte5.valrevexDisabledText = "-"
        Me.XmtByte5.valrevexDisableText = False
        Me.XmtByte5.vcidpArrayIndex = 4
        Me.XmtByte5.vcidpEnableArrayIndex = 4
        Me.XmtByte5.vcidpEnableName = "JvtXmtTest"
        Me.XmtByte5.vcidpName = "JvtXmtByte"
        Me.XmtByte5.valrevexGrpIndex = 1
        '
        'XmtByte4
        '
        Me.XmtByte4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte4.ItemHeight = 13
        Me.XmtByte4.Location = New System.Drawing.Point(167, 101)
        Me.XmtByte4.MaxDropDownItems = 20
        Me.XmtByte4.Name = "XmtByte4"
        Me.XmtByte4.Size = New System.Drawing.Size(40, 21)
        Me.XmtByte4.TabIndex = 646
        Me.XmtByte4.valrevexDisabledText = "-"
        Me.XmtByte4.valrevexDisableText = False
        Me.XmtByte4.vcidpArrayIndex = 3
        Me.XmtByte4.vcidpEnableArrayIndex = 3
        Me.XmtByte4.vcidpEnableName = "JvtXmtTest"
        Me.XmtByte4.vcidpName = "JvtXmtByte"
        Me.XmtByte4.valrevexGrpIndex = 1
        '
        'XmtByte3
        '
        Me.XmtByte3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte3.ItemHeight = 13
        Me.XmtByte3.Location = New System.Drawing.Point(167, 80)
        Me.XmtByte3.MaxDropDownItems = 20
        Me.XmtByte3.Name = "XmtByte3"
        Me.XmtByte3.Size = New System.Drawing.Size(40, 21)
        Me.XmtByte3.TabIndex = 645
        Me.XmtByte3.valrevexDisabledText = "-"
        Me.XmtByte3.valrevexDisableText = False
        Me.XmtByte3.vcidpArrayIndex = 2
        Me.XmtByte3.vcidpEnableArrayIndex = 2
        Me.XmtByte3.vcidpEnableName = "JvtXmtTest"
        Me.XmtByte3.vcidpName = "JvtXmtByte"
        Me.XmtByte3.valrevexGrpIndex = 1
        '
        'XmtByte2
        '
        Me.XmtByte2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte2.ItemHeight = 13
        Me.XmtByte2.Location = New System.Drawing.Point(167, 59)
        Me.XmtByte2.MaxDropDownItems = 20
        Me.XmtByte2.Name = "XmtByte2"
        Me.XmtByte2.Size = New System.Drawing.Size(40, 21)
        Me.XmtByte2.TabIndex = 644
        Me.XmtByte2.valrevexDisabledText = "-"
        Me.XmtByte2.valrevexDisableText = False
        Me.XmtByte2.vcidpArrayIndex = 1
        Me.XmtByte2.vcidpEnableArrayIndex = 1
        Me.XmtByte2.vcidpEnableName = "JvtXmtTest"
        Me.XmtByte2.vcidpName = "JvtXmtByte"
        Me.XmtByte2.valrevexGrpIndex = 1
        '
        'XmtByte1
        '
        Me.XmtByte1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte1.ItemHeight = 13
        Me.XmtByte1.Location = New System.Drawing.Point(167, 38)
        Me.XmtByte1.MaxDropDownItems = 20
        Me.XmtByte1.Name = "XmtByte1"
        Me.XmtByte1.Size = New System.Drawing.Size(40, 21)
        Me.XmtByte1.TabIndex = 643
        Me.XmtByte1.valrevexDisabledText = "-"
        Me.XmtByte1.valrevexDisableText = False
        Me.XmtByte1.vcidpEnableArrayIndex = 0
        Me.XmtByte1.vcidpEnableName = "JvtXmtTest"
        Me.XmtByte1.vcidpName = "JvtXmtByte"
        Me.XmtByte1.valrevexGrpIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(167, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 642
        Me.Label1.Text = "Test"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtStatus7
        '
        Me.VtStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.VtStatus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus7.ForeColor = System.Drawing.Color.Black
        Me.VtStatus7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VtStatus7.Location = New System.Drawing.Point(76, 164)
        Me.VtStatus7.Name = "VtStatus7"
        Me.VtStatus7.Size = New System.Drawing.Size(90, 21)
        Me.VtStatus7.TabIndex = 640
        Me.VtStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtStatus7.valrevexDisableBackColor = False
        Me.VtStatus7.valrevexDisableText = False
        Me.VtStatus7.valrevexDpArrayIndex = 6
        Me.VtStatus7.valrevexDpName = "JvtStatus"
        Me.VtStatus7.valrevexGrpIndex = 1
        '
        'VtStatus6
        '
        Me.VtStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.VtStatus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus6.ForeColor = System.Drawing.Color.Black
        Me.VtStatus6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VtStatus6.Location = New System.Drawing.Point(76, 143)
        Me.VtStatus6.Name = "VtStatus6"
        Me.VtStatus6.Size = New System.Drawing.Size(90, 21)
        Me.VtStatus6.TabIndex = 639
        Me.VtStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtStatus6.valrevexDisableBackColor = False
        Me.VtStatus6.valrevexDisableText = False
        Me.VtStatus6.valrevexDpArrayIndex = 5
        Me.VtStatus6.valrevexDpName = "JvtStatus"
        Me.VtStatus6.valrevexGrpIndex = 1
        '
        'VtStatus5
        '
        Me.VtStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.VtStatus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus5.ForeColor = System.Drawing.Color.Black
        Me.VtStatus5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VtStatus5.Location = New System.Drawing.Point(76, 122)
        Me.VtStatus5.Name = "VtStatus5"
        Me.VtStatus5.Size = New System.Drawing.Size(90, 21)
        Me.VtStatus5.TabIndex = 638
        Me.VtStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtStatus5.valrevexDisableBackColor = False
        Me.VtStatus5.valrevexDisableText = False
        Me.VtStatus5.valrevexDpArrayIndex = 4
        Me.VtStatus5.valrevexDpName = "JvtStatus"
        Me.VtStatus5.valrevexGrpIndex = 1
        '
        'VtStatus4
        '
        Me.VtStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.VtStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus4.ForeColor = System.Drawing.Color.Black
        Me.VtStatus4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VtStatus4.Location = New System.Drawing.Point(76, 101)
        Me.VtStatus4.Name = "VtStatus4"
        Me.VtStatus4.Size = New System.Drawing.Size(90, 21)
        Me.VtStatus4.TabIndex = 637
        Me.VtStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtStatus4.valrevexDisableBackColor = False
        Me.VtStatus4.valrevexDisableText = False
        Me.VtStatus4.valrevexDpArrayIndex = 3
        Me.VtStatus4.valrevexDpName = "JvtStatus"
        Me.VtStatus4.valrevexGrpIndex = 1
        '
        'VtStatus3
        '
        Me.VtStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.VtStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus3.ForeColor = System.Drawing.Color.Black
        Me.VtStatus3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VtStatus3.Location = New System.Drawing.Point(76, 80)
        Me.VtStatus3.Name = "VtStatus3"
        Me.VtStatus3.Size = New System.Drawing.Size(90, 21)
        Me.VtStatus3.TabIndex = 636
        Me.VtStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtStatus3.valrevexDisableBackColor = False
        Me.VtStatus3.valrevexDisableText = False
        Me.VtStatus3.valrevexDpArrayIndex = 2
        Me.VtStatus3.valrevexDpName = "JvtStatus"
        Me.VtStatus3.valrevexGrpIndex = 1
        '
        'VtStatus2
        '
        Me.VtStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.VtStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus2.ForeColor = System.Drawing.Color.Black
        Me.VtStatus2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VtStatus2.Location = New System.Drawing.Point(76, 59)
        Me.VtStatus2.Name = "VtStatus2"
        Me.VtStatus2.Size = New System.Drawing.Size(90, 21)
        Me.VtStatus2.TabIndex = 635
        Me.VtStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtStatus2.valrevexDisableBackColor = False
        Me.VtStatus2.valrevexDisableText = False
        Me.VtStatus2.valrevexDpArrayIndex = 1
        Me.VtStatus2.valrevexDpName = "JvtStatus"
        Me.VtStatus2.valrevexGrpIndex = 1
        '
        'VtStatus1
        '
        Me.VtStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.VtStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus1.ForeColor = System.Drawing.Color.Black
        Me.VtStatus1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VtStatus1.Location = New System.Drawing.Point(76, 38)
        Me.VtStatus1.Name = "VtStatus1"
        Me.VtStatus1.Size = New System.Drawing.Size(90, 21)
        Me.VtStatus1.TabIndex = 634
        Me.VtStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtStatus1.valrevexDisableBackColor = False
        Me.VtStatus1.valrevexDisableText = False
        Me.VtStatus1.valrevexDpName = "JvtStatus"
        Me.VtStatus1.valrevexGrpIndex = 1
        '
        'Vt7
        '
        Me.Vt7.BackColor = System.Drawing.SystemColors.Control
        Me.Vt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt7.ForeColor = System.Drawing.Color.Black
        Me.Vt7.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Vt7.Location = New System.Drawing.Point(35, 164)
        Me.Vt7.Name = "Vt7"
        Me.Vt7.Size = New System.Drawing.Size(40, 21)
        Me.Vt7.TabIndex = 633
        Me.Vt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt7.valrevexDisableBackColor = False
        Me.Vt7.valrevexDisableText = False
        Me.Vt7.valrevexDpArrayIndex = 6
        Me.Vt7.valrevexDpName = "SlotVt"
        Me.Vt7.valrevexGrpIndex = 1
        '
        'Vt6
        '
        Me.Vt6.BackColor = System.Drawing.SystemColors.Control
        Me.Vt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt6.ForeColor = System.Drawing.Color.Black
        Me.Vt6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Vt6.Location = New System.Drawing.Point(35, 143)
        Me.Vt6.Name = "Vt6"
        Me.Vt6.Size = New System.Drawing.Size(40, 21)
        Me.Vt6.TabIndex = 632
        Me.Vt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt6.valrevexDisableBackColor = False
        Me.Vt6.valrevexDisableText = False
        Me.Vt6.valrevexDpArrayIndex = 5
        Me.Vt6.valrevexDpName = "SlotVt"
        Me.Vt6.valrevexGrpIndex = 1
        '
        'Vt5
        '
        Me.Vt5.BackColor = System.Drawing.SystemColors.Control
        Me.Vt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt5.ForeColor = System.Drawing.Color.Black
        Me.Vt5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Vt5.Location = New System.Drawing.Point(35, 122)
        Me.Vt5.Name = "Vt5"
        Me.Vt5.Size = New System.Drawing.Size(40, 21)
        Me.Vt5.TabIndex = 631
        Me.Vt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt5.valrevexDisableBackColor = False
        Me.Vt5.valrevexDisableText = False
        Me.Vt5.valrevexDpArrayIndex = 4
        Me.Vt5.valrevexDpName = "SlotVt"
        Me.Vt5.valrevexGrpIndex = 1
        '
        'Vt4
        '
        Me.Vt4.BackColor = System.Drawing.SystemColors.Control
        Me.Vt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt4.ForeColor = System.Drawing.Color.Black
        Me.Vt4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Vt4.Location = New System.Drawing.Point(35, 101)
        Me.Vt4.Name = "Vt4"
        Me.Vt4.Size = New System.Drawing.Size(40, 21)
        Me.Vt4.TabIndex = 630
        Me.Vt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt4.valrevexDisableBackColor = False
        Me.Vt4.valrevexDisableText = False
        Me.Vt4.valrevexDpArrayIndex = 3
        Me.Vt4.valrevexDpName = "SlotVt"
        Me.Vt4.valrevexGrpIndex = 1
        '
        'Vt3
        '
        Me.Vt3.BackColor = System.Drawing.SystemColors.Control
        Me.Vt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt3.ForeColor = System.Drawing.Color.Black
        Me.Vt3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Vt3.Location = New System.Drawing.Point(35, 80)
        Me.Vt3.Name = "Vt3"
        Me.Vt3.Size = New System.Drawing.Size(40, 21)
        Me.Vt3.TabIndex = 629
        Me.Vt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt3.valrevexDisableBackColor = False
        Me.Vt3.valrevexDisableText = False
        Me.Vt3.valrevexDpArrayIndex = 2
        Me.Vt3.valrevexDpName = "SlotVt"
        Me.Vt3.valrevexGrpIndex = 1
        '
        'Vt2
        '
        Me.Vt2.BackColor = System.Drawing.SystemColors.Control
        Me.Vt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt2.ForeColor = System.Drawing.Color.Black
        Me.Vt2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Vt2.Location = New System.Drawing.Point(35, 59)
        Me.Vt2.Name = "Vt2"
        Me.Vt2.Size = New System.Drawing.Size(40, 21)
        Me.Vt2.TabIndex = 628
        Me.Vt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt2.valrevexDisableBackColor = False
        Me.Vt2.valrevexDisableText = False
        Me.Vt2.valrevexDpArrayIndex = 1
        Me.Vt2.valrevexDpName = "SlotVt"
        Me.Vt2.valrevexGrpIndex = 1
        '
        'Vt1
        '
        Me.Vt1.BackColor = System.Drawing.SystemColors.Control
        Me.Vt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt1.ForeColor = System.Drawing.Color.Black
        Me.Vt1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Vt1.Location = New System.Drawing.Point(35, 38)
        Me.Vt1.Name = "Vt1"
        Me.Vt1.Size = New System.Drawing.Size(40, 21)
        Me.Vt1.TabIndex = 627
        Me.Vt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt1.valrevexDisableBackColor = False
        Me.Vt1.valrevexDisableText = False
        Me.Vt1.valrevexDpName = "SlotVt"
        Me.Vt1.valrevexGrpIndex = 1
        '
        'lblSLot7
        '
        Me.lblSLot7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblSLot7.Location = New System.Drawing.Point(6, 164)
        Me.lblSLot7.Name = "lblSLot7"
        Me.lblSLot7.Size = New System.Drawing.Size(28, 21)
        Me.lblSLot7.TabIndex = 626
        Me.lblSLot7.Text = "7"
        Me.lblSLot7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot6
        '
        Me.lblSlot6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblSlot6.Location = New System.Drawing.Point(6, 143)
        Me.lblSlot6.Name = "lblSlot6"
        Me.lblSlot6.Size = New System.Drawing.Size(28, 21)
        Me.lblSlot6.TabIndex = 625
        Me.lblSlot6.Text = "6"
        Me.lblSlot6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSLot5
        '
        Me.lblSLot5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblSLot5.Location = New System.Drawing.Point(6, 122)
        Me.lblSLot5.Name = "lblSLot5"
        Me.lblSLot5.Size = New System.Drawing.Size(28, 21)
        Me.lblSLot5.TabIndex = 624
        Me.lblSLot5.Text = "5"
        Me.lblSLot5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot4
        '
        Me.lblSlot4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblSlot4.Location = New System.Drawing.Point(6, 101)
        Me.lblSlot4.Name = "lblSlot4"
        Me.lblSlot4.Size = New System.Drawing.Size(28, 21)
        Me.lblSlot4.TabIndex = 623
        Me.lblSlot4.Text = "4"
        Me.lblSlot4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot3
        '
        Me.lblSlot3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblSlot3.Location = New System.Drawing.Point(6, 80)
        Me.lblSlot3.Name = "lblSlot3"
        Me.lblSlot3.Size = New System.Drawing.Size(28, 21)
        Me.lblSlot3.TabIndex = 622
        Me.lblSlot3.Text = "3"
        Me.lblSlot3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot2
        '
        Me.lblSlot2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblSlot2.Location = New System.Drawing.Point(6, 59)
        Me.lblSlot2.Name = "lblSlot2"
        Me.lblSlot2.Size = New System.Drawing.Size(28, 21)
        Me.lblSlot2.TabIndex = 621
        Me.lblSlot2.Text = "2"
        Me.lblSlot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FarCount3
        '
        Me.FarCount3.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount3.ForeColor = System.Drawing.Color.Black
        Me.FarCount3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarCount3.Location = New System.Drawing.Point(416, 80)
        Me.FarCount3.Name = "FarCount3"
        Me.FarCount3.Size = New System.Drawing.Size(44, 21)
        Me.FarCount3.TabIndex = 352
        Me.FarCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount3.valrevexDisableBackColor = False
        Me.FarCount3.valrevexDisableText = False
        Me.FarCount3.valrevexDpArrayIndex = 2
        Me.FarCount3.valrevexDpName = "Bip2FebeCount"
        Me.FarCount3.valrevexGrpIndex = 1
        '
        'FarBer3
        '
        Me.FarBer3.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer3.ForeColor = System.Drawing.Color.Black
        Me.FarBer3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarBer3.Location = New System.Drawing.Point(349, 80)
        Me.FarBer3.Name = "FarBer3"
        Me.FarBer3.Size = New System.Drawing.Size(66, 21)
        Me.FarBer3.TabIndex = 351
        Me.FarBer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer3.valrevexDisableBackColor = False
        Me.FarBer3.valrevexDisableText = False
        Me.FarBer3.valrevexDpArrayIndex = 2
        Me.FarBer3.valrevexDpName = "Bip2Feber"
        Me.FarBer3.valrevexGrpIndex = 1
        '
        'FarCount2
        '
        Me.FarCount2.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount2.ForeColor = System.Drawing.Color.Black
        Me.FarCount2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarCount2.Location = New System.Drawing.Point(416, 59)
        Me.FarCount2.Name = "FarCount2"
        Me.FarCount2.Size = New System.Drawing.Size(44, 21)
        Me.FarCount2.TabIndex = 350
        Me.FarCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount2.valrevexDisableBackColor = False
        Me.FarCount2.valrevexDisableText = False
        Me.FarCount2.valrevexDpArrayIndex = 1
        Me.FarCount2.valrevexDpName = "Bip2FebeCount"
        Me.FarCount2.valrevexGrpIndex = 1
        '
        'FarBer2
        '
        Me.FarBer2.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer2.ForeColor = System.Drawing.Color.Black
        Me.FarBer2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarBer2.Location = New System.Drawing.Point(349, 59)
        Me.FarBer2.Name = "FarBer2"
        Me.FarBer2.Size = New System.Drawing.Size(66, 21)
        Me.FarBer2.TabIndex = 349
        Me.FarBer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer2.valrevexDisableBackColor = False
        Me.FarBer2.valrevexDisableText = False
        Me.FarBer2.valrevexDpArrayIndex = 1
        Me.FarBer2.valrevexDpName = "Bip2Feber"
        Me.FarBer2.valrevexGrpIndex = 1
        '
        'FarCount1
        '
        Me.FarCount1.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount1.ForeColor = System.Drawing.Color.Black
        Me.FarCount1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarCount1.Location = New System.Drawing.Point(416, 38)
        Me.FarCount1.Name = "FarCount1"
        Me.FarCount1.Size = New System.Drawing.Size(44, 21)
        Me.FarCount1.TabIndex = 348
        Me.FarCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount1.valrevexDisableBackColor = False
        Me.FarCount1.valrevexDisableText = False
        Me.FarCount1.valrevexDpName = "Bip2FebeCount"
        Me.FarCount1.valrevexGrpIndex = 1
        '
        'FarBer1
        '
        Me.FarBer1.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer1.ForeColor = System.Drawing.Color.Black
        Me.FarBer1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.FarBer1.Location = New System.Drawing.Point(349, 38)
        Me.FarBer1.Name = "FarBer1"
        Me.FarBer1.Size = New System.Drawing.Size(66, 21)
        Me.FarBer1.TabIndex = 347
        Me.FarBer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer1.valrevexDisableBackColor = False
        Me.FarBer1.valrevexDisableText = False
        Me.FarBer1.valrevexDpName = "Bip2Feber"
        Me.FarBer1.valrevexGrpIndex = 1
        '
        'lblFarBer
        '
        Me.lblFarBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBer.Location = New System.Drawing.Point(349, 25)
        Me.lblFarBer.Name = "lblFarBer"
        Me.lblFarBer.Size = New System.Drawing.Size(66, 13)
        Me.lblFarBer.TabIndex = 346
        Me.lblFarBer.Text = "BER"
        Me.lblFarBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFarBer.valrevexDpName = "Bip2Feber"
        Me.lblFarBer.valrevexGrpIndex = 1
        '
        'lblRcvByte
        '
        Me.lblRcvByte.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvByte.Location = New System.Drawing.Point(208, 25)
        Me.lblRcvByte.Name = "lblRcvByte"
        Me.lblRcvByte.Size = New System.Drawing.Size(28, 13)
        Me.lblRcvByte.TabIndex = 345
        Me.lblRcvByte.Text = "Rcv"
        Me.lblRcvByte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRcvByte.valrevexDpName = "JvtRcvByte1"
        Me.lblRcvByte.valrevexGrpIndex = 1
        '
        'lblVt
        '
        Me.lblVt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVt.Location = New System.Drawing.Point(35, 25)
        Me.lblVt.Name = "lblVt"
        Me.lblVt.Size = New System.Drawing.Size(40, 13)
        Me.lblVt.TabIndex = 340
        Me.lblVt.Text = "VT#"
        Me.lblVt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVt.valrevexDpName = "SlotVt"
        Me.lblVt.valrevexGrpIndex = 1
        '
        'LocCount3
        '
        Me.LocCount3.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount3.ForeColor = System.Drawing.Color.Black
        Me.LocCount3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocCount3.Location = New System.Drawing.Point(304, 80)
        Me.LocCount3.Name = "LocCount3"
        Me.LocCount3.Size = New System.Drawing.Size(44, 21)
        Me.LocCount3.TabIndex = 308
        Me.LocCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount3.valrevexDisableBackColor = False
        Me.LocCount3.valrevexDisableText = False
        Me.LocCount3.valrevexDpArrayIndex = 2
        Me.LocCount3.valrevexDpName = "Bip2Count"
        Me.LocCount3.valrevexGrpIndex = 1
        '
        'LocBer3
        '
        Me.LocBer3.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer3.ForeColor = System.Drawing.Color.Black
        Me.LocBer3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocBer3.Location = New System.Drawing.Point(237, 80)
        Me.LocBer3.Name = "LocBer3"
        Me.LocBer3.Size = New System.Drawing.Size(66, 21)
        Me.LocBer3.TabIndex = 307
        Me.LocBer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer3.valrevexDisableBackColor = False
        Me.LocBer3.valrevexDisableText = False
        Me.LocBer3.valrevexDpArrayIndex = 2
        Me.LocBer3.valrevexDpName = "Bip2Ber"
        Me.LocBer3.valrevexGrpIndex = 1
        '
        'LocCount2
        '
        Me.LocCount2.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount2.ForeColor = System.Drawing.Color.Black
        Me.LocCount2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocCount2.Location = New System.Drawing.Point(304, 59)
        Me.LocCount2.Name = "LocCount2"
        Me.LocCount2.Size = New System.Drawing.Size(44, 21)
        Me.LocCount2.TabIndex = 292
        Me.LocCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount2.valrevexDisableBackColor = False
        Me.LocCount2.valrevexDisableText = False
        Me.LocCount2.valrevexDpArrayIndex = 1
        Me.LocCount2.valrevexDpName = "Bip2Count"
        Me.LocCount2.valrevexGrpIndex = 1
        '
        'LocBer2
        '
        Me.LocBer2.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer2.ForeColor = System.Drawing.Color.Black
        Me.LocBer2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocBer2.Location = New System.Drawing.Point(237, 59)
        Me.LocBer2.Name = "LocBer2"
        Me.LocBer2.Size = New System.Drawing.Size(66, 21)
        Me.LocBer2.TabIndex = 291
        Me.LocBer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer2.valrevexDisableBackColor = False
        Me.LocBer2.valrevexDisableText = False
        Me.LocBer2.valrevexDpArrayIndex = 1
        Me.LocBer2.valrevexDpName = "Bip2Ber"
        Me.LocBer2.valrevexGrpIndex = 1
        '
        'lblSlot1
        '
        Me.lblSlot1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblSlot1.Location = New System.Drawing.Point(6, 38)
        Me.lblSlot1.Name = "lblSlot1"
        Me.lblSlot1.Size = New System.Drawing.Size(28, 21)
        Me.lblSlot1.TabIndex = 284
        Me.lblSlot1.Text = "1"
        Me.lblSlot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocCount1
        '
        Me.LocCount1.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount1.ForeColor = System.Drawing.Color.Black
        Me.LocCount1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocCount1.Location = New System.Drawing.Point(304, 38)
        Me.LocCount1.Name = "LocCount1"
        Me.LocCount1.Size = New System.Drawing.Size(44, 21)
        Me.LocCount1.TabIndex = 265
        Me.LocCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount1.valrevexDisableBackColor = False
        Me.LocCount1.valrevexDisableText = False
        Me.LocCount1.valrevexDpName = "Bip2Count"
        Me.LocCount1.valrevexGrpIndex = 1
        '
        'LocBer1
        '
        Me.LocBer1.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer1.ForeColor = System.Drawing.Color.Black
        Me.LocBer1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.LocBer1.Location = New System.Drawing.Point(237, 38)
        Me.LocBer1.Name = "LocBer1"
        Me.LocBer1.Size = New System.Drawing.Size(66, 21)
        Me.LocBer1.TabIndex = 264
        Me.LocBer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer1.valrevexDisableBackColor = False
        Me.LocBer1.valrevexDisableText = False
        Me.LocBer1.valrevexDpName = "Bip2Ber"
        Me.LocBer1.valrevexGrpIndex = 1
        '
        'lblLBer
        '
        Me.lblLBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLBer.Location = New System.Drawing.Point(237, 25)
        Me.lblLBer.Name = "lblLBer"
        Me.lblLBer.Size = New System.Drawing.Size(66, 13)
        Me.lblLBer.TabIndex = 253
        Me.lblLBer.Text = "BER"
        Me.lblLBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLBer.valrevexDpName = "Bip2Ber"
        Me.lblLBer.valrevexGrpIndex = 1
        '
        'lblStatusa
        '
        Me.lblStatusa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusa.Location = New System.Drawing.Point(76, 25)
        Me.lblStatusa.Name = "lblStatusa"
        Me.lblStatusa.Size = New System.Drawing.Size(90, 13)
        Me.lblStatusa.TabIndex = 252
        Me.lblStatusa.Text = "Status"
        Me.lblStatusa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatusa.valrevexDpName = "JvtStatus"
        Me.lblStatusa.valrevexGrpIndex = 1
        '
        'lblXmtByte
        '
        Me.lblXmtByte.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtByte.Location = New System.Drawing.Point(167, 25)
        Me.lblXmtByte.Name = "lblXmtByte"
        Me.lblXmtByte.Size = New System.Drawing.Size(40, 13)
        Me.lblXmtByte.TabIndex = 250
        Me.lblXmtByte.Text = "Xmt"
        Me.lblXmtByte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXmtByte.valrevexDpName = "JvtXmtByte"
        Me.lblXmtByte.valrevexGrpIndex = 1
        '
        'lblSlotX
        '
        Me.lblSlotX.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlotX.Location = New System.Drawing.Point(6, 25)
        Me.lblSlotX.Name = "lblSlotX"
        Me.lblSlotX.Size = New System.Drawing.Size(28, 13)
        Me.lblSlotX.TabIndex = 249
        Me.lblSlotX.Text = "Slot"
        Me.lblSlotX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabFdmSetup
        '
        Me.TabFdmSetup.Controls.Add(Me.grpMapping)
        Me.TabFdmSetup.Controls.Add(Me.grpFdmSetup)
        Me.TabFdmSetup.Location = New System.Drawing.Point(4, 23)
        Me.TabFdmSetup.Name = "TabFdmSetup"
        Me.TabFdmSetup.Size = New System.Drawing.Size(493, 369)
        Me.TabFdmSetup.TabIndex = 4
        Me.TabFdmSetup.Text = "FDM"
        Me.TabFdmSetup.ToolTipText = "FDM Interface Information"
        '
        'grpMapping
        '
        Me.grpMapping.Controls.Add(Me.Quantization)
        Me.grpMapping.Controls.Add(Me.SuperGroup2)
        Me.grpMapping.Controls.Add(Me.lblBand)
        Me.grpMapping.Controls.Add(Me.lblQuant)
        Me.grpMapping.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grpMapping.Location = New System.Drawing.Point(3, 213)
        Me.grpMapping.Name = "grpMapping"
        Me.grpMapping.Size = New System.Drawing.Size(486, 64)
        Me.grpMapping.TabIndex = 75
        Me.grpMapping.TabStop = False
        Me.grpMapping.Text = "Mapping Information"
        '
        'Quantization
        '
        Me.Quantization.BackColor = System.Drawing.SystemColors.Control
        Me.Quantization.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Quantization.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantization.ForeColor = System.Drawing.Color.Black
        Me.Quantization.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.Quantization.Location = New System.Drawing.Point(180, 37)
        Me.Quantization.Name = "Quantization"
        Me.Quantization.Size = New System.Drawing.Size(140, 21)
        Me.Quantization.TabIndex = 343
        Me.Quantization.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Quantization.valrevexDisableBackColor = False
        Me.Quantization.valrevexDisableText = False
        Me.Quantization.valrevexDpName = "Quantization"
        Me.Quantization.valrevexGrpIndex = 2
        '
        'SuperGroup2
        '
        Me.SuperGroup2.BackColor = System.Drawing.SystemColors.Control
        Me.SuperGroup2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SuperGroup2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperGroup2.ForeColor = System.Drawing.Color.Black
        Me.SuperGroup2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.SuperGroup2.Location = New System.Drawing.Point(180, 16)
        Me.SuperGroup2.Name = "SuperGroup2"
        Me.SuperGroup2.Size = New System.Drawing.Size(140, 21)
        Me.SuperGroup2.TabIndex = 262
        Me.SuperGroup2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SuperGroup2.valrevexDisableBackColor = False
        Me.SuperGroup2.valrevexDisableText = False
        Me.SuperGroup2.valrevexDpName = "SuperGroup"
        Me.SuperGroup2.valrevexGrpIndex = 2
        '
        'lblBand
        '
        Me.lblBand.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBand.Location = New System.Drawing.Point(6, 16)
        Me.lblBand.Name = "lblBand"
        Me.lblBand.Size = New System.Drawing.Size(130, 21)
        Me.lblBand.TabIndex = 252
        Me.lblBand.Text = "Frequency Band"
        Me.lblBand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBand.valrevexDpName = "SuperGroup"
        Me.lblBand.valrevexGrpIndex = 2
        '
        'lblQuant
        '
        Me.lblQuant.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuant.Location = New System.Drawing.Point(6, 37)
        Me.lblQuant.Name = "lblQuant"
        Me.lblQuant.Size = New System.Drawing.Size(130, 21)
        Me.lblQuant.TabIndex = 251
        Me.lblQuant.Text = "Quantization"
        Me.lblQuant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuant.valrevexDpName = "Quantization"
        Me.lblQuant.valrevexGrpIndex = 2
        '
        'grpFdmSetup
        '
        Me.grpFdmSetup.Controls.Add(Me.AlarmThresh)
        Me.grpFdmSetup.Controls.Add(Me.RcvLevel)
        Me.grpFdmSetup.Controls.Add(Me.XmtLevel)
        Me.grpFdmSetup.Controls.Add(Me.lblRcvOutputStatus)
        Me.grpFdmSetup.Controls.Add(Me.RcvOpStatus)
        Me.grpFdmSetup.Controls.Add(Me.RcvForceStatus)
        Me.grpFdmSetup.Controls.Add(Me.XmtForceStatus)
        Me.grpFdmSetup.Controls.Add(Me.lblForceAis)
        Me.grpFdmSetup.Controls.Add(Me.lblForceStatus)
        Me.grpFdmSetup.Controls.Add(Me.RcvMargin)
        Me.grpFdmSetup.Controls.Add(Me.Label5)
        Me.grpFdmSetup.Controls.Add(Me.lblAlarmThresh)
        Me.grpFdmSetup.Controls.Add(Me.XmtMargin)
        Me.grpFdmSetup.Controls.Add(Me.AlarmEnable)
        Me.grpFdmSetup.Controls.Add(Me.lblRcvMute)
        Me.grpFdmSetup.Controls.Add(Me.lblTestTone)
        Me.grpFdmSetup.Controls.Add(Me.lblMargin)
        Me.grpFdmSetup.Controls.Add(Me.Label6)
        Me.grpFdmSetup.Controls.Add(Me.lblAlarmEnable)
        Me.grpFdmSetup.Controls.Add(Me.ForceAis)
        Me.grpFdmSetup.Controls.Add(Me.RcvOpMute)
        Me.grpFdmSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grpFdmSetup.Location = New System.Drawing.Point(3, 6)
        Me.grpFdmSetup.Name = "grpFdmSetup"
        Me.grpFdmSetup.Size = New System.Drawing.Size(486, 202)
        Me.grpFdmSetup.TabIndex = 74
        Me.grpFdmSetup.TabStop = False
        Me.grpFdmSetup.Text = "FDM Setup"
        '
        'AlarmThresh
        '
        Me.AlarmThresh.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmThresh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmThresh.ForeColor = System.Drawing.Color.Black
        Me.AlarmThresh.Location = New System.Drawing.Point(180, 69)
        Me.AlarmThresh.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.AlarmThresh.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.AlarmThresh.Name = "AlarmThresh"
        Me.AlarmThresh.Size = New System.Drawing.Size(94, 21)
        Me.AlarmThresh.TabIndex = 351
        Me.AlarmThresh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AlarmThresh.valrevexDpMax = 40
        Me.AlarmThresh.valrevexDpMin = 0
        Me.AlarmThresh.valrevexDpName = "FdmAlarmThreshold"
        Me.AlarmThresh.valrevexGrpIndex = 2
        '
        'RcvLevel
        '
        Me.RcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevel.Location = New System.Drawing.Point(300, 26)
        Me.RcvLevel.Name = "RcvLevel"
        Me.RcvLevel.Size = New System.Drawing.Size(94, 21)
        Me.RcvLevel.TabIndex = 350
        Me.RcvLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RcvLevel.valrevexDpName = "RcvTestToneLevel"
        Me.RcvLevel.valrevexGrpIndex = 2
        '
        'XmtLevel
        '
        Me.XmtLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel.Location = New System.Drawing.Point(180, 26)
        Me.XmtLevel.Name = "XmtLevel"
        Me.XmtLevel.Size = New System.Drawing.Size(94, 21)
        Me.XmtLevel.TabIndex = 349
        Me.XmtLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XmtLevel.valrevexDpName = "XmtTestToneLevel"
        Me.XmtLevel.valrevexGrpIndex = 2
        '
        'lblRcvOutputStatus
        '
        Me.lblRcvOutputStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvOutputStatus.Location = New System.Drawing.Point(6, 178)
        Me.lblRcvOutputStatus.Name = "lblRcvOutputStatus"
        Me.lblRcvOutputStatus.Size = New System.Drawing.Size(130, 18)
        Me.lblRcvOutputStatus.TabIndex = 346
        Me.lblRcvOutputStatus.Text = "Output Muted?"
        Me.lblRcvOutputStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvOutputStatus.valrevexDpName = "FdmDropStatus"
        Me.lblRcvOutputStatus.valrevexGrpIndex = 2
        '
        'RcvOpStatus
        '
        Me.RcvOpStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RcvOpStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvOpStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvOpStatus.ForeColor = System.Drawing.Color.Black
        Me.RcvOpStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvOpStatus.Location = New System.Drawing.Point(300, 175)
        Me.RcvOpStatus.Name = "RcvOpStatus"
        Me.RcvOpStatus.Size = New System.Drawing.Size(94, 21)
        Me.RcvOpStatus.TabIndex = 345
        Me.RcvOpStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvOpStatus.valrevexDisableBackColor = False
        Me.RcvOpStatus.valrevexDisableText = False
        Me.RcvOpStatus.valrevexDpName = "FdmDropStatus"
        Me.RcvOpStatus.valrevexGrpIndex = 2
        '
        'RcvForceStatus
        '
        Me.RcvForceStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RcvForceStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvForceStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvForceStatus.ForeColor = System.Drawing.Color.Black
        Me.RcvForceStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvForceStatus.Location = New System.Drawing.Point(300, 132)
        Me.RcvForceStatus.Name = "RcvForceStatus"
        Me.RcvForceStatus.Size = New System.Drawing.Size(94, 21)
        Me.RcvForceStatus.TabIndex = 344
        Me.RcvForceStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvForceStatus.valrevexDisableBackColor = False
        Me.RcvForceStatus.valrevexDisableText = False
        Me.RcvForceStatus.valrevexDpName = "FdmRcvForceAis"
        Me.RcvForceStatus.valrevexGrpIndex = 2
        '
        'XmtForceStatus
        '
        Me.XmtForceStatus.BackColor = System.Drawing.SystemColors.Control
        Me.XmtForceStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtForceStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtForceStatus.ForeColor = System.Drawing.Color.Black
        Me.XmtForceStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.XmtForceStatus.Location = New System.Drawing.Point(180, 132)
        Me.XmtForceStatus.Name = "XmtForceStatus"
        Me.XmtForceStatus.Size = New System.Drawing.Size(94, 21)
        Me.XmtForceStatus.TabIndex = 343
        Me.XmtForceStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtForceStatus.valrevexDisableBackColor = False
        Me.XmtForceStatus.valrevexDisableText = False
        Me.XmtForceStatus.valrevexDpName = "FdmXmtForceAis"
        Me.XmtForceStatus.valrevexGrpIndex = 2
        '
        'lblForceAis
        '
        Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceAis.Location = New System.Drawing.Point(6, 111)
        Me.lblForceAis.Name = "lblForceAis"
        Me.lblForceAis.Size = New System.Drawing.Size(130, 21)
        Me.lblForceAis.TabIndex = 341
        Me.lblForceAis.Text = "Force FDM AIS"
        Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForceAis.valrevexDpName = "FdmForceAis"
        Me.lblForceAis.valrevexGrpIndex = 2
        '
        'lblForceStatus
        '
        Me.lblForceStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceStatus.Location = New System.Drawing.Point(6, 132)
        Me.lblForceStatus.Name = "lblForceStatus"
        Me.lblForceStatus.Size = New System.Drawing.Size(130, 21)
        Me.lblForceStatus.TabIndex = 320
        Me.lblForceStatus.Text = "Fdm AIS Present?"
        Me.lblForceStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForceStatus.valrevexDpName = "FdmAisForce"
        Me.lblForceStatus.valrevexGrpIndex = 2
        '
        'RcvMargin
        '
        Me.RcvMargin.BackColor = System.Drawing.SystemColors.Control
        Me.RcvMargin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvMargin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvMargin.ForeColor = System.Drawing.Color.Black
        Me.RcvMargin.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvMargin.Location = New System.Drawing.Point(300, 47)
        Me.RcvMargin.Name = "RcvMargin"
        Me.RcvMargin.Size = New System.Drawing.Size(94, 21)
        Me.RcvMargin.TabIndex = 289
        Me.RcvMargin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvMargin.valrevexDisableBackColor = False
        Me.RcvMargin.valrevexDisableText = False
        Me.RcvMargin.valrevexDpName = "RcvMargin"
        Me.RcvMargin.valrevexGrpIndex = 2
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(300, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 284
        Me.Label5.Text = "FDM-RCV"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlarmThresh
        '
        Me.lblAlarmThresh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarmThresh.Location = New System.Drawing.Point(20, 69)
        Me.lblAlarmThresh.Name = "lblAlarmThresh"
        Me.lblAlarmThresh.Size = New System.Drawing.Size(130, 21)
        Me.lblAlarmThresh.TabIndex = 273
        Me.lblAlarmThresh.Text = "Alarm Threshold (dB)"
        Me.lblAlarmThresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlarmThresh.valrevexDpName = "FdmAlarmThreshold"
        Me.lblAlarmThresh.valrevexGrpIndex = 2
        '
        'XmtMargin
        '
        Me.XmtMargin.BackColor = System.Drawing.SystemColors.Control
        Me.XmtMargin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtMargin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtMargin.ForeColor = System.Drawing.Color.Black
        Me.XmtMargin.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.XmtMargin.Location = New System.Drawing.Point(180, 47)
        Me.XmtMargin.Name = "XmtMargin"
        Me.XmtMargin.Size = New System.Drawing.Size(94, 21)
        Me.XmtMargin.TabIndex = 262
        Me.XmtMargin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtMargin.valrevexDisableBackColor = False
        Me.XmtMargin.valrevexDisableText = False
        Me.XmtMargin.valrevexDpName = "XmtMargin"
        Me.XmtMargin.valrevexGrpIndex = 2
        '
        'AlarmEnable
        '
        Me.AlarmEnable.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmEnable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmEnable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmEnable.ForeColor = System.Drawing.Color.Black
        Me.AlarmEnable.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.AlarmEnable.ItemHeight = 13
        Me.AlarmEnable.Location = New System.Drawing.Point(180, 90)
        Me.AlarmEnable.MaxDropDownItems = 15
        Me.AlarmEnable.Name = "AlarmEnable"
        Me.AlarmEnable.Size = New System.Drawing.Size(94, 21)
        Me.AlarmEnable.TabIndex = 257
        Me.AlarmEnable.valrevexDisableText = False
        Me.AlarmEnable.valrevexDpAdditionalValue = ""
        Me.AlarmEnable.valrevexDpMax = 0
        Me.AlarmEnable.valrevexDpMin = 0
        Me.AlarmEnable.valrevexDpName = "FdmAlarmEnable"
        Me.AlarmEnable.valrevexGrpIndex = 2
        '
        'lblRcvMute
        '
        Me.lblRcvMute.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvMute.Location = New System.Drawing.Point(6, 154)
        Me.lblRcvMute.Name = "lblRcvMute"
        Me.lblRcvMute.Size = New System.Drawing.Size(130, 21)
        Me.lblRcvMute.TabIndex = 254
        Me.lblRcvMute.Text = "Force Output Mute"
        Me.lblRcvMute.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvMute.valrevexDpName = "FdmMute"
        Me.lblRcvMute.valrevexGrpIndex = 2
        '
        'lblTestTone
        '
        Me.lblTestTone.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestTone.Location = New System.Drawing.Point(6, 25)
        Me.lblTestTone.Name = "lblTestTone"
        Me.lblTestTone.Size = New System.Drawing.Size(130, 22)
        Me.lblTestTone.TabIndex = 252
        Me.lblTestTone.Text = "Test Tone Level (dBm)"
        Me.lblTestTone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTestTone.valrevexDpName = "TestToneLevel"
        Me.lblTestTone.valrevexGrpIndex = 2
        '
        'lblMargin
        '
        Me.lblMargin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMargin.Location = New System.Drawing.Point(6, 47)
        Me.lblMargin.Name = "lblMargin"
        Me.lblMargin.Size = New System.Drawing.Size(130, 21)
        Me.lblMargin.TabIndex = 251
        Me.lblMargin.Text = "Overload Margin (dB)"
        Me.lblMargin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMargin.valrevexDpName = "Margin"
        Me.lblMargin.valrevexGrpIndex = 2
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(180, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 249
        Me.Label6.Text = "FDM-XMT"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlarmEnable
        '
        Me.lblAlarmEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarmEnable.Location = New System.Drawing.Point(20, 90)
        Me.lblAlarmEnable.Name = "lblAlarmEnable"
        Me.lblAlarmEnable.Size = New System.Drawing.Size(130, 21)
        Me.lblAlarmEnable.TabIndex = 248
        Me.lblAlarmEnable.Text = "Alarm Enable"
        Me.lblAlarmEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlarmEnable.valrevexDpName = "FdmAlarmEnable"
        Me.lblAlarmEnable.valrevexGrpIndex = 2
        '
        'ForceAis
        '
        Me.ForceAis.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis.ForeColor = System.Drawing.Color.Black
        Me.ForceAis.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceAis.ItemHeight = 13
        Me.ForceAis.Location = New System.Drawing.Point(180, 111)
        Me.ForceAis.MaxDropDownItems = 15
        Me.ForceAis.Name = "ForceAis"
        Me.ForceAis.Size = New System.Drawing.Size(94, 21)
        Me.ForceAis.TabIndex = 342
        Me.ForceAis.valrevexDisableText = False
        Me.ForceAis.valrevexDpAdditionalValue = ""
        Me.ForceAis.valrevexDpMax = 0
        Me.ForceAis.valrevexDpMin = 0
        Me.ForceAis.valrevexDpName = "FdmForceAis"
        Me.ForceAis.valrevexGrpIndex = 2
        '
        'RcvOpMute
        '
        Me.RcvOpMute.BackColor = System.Drawing.SystemColors.Window
        Me.RcvOpMute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvOpMute.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvOpMute.ForeColor = System.Drawing.Color.Black
        Me.RcvOpMute.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.RcvOpMute.ItemHeight = 13
        Me.RcvOpMute.Location = New System.Drawing.Point(300, 154)
        Me.RcvOpMute.MaxDropDownItems = 15
        Me.RcvOpMute.Name = "RcvOpMute"
        Me.RcvOpMute.Size = New System.Drawing.Size(94, 21)
        Me.RcvOpMute.TabIndex = 318
        Me.RcvOpMute.valrevexDisableText = False
        Me.RcvOpMute.valrevexDpAdditionalValue = "-"
        Me.RcvOpMute.valrevexDpMax = 0
        Me.RcvOpMute.valrevexDpMin = 0
        Me.RcvOpMute.valrevexDpName = "FdmMute"
        Me.RcvOpMute.valrevexGrpIndex = 2
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbJvtSel)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show VT"
        Me.TabJvtData.ToolTipText = "JVT Traffic Data"
        '
        'grbJvtSel
        '
        Me.grbJvtSel.Controls.Add(Me.Jvt7)
        Me.grbJvtSel.Controls.Add(Me.Jvt6)
        Me.grbJvtSel.Controls.Add(Me.Jvt5)
        Me.grbJvtSel.Controls.Add(Me.Jvt4)
        Me.grbJvtSel.Controls.Add(Me.Jvt3)
        Me.grbJvtSel.Controls.Add(Me.Jvt2)
        Me.grbJvtSel.Controls.Add(Me.Jvt1)
        Me.grbJvtSel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbJvtSel.Location = New System.Drawing.Point(50, 30)
        Me.grbJvtSel.Name = "grbJvtSel"
        Me.grbJvtSel.Size = New System.Drawing.Size(390, 44)
        Me.grbJvtSel.TabIndex = 74
        Me.grbJvtSel.TabStop = False
        Me.grbJvtSel.Text = "JIFport Slot"
        '
        'Jvt7
        '
        Me.Jvt7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt7.Location = New System.Drawing.Point(322, 14)
        Me.Jvt7.Name = "Jvt7"
        Me.Jvt7.Size = New System.Drawing.Size(42, 22)
        Me.Jvt7.TabIndex = 6
        Me.Jvt7.Text = "7"
        '
        'Jvt6
        '
        Me.Jvt6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt6.Location = New System.Drawing.Point(273, 14)
        Me.Jvt6.Name = "Jvt6"
        Me.Jvt6.Size = New System.Drawing.Size(42, 22)
        Me.Jvt6.TabIndex = 5
        Me.Jvt6.Text = "6"
        '
        'Jvt5
        '
        Me.Jvt5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt5.Location = New System.Drawing.Point(224, 14)
        Me.Jvt5.Name = "Jvt5"
        Me.Jvt5.Size = New System.Drawing.Size(42, 22)
        Me.Jvt5.TabIndex = 4
        Me.Jvt5.Text = "5"
        '
        'Jvt4
        '
        Me.Jvt4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt4.Location = New System.Drawing.Point(175, 14)
        Me.Jvt4.Name = "Jvt4"
        Me.Jvt4.Size = New System.Drawing.Size(42, 22)
        Me.Jvt4.TabIndex = 4
        Me.Jvt4.Text = "4"
        '
        'Jvt3
        '
        Me.Jvt3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt3.Location = New System.Drawing.Point(126, 14)
        Me.Jvt3.Name = "Jvt3"
        Me.Jvt3.Size = New System.Drawing.Size(42, 22)
        Me.Jvt3.TabIndex = 2
        Me.Jvt3.Text = "3"
        '
        'Jvt2
        '
        Me.Jvt2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt2.Location = New System.Drawing.Point(77, 14)
        Me.Jvt2.Name = "Jvt2"
        Me.Jvt2.Size = New System.Drawing.Size(42, 22)
        Me.Jvt2.TabIndex = 1
        Me.Jvt2.Text = "2"
        '
        'Jvt1
        '
        Me.Jvt1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt1.Location = New System.Drawing.Point(28, 14)
        Me.Jvt1.Name = "Jvt1"
        Me.Jvt1.Size = New System.Drawing.Size(42, 22)
        Me.Jvt1.TabIndex = 0
        Me.Jvt1.Text = "1"
        '
        'pnlLegend
        '
        Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLegend.Controls.Add(Me.lblV5)
        Me.pnlLegend.Controls.Add(Me.lblV2)
        Me.pnlLegend.Controls.Add(Me.lblV1)
        Me.pnlLegend.Location = New System.Drawing.Point(50, 316)
        Me.pnlLegend.Name = "pnlLegend"
        Me.pnlLegend.Size = New System.Drawing.Size(390, 22)
        Me.pnlLegend.TabIndex = 76
        '
        'lblV5
        '
        Me.lblV5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV5.ForeColor = System.Drawing.Color.Blue
        Me.lblV5.Location = New System.Drawing.Point(240, 2)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(124, 16)
        Me.lblV5.TabIndex = 271
        Me.lblV5.Text = "V5 = Start of VT-SPE"
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV2
        '
        Me.lblV2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV2.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblV2.Location = New System.Drawing.Point(102, 2)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(114, 16)
        Me.lblV2.TabIndex = 270
        Me.lblV2.Text = "V2 = Pointer to V5"
        Me.lblV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV1
        '
        Me.lblV1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV1.ForeColor = System.Drawing.Color.Red
        Me.lblV1.Location = New System.Drawing.Point(24, 2)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(54, 16)
        Me.lblV1.TabIndex = 269
        Me.lblV1.Text = "V1 = 6C"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbJvtData
        '
        Me.grbJvtData.Controls.Add(Me.jvtDataTable)
        Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
        Me.grbJvtData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtData.Location = New System.Drawing.Point(50, 79)
        Me.grbJvtData.Name = "grbJvtData"
        Me.grbJvtData.Size = New System.Drawing.Size(390, 232)
        Me.grbJvtData.TabIndex = 75
        Me.grbJvtData.TabStop = False
        Me.grbJvtData.Text = "VT Superframe"
        '
        'jvtDataTable
        '
        Me.jvtDataTable.Location = New System.Drawing.Point(8, 12)
        Me.jvtDataTable.Name = "jvtDataTable"
        Me.jvtDataTable.Size = New System.Drawing.Size(366, 212)
        Me.jvtDataTable.TabIndex = 0
        Me.jvtDataTable.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtDataTable.valrevexDpName = "JvtDataTable"
        Me.jvtDataTable.valrevexDpV5Location = "JvtV5Loc"
        Me.jvtDataTable.valrevexJifMode = ValrevexControls.valrevexJvtData.JifModes.FDM
        Me.jvtDataTable.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.jvtDataTable.valrevexV1Color = System.Drawing.Color.Red
        Me.jvtDataTable.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.jvtDataTable.valrevexV5Color = System.Drawing.Color.Blue
        '
        'lblNoAssigned
        '
        Me.lblNoAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssigned.Location = New System.Drawing.Point(95, 110)
        Me.lblNoAssigned.Name = "lblNoAssigned"
        Me.lblNoAssigned.Size = New System.Drawing.Size(200, 13)
        Me.lblNoAssigned.TabIndex = 479
        Me.lblNoAssigned.Text = "There are no Slots assigned"
        Me.lblNoAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoAssigned.Visible = False
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.UnitTemperature.Location = New System.Drawing.Point(128, 108)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(88, 22)
        Me.UnitTemperature.TabIndex = 33
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 108)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(121, 22)
        Me.lblUnitTemperature.TabIndex = 6
        Me.lblUnitTemperature.Text = "Unit Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'JFdm
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "JFdm"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabFdmStatus.ResumeLayout(False)
        Me.grbUnit.ResumeLayout(False)
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTestSetup.ResumeLayout(False)
        Me.grbMonitor.ResumeLayout(False)
        Me.grbSetup.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbSlotData.ResumeLayout(False)
        Me.TabFdmSetup.ResumeLayout(False)
        Me.grpMapping.ResumeLayout(False)
        Me.grpFdmSetup.ResumeLayout(False)
        CType(Me.AlarmThresh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabJvtData.ResumeLayout(False)
        Me.grbJvtSel.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Bound to the Assigned data point, with DpMin 1 and DpMax 7.
    ''' </summary>
    Friend WithEvents PortSlots As ValrevexControls.valrevexComboBox
    ''' <summary>
    ''' Set to FDM mode, reading JvtDataTable and JvtV5Loc.
    ''' </summary>
    Friend WithEvents jvtDataTable As ValrevexControls.valrevexJvtData

End Class
