Option Strict Off
Option Explicit On
Imports ValrevexControls
Partial Public Class E1
    Inherits UnitBaseControl
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.TabJvtStatus = New System.Windows.Forms.TabPage
        Me.grbLocation = New System.Windows.Forms.GroupBox
        Me.lblSlot = New valrevexHeader
        Me.lblShelf = New valrevexHeader
        Me.lblRack = New valrevexHeader
        Me.Slot = New valrevexSpinBoxInt
        Me.Shelf = New valrevexSpinBoxInt
        Me.Rack = New valrevexSpinBoxInt
        Me.grbMonitor = New System.Windows.Forms.GroupBox
        Me.lblUnitStatus = New valrevexHeader
        Me.lblPdlBrdl = New valrevexHeader
        Me.lblTemperature = New valrevexHeader
        Me.UnitStatus = New valrevexLabel
        Me.PdlBrd = New valrevexLabel
        Me.Temperature = New valrevexLabel
        Me.grbJvtS = New System.Windows.Forms.GroupBox
        Me.SlotP = New valrevexComboBox
        Me.SlotQ = New valrevexComboBox
        Me.SlotR = New valrevexComboBox
        Me.SlotS = New valrevexComboBox
        Me.RcvTestS = New valrevexCheckBox
        Me.RcvTestP = New valrevexCheckBox
        Me.RcvTestQ = New valrevexCheckBox
        Me.RcvTestR = New valrevexCheckBox
        Me.rstBerAll = New valrevexCheckBox
        Me.RcvByteP = New valrevexLabel
        Me.RcvByteQ = New valrevexLabel
        Me.RcvByteR = New valrevexLabel
        Me.RcvByteS = New valrevexLabel
        Me.FarCntP = New valrevexLabel
        Me.FarCntQ = New valrevexLabel
        Me.FarCntR = New valrevexLabel
        Me.FarCntS = New valrevexLabel
        Me.LocCntP = New valrevexLabel
        Me.LocCntQ = New valrevexLabel
        Me.LocCntR = New valrevexLabel
        Me.LocCntS = New valrevexLabel
        Me.FarBerP = New valrevexLabel
        Me.FarBerQ = New valrevexLabel
        Me.FarBerR = New valrevexLabel
        Me.FarBerS = New valrevexLabel
        Me.LocBerP = New valrevexLabel
        Me.LocBerQ = New valrevexLabel
        Me.LocBerR = New valrevexLabel
        Me.LocBerS = New valrevexLabel
        Me.VtP = New valrevexLabel
        Me.VtQ = New valrevexLabel
        Me.VtR = New valrevexLabel
        Me.VtS = New valrevexLabel
        Me.StatusP = New valrevexLabel
        Me.StatusQ = New valrevexLabel
        Me.StatusR = New valrevexLabel
        Me.StatusS = New valrevexLabel
        Me.PriorityP = New valrevexComboBox
        Me.SoyP = New valrevexComboBox
        Me.ForceP = New valrevexComboBox
        Me.XmtByteP = New valrevexEnableCombo
        Me.ThreshP = New valrevexComboBox
        Me.lblFarBer = New valrevexHeader
        Me.lblRTest = New valrevexHeader
        Me.lblSoy = New valrevexHeader
        Me.lblVt = New valrevexHeader
        Me.lblJvtP = New System.Windows.Forms.Label
        Me.lblJvtQ = New System.Windows.Forms.Label
        Me.lblJvtR = New System.Windows.Forms.Label
        Me.lblJvtS = New System.Windows.Forms.Label
        Me.OutputP = New valrevexLabel
        Me.ThreshQ = New valrevexComboBox
        Me.OutputQ = New valrevexLabel
        Me.PriorityQ = New valrevexComboBox
        Me.ThreshR = New valrevexComboBox
        Me.OutputR = New valrevexLabel
        Me.PriorityR = New valrevexComboBox
        Me.lblForce = New valrevexHeader
        Me.lblJvtSlot = New valrevexHeader
        Me.ThreshS = New valrevexComboBox
        Me.OutputS = New valrevexLabel
        Me.lblThreshold = New valrevexHeader
        Me.lblLocBer = New valrevexHeader
        Me.lblStatus = New valrevexHeader
        Me.lblOutput = New valrevexHeader
        Me.lblXTest = New valrevexHeader
        Me.lblPriority = New valrevexHeader
        Me.PriorityS = New valrevexComboBox
        Me.SoyS = New valrevexComboBox
        Me.SoyR = New valrevexComboBox
        Me.SoyQ = New valrevexComboBox
        Me.ForceS = New valrevexComboBox
        Me.ForceR = New valrevexComboBox
        Me.ForceQ = New valrevexComboBox
        Me.XmtByteS = New valrevexEnableCombo
        Me.XmtByteR = New valrevexEnableCombo
        Me.XmtByteQ = New valrevexEnableCombo
        Me.TabDS1Status = New System.Windows.Forms.TabPage
        Me.grbE1Setup = New System.Windows.Forms.GroupBox
        Me.LineCodeP = New valrevexComboBox
        Me.lblDS1P = New System.Windows.Forms.Label
        Me.LineCodeQ = New valrevexComboBox
        Me.lblDs1Q = New System.Windows.Forms.Label
        Me.LineCodeR = New valrevexComboBox
        Me.lblDs1R = New System.Windows.Forms.Label
        Me.LineCodeS = New valrevexComboBox
        Me.lblLineCode = New valrevexHeader
        Me.lblDs1S = New System.Windows.Forms.Label
        Me.grbE1Test = New System.Windows.Forms.GroupBox
        Me.PrbsAnalP = New valrevexComboBox
        Me.PrbsAnalQ = New valrevexComboBox
        Me.PrbsAnalR = New valrevexComboBox
        Me.PrbsAnalS = New valrevexComboBox
        Me.lblPrbsAnal = New valrevexHeader
        Me.PrbsStatusP = New valrevexLabel
        Me.PrbsStatusQ = New valrevexLabel
        Me.PrbsStatusR = New valrevexLabel
        Me.PrbsStatusS = New valrevexLabel
        Me.lblPrbsStatus = New valrevexHeader
        Me.PrbsGenP = New valrevexComboBox
        Me.PrbsGenQ = New valrevexComboBox
        Me.PrbsGenR = New valrevexComboBox
        Me.PrbsGenS = New valrevexComboBox
        Me.lblPrbsGen = New valrevexHeader
        Me.E1ForceP = New valrevexComboBox
        Me.LoopbackP = New valrevexComboBox
        Me.E1ForceQ = New valrevexComboBox
        Me.LoopbackQ = New valrevexComboBox
        Me.E1ForceR = New valrevexComboBox
        Me.LoopbackR = New valrevexComboBox
        Me.E1ForceS = New valrevexComboBox
        Me.lblE1Force = New valrevexHeader
        Me.LoopbackS = New valrevexComboBox
        Me.lblLoopback = New valrevexHeader
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.grbInputMonitor = New System.Windows.Forms.GroupBox
        Me.ClrBpvP = New valrevexCheckBox
        Me.BpvP = New valrevexLabel
        Me.E1StatusP = New valrevexLabel
        Me.ClrBpvQ = New valrevexCheckBox
        Me.BpvQ = New valrevexLabel
        Me.E1StatusQ = New valrevexLabel
        Me.clrBpvR = New valrevexCheckBox
        Me.BpvR = New valrevexLabel
        Me.E1StatusR = New valrevexLabel
        Me.clrBpvAll = New valrevexCheckBox
        Me.clrBpvS = New valrevexCheckBox
        Me.BpvS = New valrevexLabel
        Me.E1StatusS = New valrevexLabel
        Me.lblBpvCount = New valrevexHeader
        Me.lblE1Status = New valrevexHeader
        Me.E1AlmEnableP = New valrevexComboBox
        Me.E1AlmEnableQ = New valrevexComboBox
        Me.E1AlmEnableR = New valrevexComboBox
        Me.E1AlmEnableS = New valrevexComboBox
        Me.lblE1AlmEnable = New valrevexHeader
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabJvtData = New System.Windows.Forms.TabPage
        Me.grbJvtSel = New System.Windows.Forms.GroupBox
        Me.JvtP = New System.Windows.Forms.RadioButton
        Me.JvtQ = New System.Windows.Forms.RadioButton
        Me.JvtR = New System.Windows.Forms.RadioButton
        Me.JvtS = New System.Windows.Forms.RadioButton
        Me.pnlLegend = New System.Windows.Forms.Panel
        Me.lblV5 = New System.Windows.Forms.Label
        Me.lblV2 = New System.Windows.Forms.Label
        Me.lblV1 = New System.Windows.Forms.Label
        Me.grbJvtData = New System.Windows.Forms.GroupBox
        Me.JvtDataTable = New valrevexTtuData
        Me.lblNoAssigned = New System.Windows.Forms.Label
        Me.UnitTemperature = New valrevexLabel
        Me.lblUnitTemperature = New valrevexHeader
        Me.MainTabControl.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMonitor.SuspendLayout()
        Me.grbJvtS.SuspendLayout()
        Me.TabDS1Status.SuspendLayout()
        Me.grbE1Setup.SuspendLayout()
        Me.grbE1Test.SuspendLayout()
        Me.grbInputMonitor.SuspendLayout()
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
        Me.lblUnitName.Text = "E1 (86439-XX)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 422)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabDS1Status)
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
        'TabJvtStatus
        '
        Me.TabJvtStatus.Controls.Add(Me.grbLocation)
        Me.TabJvtStatus.Controls.Add(Me.grbMonitor)
        Me.TabJvtStatus.Controls.Add(Me.grbJvtS)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtStatus.TabIndex = 0
        Me.TabJvtStatus.Text = "Main"
        Me.TabJvtStatus.ToolTipText = "General Unit Information"
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.lblSlot)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Controls.Add(Me.Slot)
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLocation.Location = New System.Drawing.Point(3, 323)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(256, 43)
        Me.grbLocation.TabIndex = 2
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(172, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(36, 21)
        Me.lblSlot.TabIndex = 82
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(90, 16)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(36, 21)
        Me.lblShelf.TabIndex = 80
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(8, 16)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(36, 21)
        Me.lblRack.TabIndex = 78
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(208, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 83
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
        Me.Shelf.Location = New System.Drawing.Point(126, 16)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 81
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
        Me.Rack.Location = New System.Drawing.Point(44, 16)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 79
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbMonitor.Controls.Add(Me.lblPdlBrdl)
        Me.grbMonitor.Controls.Add(Me.lblTemperature)
        Me.grbMonitor.Controls.Add(Me.UnitStatus)
        Me.grbMonitor.Controls.Add(Me.PdlBrd)
        Me.grbMonitor.Controls.Add(Me.Temperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMonitor.Location = New System.Drawing.Point(264, 287)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(225, 79)
        Me.grbMonitor.TabIndex = 3
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = "Unit Monitor"
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(85, 19)
        Me.lblUnitStatus.TabIndex = 84
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'lblPdlBrdl
        '
        Me.lblPdlBrdl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPdlBrdl.Location = New System.Drawing.Point(8, 34)
        Me.lblPdlBrdl.Name = "lblPdlBrdl"
        Me.lblPdlBrdl.Size = New System.Drawing.Size(85, 19)
        Me.lblPdlBrdl.TabIndex = 86
        Me.lblPdlBrdl.Text = "Paddleboard"
        Me.lblPdlBrdl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPdlBrdl.valrevexDpName = "Paddleboard"
        Me.lblPdlBrdl.valrevexGrpIndex = 1
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 54)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(85, 19)
        Me.lblTemperature.TabIndex = 88
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(93, 14)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(124, 19)
        Me.UnitStatus.TabIndex = 85
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'PdlBrd
        '
        Me.PdlBrd.BackColor = System.Drawing.SystemColors.Control
        Me.PdlBrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PdlBrd.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PdlBrd.ForeColor = System.Drawing.Color.Black
        Me.PdlBrd.FormatToType = valrevexLabel.FormatType.None
        Me.PdlBrd.Location = New System.Drawing.Point(93, 34)
        Me.PdlBrd.Name = "PdlBrd"
        Me.PdlBrd.Size = New System.Drawing.Size(124, 19)
        Me.PdlBrd.TabIndex = 87
        Me.PdlBrd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PdlBrd.valrevexDisableBackColor = False
        Me.PdlBrd.valrevexDisableText = False
        Me.PdlBrd.valrevexDpName = "Paddleboard"
        Me.PdlBrd.valrevexGrpIndex = 1
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = valrevexLabel.FormatType.None
        Me.Temperature.Location = New System.Drawing.Point(93, 54)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(124, 19)
        Me.Temperature.TabIndex = 89
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        'grbJvtS
        '
        Me.grbJvtS.Controls.Add(Me.SlotP)
        Me.grbJvtS.Controls.Add(Me.SlotQ)
        Me.grbJvtS.Controls.Add(Me.SlotR)
        Me.grbJvtS.Controls.Add(Me.SlotS)
        Me.grbJvtS.Controls.Add(Me.RcvTestS)
        Me.grbJvtS.Controls.Add(Me.RcvTestP)
        Me.grbJvtS.Controls.Add(Me.RcvTestQ)
        Me.grbJvtS.Controls.Add(Me.RcvTestR)
        Me.grbJvtS.Controls.Add(Me.rstBerAll)
        Me.grbJvtS.Controls.Add(Me.RcvByteP)
        Me.grbJvtS.Controls.Add(Me.RcvByteQ)
        Me.grbJvtS.Controls.Add(Me.RcvByteR)
        Me.grbJvtS.Controls.Add(Me.RcvByteS)
        Me.grbJvtS.Controls.Add(Me.FarCntP)
        Me.grbJvtS.Controls.Add(Me.FarCntQ)
        Me.grbJvtS.Controls.Add(Me.FarCntR)
        Me.grbJvtS.Controls.Add(Me.FarCntS)
        Me.grbJvtS.Controls.Add(Me.LocCntP)
        Me.grbJvtS.Controls.Add(Me.LocCntQ)
        Me.grbJvtS.Controls.Add(Me.LocCntR)
        Me.grbJvtS.Controls.Add(Me.LocCntS)
        Me.grbJvtS.Controls.Add(Me.FarBerP)
        Me.grbJvtS.Controls.Add(Me.FarBerQ)
        Me.grbJvtS.Controls.Add(Me.FarBerR)
        Me.grbJvtS.Controls.Add(Me.FarBerS)
        Me.grbJvtS.Controls.Add(Me.LocBerP)
        Me.grbJvtS.Controls.Add(Me.LocBerQ)
        Me.grbJvtS.Controls.Add(Me.LocBerR)
        Me.grbJvtS.Controls.Add(Me.LocBerS)
        Me.grbJvtS.Controls.Add(Me.VtP)
        Me.grbJvtS.Controls.Add(Me.VtQ)
        Me.grbJvtS.Controls.Add(Me.VtR)
        Me.grbJvtS.Controls.Add(Me.VtS)
        Me.grbJvtS.Controls.Add(Me.StatusP)
        Me.grbJvtS.Controls.Add(Me.StatusQ)
        Me.grbJvtS.Controls.Add(Me.StatusR)
        Me.grbJvtS.Controls.Add(Me.StatusS)
        Me.grbJvtS.Controls.Add(Me.PriorityP)
        Me.grbJvtS.Controls.Add(Me.SoyP)
        Me.grbJvtS.Controls.Add(Me.ForceP)
        Me.grbJvtS.Controls.Add(Me.XmtByteP)
        Me.grbJvtS.Controls.Add(Me.ThreshP)
        Me.grbJvtS.Controls.Add(Me.lblFarBer)
        Me.grbJvtS.Controls.Add(Me.lblRTest)
        Me.grbJvtS.Controls.Add(Me.lblSoy)
        Me.grbJvtS.Controls.Add(Me.lblVt)
        Me.grbJvtS.Controls.Add(Me.lblJvtP)
        Me.grbJvtS.Controls.Add(Me.lblJvtQ)
        Me.grbJvtS.Controls.Add(Me.lblJvtR)
        Me.grbJvtS.Controls.Add(Me.lblJvtS)
        Me.grbJvtS.Controls.Add(Me.OutputP)
        Me.grbJvtS.Controls.Add(Me.ThreshQ)
        Me.grbJvtS.Controls.Add(Me.OutputQ)
        Me.grbJvtS.Controls.Add(Me.PriorityQ)
        Me.grbJvtS.Controls.Add(Me.ThreshR)
        Me.grbJvtS.Controls.Add(Me.OutputR)
        Me.grbJvtS.Controls.Add(Me.PriorityR)
        Me.grbJvtS.Controls.Add(Me.lblForce)
        Me.grbJvtS.Controls.Add(Me.lblJvtSlot)
        Me.grbJvtS.Controls.Add(Me.ThreshS)
        Me.grbJvtS.Controls.Add(Me.OutputS)
        Me.grbJvtS.Controls.Add(Me.lblThreshold)
        Me.grbJvtS.Controls.Add(Me.lblLocBer)
        Me.grbJvtS.Controls.Add(Me.lblStatus)
        Me.grbJvtS.Controls.Add(Me.lblOutput)
        Me.grbJvtS.Controls.Add(Me.lblXTest)
        Me.grbJvtS.Controls.Add(Me.lblPriority)
        Me.grbJvtS.Controls.Add(Me.PriorityS)
        Me.grbJvtS.Controls.Add(Me.SoyS)
        Me.grbJvtS.Controls.Add(Me.SoyR)
        Me.grbJvtS.Controls.Add(Me.SoyQ)
        Me.grbJvtS.Controls.Add(Me.ForceS)
        Me.grbJvtS.Controls.Add(Me.ForceR)
        Me.grbJvtS.Controls.Add(Me.ForceQ)
        Me.grbJvtS.Controls.Add(Me.XmtByteS)
        Me.grbJvtS.Controls.Add(Me.XmtByteR)
        Me.grbJvtS.Controls.Add(Me.XmtByteQ)
        Me.grbJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtS.Location = New System.Drawing.Point(3, 0)
        Me.grbJvtS.Name = "grbJvtS"
        Me.grbJvtS.Size = New System.Drawing.Size(486, 287)
        Me.grbJvtS.TabIndex = 1
        Me.grbJvtS.TabStop = False
        Me.grbJvtS.Text = "Setup"
        '
        'SlotP
        '
        Me.SlotP.BackColor = System.Drawing.SystemColors.Window
        Me.SlotP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotP.ForeColor = System.Drawing.Color.Black
        Me.SlotP.FormatToType = valrevexComboBox.FormatType.None
        Me.SlotP.ItemHeight = 13
        Me.SlotP.Location = New System.Drawing.Point(386, 78)
        Me.SlotP.MaxDropDownItems = 15
        Me.SlotP.Name = "SlotP"
        Me.SlotP.Size = New System.Drawing.Size(94, 21)
        Me.SlotP.TabIndex = 24
        Me.SlotP.valrevexDisableText = False
        Me.SlotP.valrevexDpAdditionalValue = ""
        Me.SlotP.valrevexDpArrayIndex = 3
        Me.SlotP.valrevexDpMax = 7
        Me.SlotP.valrevexDpMin = 1
        Me.SlotP.valrevexDpName = "JvtSlot"
        Me.SlotP.valrevexGrpIndex = 1
        '
        'SlotQ
        '
        Me.SlotQ.BackColor = System.Drawing.SystemColors.Window
        Me.SlotQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotQ.ForeColor = System.Drawing.Color.Black
        Me.SlotQ.FormatToType = valrevexComboBox.FormatType.None
        Me.SlotQ.ItemHeight = 13
        Me.SlotQ.Location = New System.Drawing.Point(289, 78)
        Me.SlotQ.MaxDropDownItems = 15
        Me.SlotQ.Name = "SlotQ"
        Me.SlotQ.Size = New System.Drawing.Size(94, 21)
        Me.SlotQ.TabIndex = 23
        Me.SlotQ.valrevexDisableText = False
        Me.SlotQ.valrevexDpAdditionalValue = ""
        Me.SlotQ.valrevexDpArrayIndex = 2
        Me.SlotQ.valrevexDpMax = 7
        Me.SlotQ.valrevexDpMin = 1
        Me.SlotQ.valrevexDpName = "JvtSlot"
        Me.SlotQ.valrevexGrpIndex = 1
        '
        'SlotR
        '
        Me.SlotR.BackColor = System.Drawing.SystemColors.Window
        Me.SlotR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotR.ForeColor = System.Drawing.Color.Black
        Me.SlotR.FormatToType = valrevexComboBox.FormatType.None
        Me.SlotR.ItemHeight = 13
        Me.SlotR.Location = New System.Drawing.Point(192, 78)
        Me.SlotR.MaxDropDownItems = 15
        Me.SlotR.Name = "SlotR"
        Me.SlotR.Size = New System.Drawing.Size(94, 21)
        Me.SlotR.TabIndex = 22
        Me.SlotR.valrevexDisableText = False
        Me.SlotR.valrevexDpAdditionalValue = ""
        Me.SlotR.valrevexDpArrayIndex = 1
        Me.SlotR.valrevexDpMax = 7
        Me.SlotR.valrevexDpMin = 1
        Me.SlotR.valrevexDpName = "JvtSlot"
        Me.SlotR.valrevexGrpIndex = 1
        '
        'SlotS
        '
        Me.SlotS.BackColor = System.Drawing.SystemColors.Window
        Me.SlotS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotS.ForeColor = System.Drawing.Color.Black
        Me.SlotS.FormatToType = valrevexComboBox.FormatType.None
        Me.SlotS.ItemHeight = 13
        Me.SlotS.Location = New System.Drawing.Point(95, 78)
        Me.SlotS.MaxDropDownItems = 15
        Me.SlotS.Name = "SlotS"
        Me.SlotS.Size = New System.Drawing.Size(94, 21)
        Me.SlotS.TabIndex = 21
        Me.SlotS.valrevexDisableText = False
        Me.SlotS.valrevexDpAdditionalValue = ""
        Me.SlotS.valrevexDpMax = 7
        Me.SlotS.valrevexDpMin = 1
        Me.SlotS.valrevexDpName = "JvtSlot"
        Me.SlotS.valrevexGrpIndex = 1
        '
        'RcvTestS
        '
        Me.RcvTestS.BackColor = System.Drawing.SystemColors.Window
        Me.RcvTestS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestS.ForeColor = System.Drawing.Color.Black
        Me.RcvTestS.Location = New System.Drawing.Point(368, 264)
        Me.RcvTestS.Name = "RcvTestS"
        Me.RcvTestS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RcvTestS.Size = New System.Drawing.Size(12, 12)
        Me.RcvTestS.TabIndex = 74
        Me.RcvTestS.TabStop = False
        Me.RcvTestS.valrevexDisableBackColor = False
        Me.RcvTestS.valrevexDisableText = False
        Me.RcvTestS.valrevexDpName = "JvtRcvTest"
        Me.RcvTestS.valrevexGrpIndex = 1
        Me.RcvTestS.Visible = False
        '
        'RcvTestP
        '
        Me.RcvTestP.BackColor = System.Drawing.SystemColors.Window
        Me.RcvTestP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestP.ForeColor = System.Drawing.Color.Black
        Me.RcvTestP.Location = New System.Drawing.Point(416, 264)
        Me.RcvTestP.Name = "RcvTestP"
        Me.RcvTestP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RcvTestP.Size = New System.Drawing.Size(12, 12)
        Me.RcvTestP.TabIndex = 77
        Me.RcvTestP.TabStop = False
        Me.RcvTestP.valrevexDisableBackColor = False
        Me.RcvTestP.valrevexDisableText = False
        Me.RcvTestP.valrevexDpArrayIndex = 3
        Me.RcvTestP.valrevexDpName = "JvtRcvTest"
        Me.RcvTestP.valrevexGrpIndex = 1
        Me.RcvTestP.Visible = False
        '
        'RcvTestQ
        '
        Me.RcvTestQ.BackColor = System.Drawing.SystemColors.Window
        Me.RcvTestQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestQ.ForeColor = System.Drawing.Color.Black
        Me.RcvTestQ.Location = New System.Drawing.Point(400, 264)
        Me.RcvTestQ.Name = "RcvTestQ"
        Me.RcvTestQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RcvTestQ.Size = New System.Drawing.Size(12, 12)
        Me.RcvTestQ.TabIndex = 76
        Me.RcvTestQ.TabStop = False
        Me.RcvTestQ.valrevexDisableBackColor = False
        Me.RcvTestQ.valrevexDisableText = False
        Me.RcvTestQ.valrevexDpArrayIndex = 2
        Me.RcvTestQ.valrevexDpName = "JvtRcvTest"
        Me.RcvTestQ.valrevexGrpIndex = 1
        Me.RcvTestQ.Visible = False
        '
        'RcvTestR
        '
        Me.RcvTestR.BackColor = System.Drawing.SystemColors.Window
        Me.RcvTestR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestR.ForeColor = System.Drawing.Color.Black
        Me.RcvTestR.Location = New System.Drawing.Point(384, 264)
        Me.RcvTestR.Name = "RcvTestR"
        Me.RcvTestR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RcvTestR.Size = New System.Drawing.Size(12, 12)
        Me.RcvTestR.TabIndex = 75
        Me.RcvTestR.TabStop = False
        Me.RcvTestR.valrevexDisableBackColor = False
        Me.RcvTestR.valrevexDisableText = False
        Me.RcvTestR.valrevexDpArrayIndex = 1
        Me.RcvTestR.valrevexDpName = "JvtRcvTest"
        Me.RcvTestR.valrevexGrpIndex = 1
        Me.RcvTestR.Visible = False
        '
        'rstBerAll
        '
        Me.rstBerAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.rstBerAll.BackColor = System.Drawing.SystemColors.Control
        Me.rstBerAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rstBerAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rstBerAll.ForeColor = System.Drawing.Color.Black
        Me.rstBerAll.Location = New System.Drawing.Point(230, 263)
        Me.rstBerAll.Name = "rstBerAll"
        Me.rstBerAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rstBerAll.Size = New System.Drawing.Size(130, 20)
        Me.rstBerAll.TabIndex = 73
        Me.rstBerAll.Text = "Clear CV Counts"
        Me.rstBerAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rstBerAll.valrevexDisableBackColor = False
        Me.rstBerAll.valrevexDisableText = False
        Me.rstBerAll.valrevexDpName = "rstBip2All"
        Me.rstBerAll.valrevexGrpIndex = 1
        Me.rstBerAll.Visible = True
        '
        'RcvByteP
        '
        Me.RcvByteP.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByteP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByteP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByteP.ForeColor = System.Drawing.Color.Black
        Me.RcvByteP.FormatToType = valrevexLabel.FormatType.None
        Me.RcvByteP.Location = New System.Drawing.Point(386, 183)
        Me.RcvByteP.Name = "RcvByteP"
        Me.RcvByteP.Size = New System.Drawing.Size(94, 18)
        Me.RcvByteP.TabIndex = 49
        Me.RcvByteP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByteP.valrevexDisableBackColor = False
        Me.RcvByteP.valrevexDisableText = False
        Me.RcvByteP.valrevexDpArrayIndex = 3
        Me.RcvByteP.valrevexDpName = "JvtRcvByte"
        Me.RcvByteP.valrevexGrpIndex = 1
        '
        'RcvByteQ
        '
        Me.RcvByteQ.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByteQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByteQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByteQ.ForeColor = System.Drawing.Color.Black
        Me.RcvByteQ.FormatToType = valrevexLabel.FormatType.None
        Me.RcvByteQ.Location = New System.Drawing.Point(289, 183)
        Me.RcvByteQ.Name = "RcvByteQ"
        Me.RcvByteQ.Size = New System.Drawing.Size(94, 18)
        Me.RcvByteQ.TabIndex = 48
        Me.RcvByteQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByteQ.valrevexDisableBackColor = False
        Me.RcvByteQ.valrevexDisableText = False
        Me.RcvByteQ.valrevexDpArrayIndex = 2
        Me.RcvByteQ.valrevexDpName = "JvtRcvByte"
        Me.RcvByteQ.valrevexGrpIndex = 1
        '
        'RcvByteR
        '
        Me.RcvByteR.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByteR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByteR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByteR.ForeColor = System.Drawing.Color.Black
        Me.RcvByteR.FormatToType = valrevexLabel.FormatType.None
        Me.RcvByteR.Location = New System.Drawing.Point(192, 183)
        Me.RcvByteR.Name = "RcvByteR"
        Me.RcvByteR.Size = New System.Drawing.Size(94, 18)
        Me.RcvByteR.TabIndex = 47
        Me.RcvByteR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByteR.valrevexDisableBackColor = False
        Me.RcvByteR.valrevexDisableText = False
        Me.RcvByteR.valrevexDpArrayIndex = 1
        Me.RcvByteR.valrevexDpName = "JvtRcvByte"
        Me.RcvByteR.valrevexGrpIndex = 1
        '
        'RcvByteS
        '
        Me.RcvByteS.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByteS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByteS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByteS.ForeColor = System.Drawing.Color.Black
        Me.RcvByteS.FormatToType = valrevexLabel.FormatType.None
        Me.RcvByteS.Location = New System.Drawing.Point(95, 183)
        Me.RcvByteS.Name = "RcvByteS"
        Me.RcvByteS.Size = New System.Drawing.Size(94, 18)
        Me.RcvByteS.TabIndex = 46
        Me.RcvByteS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByteS.valrevexDisableBackColor = False
        Me.RcvByteS.valrevexDisableText = False
        Me.RcvByteS.valrevexDpName = "JvtRcvByte"
        Me.RcvByteS.valrevexGrpIndex = 1
        '
        'FarCntP
        '
        Me.FarCntP.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntP.ForeColor = System.Drawing.Color.Black
        Me.FarCntP.FormatToType = valrevexLabel.FormatType.None
        Me.FarCntP.Location = New System.Drawing.Point(441, 240)
        Me.FarCntP.Name = "FarCntP"
        Me.FarCntP.Size = New System.Drawing.Size(39, 18)
        Me.FarCntP.TabIndex = 72
        Me.FarCntP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntP.valrevexDisableBackColor = False
        Me.FarCntP.valrevexDisableText = False
        Me.FarCntP.valrevexDpArrayIndex = 3
        Me.FarCntP.valrevexDpName = "Bip2FebeCount"
        Me.FarCntP.valrevexGrpIndex = 1
        '
        'FarCntQ
        '
        Me.FarCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntQ.ForeColor = System.Drawing.Color.Black
        Me.FarCntQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarCntQ.Location = New System.Drawing.Point(344, 240)
        Me.FarCntQ.Name = "FarCntQ"
        Me.FarCntQ.Size = New System.Drawing.Size(39, 18)
        Me.FarCntQ.TabIndex = 70
        Me.FarCntQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntQ.valrevexDisableBackColor = False
        Me.FarCntQ.valrevexDisableText = False
        Me.FarCntQ.valrevexDpArrayIndex = 2
        Me.FarCntQ.valrevexDpName = "Bip2FebeCount"
        Me.FarCntQ.valrevexGrpIndex = 1
        '
        'FarCntR
        '
        Me.FarCntR.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntR.ForeColor = System.Drawing.Color.Black
        Me.FarCntR.FormatToType = valrevexLabel.FormatType.None
        Me.FarCntR.Location = New System.Drawing.Point(247, 240)
        Me.FarCntR.Name = "FarCntR"
        Me.FarCntR.Size = New System.Drawing.Size(39, 18)
        Me.FarCntR.TabIndex = 68
        Me.FarCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntR.valrevexDisableBackColor = False
        Me.FarCntR.valrevexDisableText = False
        Me.FarCntR.valrevexDpArrayIndex = 1
        Me.FarCntR.valrevexDpName = "Bip2FebeCount"
        Me.FarCntR.valrevexGrpIndex = 1
        '
        'FarCntS
        '
        Me.FarCntS.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntS.ForeColor = System.Drawing.Color.Black
        Me.FarCntS.FormatToType = valrevexLabel.FormatType.None
        Me.FarCntS.Location = New System.Drawing.Point(150, 240)
        Me.FarCntS.Name = "FarCntS"
        Me.FarCntS.Size = New System.Drawing.Size(39, 18)
        Me.FarCntS.TabIndex = 66
        Me.FarCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntS.valrevexDisableBackColor = False
        Me.FarCntS.valrevexDisableText = False
        Me.FarCntS.valrevexDpName = "Bip2FebeCount"
        Me.FarCntS.valrevexGrpIndex = 1
        '
        'LocCntP
        '
        Me.LocCntP.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntP.ForeColor = System.Drawing.Color.Black
        Me.LocCntP.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntP.Location = New System.Drawing.Point(441, 201)
        Me.LocCntP.Name = "LocCntP"
        Me.LocCntP.Size = New System.Drawing.Size(39, 18)
        Me.LocCntP.TabIndex = 58
        Me.LocCntP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntP.valrevexDisableBackColor = False
        Me.LocCntP.valrevexDisableText = False
        Me.LocCntP.valrevexDpArrayIndex = 3
        Me.LocCntP.valrevexDpName = "Bip2Count"
        Me.LocCntP.valrevexGrpIndex = 1
        '
        'LocCntQ
        '
        Me.LocCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntQ.ForeColor = System.Drawing.Color.Black
        Me.LocCntQ.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntQ.Location = New System.Drawing.Point(344, 201)
        Me.LocCntQ.Name = "LocCntQ"
        Me.LocCntQ.Size = New System.Drawing.Size(39, 18)
        Me.LocCntQ.TabIndex = 56
        Me.LocCntQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntQ.valrevexDisableBackColor = False
        Me.LocCntQ.valrevexDisableText = False
        Me.LocCntQ.valrevexDpArrayIndex = 2
        Me.LocCntQ.valrevexDpName = "Bip2Count"
        Me.LocCntQ.valrevexGrpIndex = 1
        '
        'LocCntR
        '
        Me.LocCntR.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntR.ForeColor = System.Drawing.Color.Black
        Me.LocCntR.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntR.Location = New System.Drawing.Point(247, 201)
        Me.LocCntR.Name = "LocCntR"
        Me.LocCntR.Size = New System.Drawing.Size(39, 18)
        Me.LocCntR.TabIndex = 54
        Me.LocCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntR.valrevexDisableBackColor = False
        Me.LocCntR.valrevexDisableText = False
        Me.LocCntR.valrevexDpArrayIndex = 1
        Me.LocCntR.valrevexDpName = "Bip2Count"
        Me.LocCntR.valrevexGrpIndex = 1
        '
        'LocCntS
        '
        Me.LocCntS.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
#End Region
End Class
