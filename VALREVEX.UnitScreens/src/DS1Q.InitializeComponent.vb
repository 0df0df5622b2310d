Partial Class DS1Q
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabJvtStatus = New System.Windows.Forms.TabPage()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.grbMon = New System.Windows.Forms.GroupBox()
        Me.lblUnitStatus = New valrevexHeader()
        Me.lblPdlBrdl = New valrevexHeader()
        Me.lblTemperature = New valrevexHeader()
        Me.Temperature = New valrevexLabel()
        Me.PdlBrd = New valrevexLabel()
        Me.ValrevexLabel1 = New valrevexLabel()
        Me.grbJvtS = New System.Windows.Forms.GroupBox()
        Me.SlotP = New valrevexComboBox()
        Me.SlotQ = New valrevexComboBox()
        Me.SlotR = New valrevexComboBox()
        Me.SlotS = New valrevexComboBox()
        Me.rstBerAll = New valrevexCheckBox()
        Me.PriorityP = New valrevexComboBox()
        Me.SoyP = New valrevexComboBox()
        Me.ForceP = New valrevexComboBox()
        Me.XmtP = New valrevexComboBox()
        Me.RcvP = New valrevexLabel()
        Me.LocCntP = New valrevexLabel()
        Me.LocBerP = New valrevexLabel()
        Me.ThreshP = New valrevexComboBox()
        Me.FarCntP = New valrevexLabel()
        Me.FarBerP = New valrevexLabel()
        Me.FarCntQ = New valrevexLabel()
        Me.FarCntR = New valrevexLabel()
        Me.FarCntS = New valrevexLabel()
        Me.FarBerQ = New valrevexLabel()
        Me.FarBerR = New valrevexLabel()
        Me.FarBerS = New valrevexLabel()
        Me.lblFarBer = New valrevexHeader()
        Me.lblRTest = New valrevexHeader()
        Me.lblSoy = New valrevexHeader()
        Me.lblVt = New valrevexHeader()
        Me.lblJvtP = New System.Windows.Forms.Label()
        Me.lblJvtQ = New System.Windows.Forms.Label()
        Me.lblJvtR = New System.Windows.Forms.Label()
        Me.lblJvtS = New System.Windows.Forms.Label()
        Me.VtP = New valrevexLabel()
        Me.StatusP = New valrevexLabel()
        Me.OutputP = New valrevexLabel()
        Me.VtQ = New valrevexLabel()
        Me.ThreshQ = New valrevexComboBox()
        Me.LocCntQ = New valrevexLabel()
        Me.LocBerQ = New valrevexLabel()
        Me.StatusQ = New valrevexLabel()
        Me.OutputQ = New valrevexLabel()
        Me.RcvQ = New valrevexLabel()
        Me.PriorityQ = New valrevexComboBox()
        Me.VtR = New valrevexLabel()
        Me.ThreshR = New valrevexComboBox()
        Me.LocCntR = New valrevexLabel()
        Me.LocBerR = New valrevexLabel()
        Me.StatusR = New valrevexLabel()
        Me.OutputR = New valrevexLabel()
        Me.RcvR = New valrevexLabel()
        Me.PriorityR = New valrevexComboBox()
        Me.lblForce = New valrevexHeader()
        Me.VtS = New valrevexLabel()
        Me.lblJvtSlot = New valrevexHeader()
        Me.ThreshS = New valrevexComboBox()
        Me.LocCntS = New valrevexLabel()
        Me.LocBerS = New valrevexLabel()
        Me.StatusS = New valrevexLabel()
        Me.OutputS = New valrevexLabel()
        Me.RcvS = New valrevexLabel()
        Me.lblThreshold = New valrevexHeader()
        Me.lblLocBer = New valrevexHeader()
        Me.lblStatus = New valrevexHeader()
        Me.lblOutput = New valrevexHeader()
        Me.lblXTest = New valrevexHeader()
        Me.lblPriority = New valrevexHeader()
        Me.PriorityS = New valrevexComboBox()
        Me.SoyS = New valrevexComboBox()
        Me.SoyR = New valrevexComboBox()
        Me.SoyQ = New valrevexComboBox()
        Me.ForceS = New valrevexComboBox()
        Me.ForceR = New valrevexComboBox()
        Me.ForceQ = New valrevexComboBox()
        Me.XmtS = New valrevexComboBox()
        Me.XmtR = New valrevexComboBox()
        Me.XmtQ = New valrevexComboBox()
        Me.TabDS1Status = New System.Windows.Forms.TabPage()
        Me.grbDs1X = New System.Windows.Forms.GroupBox()
        Me.Lbo1P = New valrevexLabel()
        Me.Lbo1Q = New valrevexLabel()
        Me.Lbo1R = New valrevexLabel()
        Me.Lbo1S = New valrevexLabel()
        Me.LboP = New valrevexComboBox()
        Me.LineCodeP = New valrevexComboBox()
        Me.lblDS1P = New System.Windows.Forms.Label()
        Me.LboQ = New valrevexComboBox()
        Me.LineCodeQ = New valrevexComboBox()
        Me.lblDs1Q = New System.Windows.Forms.Label()
        Me.LboR = New valrevexComboBox()
        Me.LineCodeR = New valrevexComboBox()
        Me.lblDs1R = New System.Windows.Forms.Label()
        Me.LboS = New valrevexComboBox()
        Me.LineCodeS = New valrevexComboBox()
        Me.lblLbo1 = New valrevexHeader()
        Me.lblLbo = New valrevexHeader()
        Me.lblLineCode = New valrevexHeader()
        Me.lblDs1S = New System.Windows.Forms.Label()
        Me.grbDs1Test = New System.Windows.Forms.GroupBox()
        Me.DS1ForceP = New valrevexComboBox()
        Me.DS1ForceQ = New valrevexComboBox()
        Me.DS1ForceR = New valrevexComboBox()
        Me.DS1ForceS = New valrevexComboBox()
        Me.lblDs1Force = New valrevexHeader()
        Me.OpModeP = New valrevexComboBox()
        Me.OpModeQ = New valrevexComboBox()
        Me.OpModeR = New valrevexComboBox()
        Me.OpModeS = New valrevexComboBox()
        Me.lblOpMode = New valrevexHeader()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.grbDs1Monitor = New System.Windows.Forms.GroupBox()
        Me.clrBpvAll = New valrevexCheckBox()
        Me.ClrBpvP = New valrevexCheckBox()
        Me.ClrBpvQ = New valrevexCheckBox()
        Me.clrBpvR = New valrevexCheckBox()
        Me.clrBpvS = New valrevexCheckBox()
        Me.BpvP = New valrevexLabel()
        Me.BpvQ = New valrevexLabel()
        Me.BpvR = New valrevexLabel()
        Me.BpvS = New valrevexLabel()
        Me.lblBpvCount = New valrevexHeader()
        Me.Ds1StatusP = New valrevexLabel()
        Me.Ds1StatusQ = New valrevexLabel()
        Me.Ds1StatusR = New valrevexLabel()
        Me.Ds1StatusS = New valrevexLabel()
        Me.lblDs1Status = New valrevexHeader()
        Me.Ds1AlmEnableP = New valrevexComboBox()
        Me.Ds1AlmEnableQ = New valrevexComboBox()
        Me.Ds1AlmEnableR = New valrevexComboBox()
        Me.Ds1AlmEnableS = New valrevexComboBox()
        Me.lblDs1AlmEnable = New valrevexHeader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabJvtData = New System.Windows.Forms.TabPage()
        Me.grbJvtSel = New System.Windows.Forms.GroupBox()
        Me.JvtP = New System.Windows.Forms.RadioButton()
        Me.JvtQ = New System.Windows.Forms.RadioButton()
        Me.JvtR = New System.Windows.Forms.RadioButton()
        Me.JvtS = New System.Windows.Forms.RadioButton()
        Me.pnlLegend = New System.Windows.Forms.Panel()
        Me.lblV5 = New System.Windows.Forms.Label()
        Me.lblV2 = New System.Windows.Forms.Label()
        Me.lblV1 = New System.Windows.Forms.Label()
        Me.grbJvtData = New System.Windows.Forms.GroupBox()
        Me.jvtDataTable = New valrevexJvtData()
        Me.lblNoAssigned = New System.Windows.Forms.Label()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMon.SuspendLayout()
        Me.grbJvtS.SuspendLayout()
        Me.TabDS1Status.SuspendLayout()
        Me.grbDs1X.SuspendLayout()
        Me.grbDs1Test.SuspendLayout()
        Me.grbDs1Monitor.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbJvtSel.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(505, 24)
        Me.lblUnitName.Text = "Quad DS1 (86437-03)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 435)
        Me.lblHelp.Size = New System.Drawing.Size(505, 57)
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
        Me.MainTabControl.Size = New System.Drawing.Size(503, 408)
        Me.MainTabControl.TabIndex = 16
        Me.MainTabControl.Visible = False
        '
        'TabJvtStatus
        '
        Me.TabJvtStatus.Controls.Add(Me.grbLocation)
        Me.TabJvtStatus.Controls.Add(Me.grbMon)
        Me.TabJvtStatus.Controls.Add(Me.grbJvtS)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(495, 381)
        Me.TabJvtStatus.TabIndex = 0
        Me.TabJvtStatus.Text = "Main"
        Me.TabJvtStatus.ToolTipText = "Main Unit Information"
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
        Me.grbLocation.Location = New System.Drawing.Point(3, 328)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(256, 40)
        Me.grbLocation.TabIndex = 542
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(180, 13)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(28, 21)
        Me.lblSlot.TabIndex = 246
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(90, 13)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(36, 21)
        Me.lblShelf.TabIndex = 245
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(8, 13)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(36, 21)
        Me.lblRack.TabIndex = 244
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
        Me.Slot.Location = New System.Drawing.Point(208, 13)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 243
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
        Me.Shelf.Location = New System.Drawing.Point(126, 13)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 242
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
        Me.Rack.Location = New System.Drawing.Point(44, 13)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 241
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'grbMon
        '
        Me.grbMon.Controls.Add(Me.lblUnitStatus)
        Me.grbMon.Controls.Add(Me.lblPdlBrdl)
        Me.grbMon.Controls.Add(Me.lblTemperature)
        Me.grbMon.Controls.Add(Me.Temperature)
        Me.grbMon.Controls.Add(Me.PdlBrd)
        Me.grbMon.Controls.Add(Me.ValrevexLabel1)
        Me.grbMon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMon.Location = New System.Drawing.Point(267, 288)
        Me.grbMon.Name = "grbMon"
        Me.grbMon.Size = New System.Drawing.Size(222, 80)
        Me.grbMon.TabIndex = 77
        Me.grbMon.TabStop = False
        Me.grbMon.Text = "Unit Monitor"
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(85, 19)
        Me.lblUnitStatus.TabIndex = 329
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
        Me.lblPdlBrdl.TabIndex = 262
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
        Me.lblTemperature.TabIndex = 237
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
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
        Me.Temperature.Size = New System.Drawing.Size(123, 19)
        Me.Temperature.TabIndex = 234
        Me.Temperature.Text = "-"
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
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
        Me.PdlBrd.Size = New System.Drawing.Size(123, 19)
        Me.PdlBrd.TabIndex = 284
        Me.PdlBrd.Text = "-"
        Me.PdlBrd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PdlBrd.valrevexDisableBackColor = False
        Me.PdlBrd.valrevexDisableText = False
        Me.PdlBrd.valrevexDpName = "Paddleboard"
        Me.PdlBrd.valrevexGrpIndex = 1
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(93, 14)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(123, 19)
        Me.ValrevexLabel1.TabIndex = 328
        Me.ValrevexLabel1.Text = "-"
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "UnitStatus"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        'grbJvtS
        '
        Me.grbJvtS.Controls.Add(Me.SlotP)
        Me.grbJvtS.Controls.Add(Me.SlotQ)
        Me.grbJvtS.Controls.Add(Me.SlotR)
        Me.grbJvtS.Controls.Add(Me.SlotS)
        Me.grbJvtS.Controls.Add(Me.rstBerAll)
        Me.grbJvtS.Controls.Add(Me.PriorityP)
        Me.grbJvtS.Controls.Add(Me.SoyP)
        Me.grbJvtS.Controls.Add(Me.ForceP)
        Me.grbJvtS.Controls.Add(Me.XmtP)
        Me.grbJvtS.Controls.Add(Me.RcvP)
        Me.grbJvtS.Controls.Add(Me.LocCntP)
        Me.grbJvtS.Controls.Add(Me.LocBerP)
        Me.grbJvtS.Controls.Add(Me.ThreshP)
        Me.grbJvtS.Controls.Add(Me.FarCntP)
        Me.grbJvtS.Controls.Add(Me.FarBerP)
        Me.grbJvtS.Controls.Add(Me.FarCntQ)
        Me.grbJvtS.Controls.Add(Me.FarCntR)
        Me.grbJvtS.Controls.Add(Me.FarCntS)
        Me.grbJvtS.Controls.Add(Me.FarBerQ)
        Me.grbJvtS.Controls.Add(Me.FarBerR)
        Me.grbJvtS.Controls.Add(Me.FarBerS)
        Me.grbJvtS.Controls.Add(Me.lblFarBer)
        Me.grbJvtS.Controls.Add(Me.lblRTest)
        Me.grbJvtS.Controls.Add(Me.lblSoy)
        Me.grbJvtS.Controls.Add(Me.lblVt)
        Me.grbJvtS.Controls.Add(Me.lblJvtP)
        Me.grbJvtS.Controls.Add(Me.lblJvtQ)
        Me.grbJvtS.Controls.Add(Me.lblJvtR)
        Me.grbJvtS.Controls.Add(Me.lblJvtS)
        Me.grbJvtS.Controls.Add(Me.VtP)
        Me.grbJvtS.Controls.Add(Me.StatusP)
        Me.grbJvtS.Controls.Add(Me.OutputP)
        Me.grbJvtS.Controls.Add(Me.VtQ)
        Me.grbJvtS.Controls.Add(Me.ThreshQ)
        Me.grbJvtS.Controls.Add(Me.LocCntQ)
        Me.grbJvtS.Controls.Add(Me.LocBerQ)
        Me.grbJvtS.Controls.Add(Me.StatusQ)
        Me.grbJvtS.Controls.Add(Me.OutputQ)
        Me.grbJvtS.Controls.Add(Me.RcvQ)
        Me.grbJvtS.Controls.Add(Me.PriorityQ)
        Me.grbJvtS.Controls.Add(Me.VtR)
        Me.grbJvtS.Controls.Add(Me.ThreshR)
        Me.grbJvtS.Controls.Add(Me.LocCntR)
        Me.grbJvtS.Controls.Add(Me.LocBerR)
        Me.grbJvtS.Controls.Add(Me.StatusR)
        Me.grbJvtS.Controls.Add(Me.OutputR)
        Me.grbJvtS.Controls.Add(Me.RcvR)
        Me.grbJvtS.Controls.Add(Me.PriorityR)
        Me.grbJvtS.Controls.Add(Me.lblForce)
        Me.grbJvtS.Controls.Add(Me.VtS)
        Me.grbJvtS.Controls.Add(Me.lblJvtSlot)
        Me.grbJvtS.Controls.Add(Me.ThreshS)
        Me.grbJvtS.Controls.Add(Me.LocCntS)
        Me.grbJvtS.Controls.Add(Me.LocBerS)
        Me.grbJvtS.Controls.Add(Me.StatusS)
        Me.grbJvtS.Controls.Add(Me.OutputS)
        Me.grbJvtS.Controls.Add(Me.RcvS)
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
        Me.grbJvtS.Controls.Add(Me.XmtS)
        Me.grbJvtS.Controls.Add(Me.XmtR)
        Me.grbJvtS.Controls.Add(Me.XmtQ)
        Me.grbJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtS.Location = New System.Drawing.Point(3, -2)
        Me.grbJvtS.Name = "grbJvtS"
        Me.grbJvtS.Size = New System.Drawing.Size(486, 290)
        Me.grbJvtS.TabIndex = 73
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
        Me.SlotP.Location = New System.Drawing.Point(386, 79)
        Me.SlotP.MaxDropDownItems = 15
        Me.SlotP.Name = "SlotP"
        Me.SlotP.Size = New System.Drawing.Size(94, 21)
        Me.SlotP.TabIndex = 550
        Me.SlotP.ValuesToDiscard = Nothing
        Me.SlotP.ValuesToKeep = Nothing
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
        Me.SlotQ.Location = New System.Drawing.Point(289, 79)
        Me.SlotQ.MaxDropDownItems = 15
        Me.SlotQ.Name = "SlotQ"
        Me.SlotQ.Size = New System.Drawing.Size(94, 21)
        Me.SlotQ.TabIndex = 549
        Me.SlotQ.ValuesToDiscard = Nothing
        Me.SlotQ.ValuesToKeep = Nothing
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
        Me.SlotR.Location = New System.Drawing.Point(192, 79)
        Me.SlotR.MaxDropDownItems = 15
        Me.SlotR.Name = "SlotR"
        Me.SlotR.Size = New System.Drawing.Size(94, 21)
        Me.SlotR.TabIndex = 548
        Me.SlotR.ValuesToDiscard = Nothing
        Me.SlotR.ValuesToKeep = Nothing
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
        Me.SlotS.Location = New System.Drawing.Point(95, 79)
        Me.SlotS.MaxDropDownItems = 15
        Me.SlotS.Name = "SlotS"
        Me.SlotS.Size = New System.Drawing.Size(94, 21)
        Me.SlotS.TabIndex = 547
        Me.SlotS.ValuesToDiscard = Nothing
        Me.SlotS.ValuesToKeep = Nothing
        Me.SlotS.valrevexDisableText = False
        Me.SlotS.valrevexDpAdditionalValue = ""
        Me.SlotS.valrevexDpMax = 7
        Me.SlotS.valrevexDpMin = 1
        Me.SlotS.valrevexDpName = "JvtSlot"
        Me.SlotS.valrevexGrpIndex = 1
        '
        'rstBerAll
        '
        Me.rstBerAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.rstBerAll.BackColor = System.Drawing.SystemColors.Control
        Me.rstBerAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rstBerAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rstBerAll.ForeColor = System.Drawing.Color.Black
        Me.rstBerAll.Location = New System.Drawing.Point(247, 263)
        Me.rstBerAll.Name = "rstBerAll"
        Me.rstBerAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rstBerAll.Size = New System.Drawing.Size(97, 21)
        Me.rstBerAll.TabIndex = 542
        Me.rstBerAll.Text = "Clear CV Counts"
        Me.rstBerAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rstBerAll.UseVisualStyleBackColor = False
        Me.rstBerAll.valrevexAllowCheckedWhenDisabled = False
        Me.rstBerAll.valrevexDisableBackColor = False
        Me.rstBerAll.valrevexDisableText = False
        Me.rstBerAll.valrevexDpName = "rstBip2All"
        Me.rstBerAll.valrevexGrpIndex = 1
        '
        'PriorityP
        '
        Me.PriorityP.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityP.ForeColor = System.Drawing.Color.Black
        Me.PriorityP.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityP.ItemHeight = 13
        Me.PriorityP.Location = New System.Drawing.Point(386, 100)
        Me.PriorityP.MaxDropDownItems = 15
        Me.PriorityP.Name = "PriorityP"
        Me.PriorityP.Size = New System.Drawing.Size(94, 21)
        Me.PriorityP.TabIndex = 316
        Me.PriorityP.ValuesToDiscard = Nothing
        Me.PriorityP.ValuesToKeep = Nothing
        Me.PriorityP.valrevexDisableText = False
        Me.PriorityP.valrevexDpAdditionalValue = ""
        Me.PriorityP.valrevexDpArrayIndex = 3
        Me.PriorityP.valrevexDpMax = 0
        Me.PriorityP.valrevexDpMin = 0
        Me.PriorityP.valrevexDpName = "JvtPriority"
        Me.PriorityP.valrevexGrpIndex = 1
        '
        'SoyP
        '
        Me.SoyP.BackColor = System.Drawing.SystemColors.Window
        Me.SoyP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyP.ForeColor = System.Drawing.Color.Black
        Me.SoyP.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyP.ItemHeight = 13
        Me.SoyP.Location = New System.Drawing.Point(386, 121)
        Me.SoyP.MaxDropDownItems = 15
        Me.SoyP.Name = "SoyP"
        Me.SoyP.Size = New System.Drawing.Size(94, 21)
        Me.SoyP.TabIndex = 347
        Me.SoyP.ValuesToDiscard = Nothing
        Me.SoyP.ValuesToKeep = Nothing
        Me.SoyP.valrevexDisableText = False
        Me.SoyP.valrevexDpAdditionalValue = ""
        Me.SoyP.valrevexDpArrayIndex = 3
        Me.SoyP.valrevexDpMax = 0
        Me.SoyP.valrevexDpMin = 0
        Me.SoyP.valrevexDpName = "JvtSOY"
        Me.SoyP.valrevexGrpIndex = 1
        '
        'ForceP
        '
        Me.ForceP.BackColor = System.Drawing.SystemColors.Window
        Me.ForceP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceP.ForeColor = System.Drawing.Color.Black
        Me.ForceP.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceP.ItemHeight = 13
        Me.ForceP.Location = New System.Drawing.Point(386, 142)
        Me.ForceP.MaxDropDownItems = 15
        Me.ForceP.Name = "ForceP"
        Me.ForceP.Size = New System.Drawing.Size(94, 21)
        Me.ForceP.TabIndex = 336
        Me.ForceP.ValuesToDiscard = Nothing
        Me.ForceP.ValuesToKeep = Nothing
        Me.ForceP.valrevexDisableText = False
        Me.ForceP.valrevexDpAdditionalValue = "-"
        Me.ForceP.valrevexDpArrayIndex = 3
        Me.ForceP.valrevexDpMax = 0
        Me.ForceP.valrevexDpMin = 0
        Me.ForceP.valrevexDpName = "JvtForce"
        Me.ForceP.valrevexGrpIndex = 1
        '
        'XmtP
        '
        Me.XmtP.BackColor = System.Drawing.SystemColors.Window
        Me.XmtP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtP.ForeColor = System.Drawing.Color.Black
        Me.XmtP.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtP.ItemHeight = 13
        Me.XmtP.Location = New System.Drawing.Point(386, 163)
        Me.XmtP.MaxDropDownItems = 20
        Me.XmtP.Name = "XmtP"
        Me.XmtP.Size = New System.Drawing.Size(94, 21)
        Me.XmtP.TabIndex = 536
        Me.XmtP.ValuesToDiscard = Nothing
        Me.XmtP.ValuesToKeep = Nothing
        Me.XmtP.valrevexDisableText = False
        Me.XmtP.valrevexDpAdditionalValue = Nothing
        Me.XmtP.valrevexDpMax = 0
        Me.XmtP.valrevexDpMin = 0
        Me.XmtP.valrevexDpName = "JvtXmtByteP"
        Me.XmtP.valrevexGrpIndex = 1
        '
        'RcvP
        '
        Me.RcvP.BackColor = System.Drawing.SystemColors.Control
        Me.RcvP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvP.ForeColor = System.Drawing.Color.Black
        Me.RcvP.FormatToType = valrevexLabel.FormatType.None
        Me.RcvP.Location = New System.Drawing.Point(386, 184)
        Me.RcvP.Name = "RcvP"
        Me.RcvP.Size = New System.Drawing.Size(94, 18)
        Me.RcvP.TabIndex = 318
        Me.RcvP.Text = "-"
        Me.RcvP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvP.valrevexDisableBackColor = False
        Me.RcvP.valrevexDisableText = False
        Me.RcvP.valrevexDpName = "JvtRcvByteP"
        Me.RcvP.valrevexGrpIndex = 1
        '
        'LocCntP
        '
        Me.LocCntP.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntP.ForeColor = System.Drawing.Color.Black
        Me.LocCntP.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntP.Location = New System.Drawing.Point(441, 202)
        Me.LocCntP.Name = "LocCntP"
        Me.LocCntP.Size = New System.Drawing.Size(39, 18)
        Me.LocCntP.TabIndex = 323
        Me.LocCntP.Text = "-"
        Me.LocCntP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntP.valrevexDisableBackColor = False
        Me.LocCntP.valrevexDisableText = False
        Me.LocCntP.valrevexDpArrayIndex = 3
        Me.LocCntP.valrevexDpName = "Bip2Count"
        Me.LocCntP.valrevexGrpIndex = 1
        '
        'LocBerP
        '
        Me.LocBerP.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerP.ForeColor = System.Drawing.Color.Black
        Me.LocBerP.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerP.Location = New System.Drawing.Point(386, 202)
        Me.LocBerP.Name = "LocBerP"
        Me.LocBerP.Size = New System.Drawing.Size(55, 18)
        Me.LocBerP.TabIndex = 322
        Me.LocBerP.Text = "-"
        Me.LocBerP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerP.valrevexDisableBackColor = False
        Me.LocBerP.valrevexDisableText = False
        Me.LocBerP.valrevexDpArrayIndex = 3
        Me.LocBerP.valrevexDpName = "Bip2Ber"
        Me.LocBerP.valrevexGrpIndex = 1
        '
        'ThreshP
        '
        Me.ThreshP.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshP.ForeColor = System.Drawing.Color.Black
        Me.ThreshP.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshP.ItemHeight = 13
        Me.ThreshP.Location = New System.Drawing.Point(386, 220)
        Me.ThreshP.MaxDropDownItems = 15
        Me.ThreshP.Name = "ThreshP"
        Me.ThreshP.Size = New System.Drawing.Size(94, 21)
        Me.ThreshP.TabIndex = 324
        Me.ThreshP.ValuesToDiscard = Nothing
        Me.ThreshP.ValuesToKeep = Nothing
        Me.ThreshP.valrevexDisableText = False
        Me.ThreshP.valrevexDpAdditionalValue = "-"
        Me.ThreshP.valrevexDpArrayIndex = 3
        Me.ThreshP.valrevexDpMax = 0
        Me.ThreshP.valrevexDpMin = 0
        Me.ThreshP.valrevexDpName = "Bip2Threshold"
        Me.ThreshP.valrevexGrpIndex = 1
        '
        'FarCntP
        '
        Me.FarCntP.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntP.ForeColor = System.Drawing.Color.Black
        Me.FarCntP.FormatToType = valrevexLabel.FormatType.None
        Me.FarCntP.Location = New System.Drawing.Point(441, 241)
        Me.FarCntP.Name = "FarCntP"
        Me.FarCntP.Size = New System.Drawing.Size(39, 18)
        Me.FarCntP.TabIndex = 357
        Me.FarCntP.Text = "-"
        Me.FarCntP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntP.valrevexDisableBackColor = False
        Me.FarCntP.valrevexDisableText = False
        Me.FarCntP.valrevexDpArrayIndex = 3
        Me.FarCntP.valrevexDpName = "Bip2FebeCount"
        Me.FarCntP.valrevexGrpIndex = 1
        '
        'FarBerP
        '
        Me.FarBerP.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerP.ForeColor = System.Drawing.Color.Black
        Me.FarBerP.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerP.Location = New System.Drawing.Point(386, 241)
        Me.FarBerP.Name = "FarBerP"
        Me.FarBerP.Size = New System.Drawing.Size(55, 18)
        Me.FarBerP.TabIndex = 353
        Me.FarBerP.Text = "-"
        Me.FarBerP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerP.valrevexDisableBackColor = False
        Me.FarBerP.valrevexDisableText = False
        Me.FarBerP.valrevexDpArrayIndex = 3
        Me.FarBerP.valrevexDpName = "Bip2Feber"
        Me.FarBerP.valrevexGrpIndex = 1
        '
        'FarCntQ
        '
        Me.FarCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntQ.ForeColor = System.Drawing.Color.Black
        Me.FarCntQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarCntQ.Location = New System.Drawing.Point(344, 241)
        Me.FarCntQ.Name = "FarCntQ"
        Me.FarCntQ.Size = New System.Drawing.Size(39, 18)
        Me.FarCntQ.TabIndex = 356
        Me.FarCntQ.Text = "-"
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
        Me.FarCntR.Location = New System.Drawing.Point(247, 241)
        Me.FarCntR.Name = "FarCntR"
        Me.FarCntR.Size = New System.Drawing.Size(39, 18)
        Me.FarCntR.TabIndex = 355
        Me.FarCntR.Text = "-"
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
        Me.FarCntS.Location = New System.Drawing.Point(150, 241)
        Me.FarCntS.Name = "FarCntS"
        Me.FarCntS.Size = New System.Drawing.Size(39, 18)
        Me.FarCntS.TabIndex = 354
        Me.FarCntS.Text = "-"
        Me.FarCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntS.valrevexDisableBackColor = False
        Me.FarCntS.valrevexDisableText = False
        Me.FarCntS.valrevexDpName = "Bip2FebeCount"
        Me.FarCntS.valrevexGrpIndex = 1
        '
        'FarBerQ
        '
        Me.FarBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerQ.ForeColor = System.Drawing.Color.Black
        Me.FarBerQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerQ.Location = New System.Drawing.Point(289, 241)
        Me.FarBerQ.Name = "FarBerQ"
        Me.FarBerQ.Size = New System.Drawing.Size(55, 18)
        Me.FarBerQ.TabIndex = 352
        Me.FarBerQ.Text = "-"
        Me.FarBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerQ.valrevexDisableBackColor = False
        Me.FarBerQ.valrevexDisableText = False
        Me.FarBerQ.valrevexDpArrayIndex = 2
        Me.FarBerQ.valrevexDpName = "Bip2Feber"
        Me.FarBerQ.valrevexGrpIndex = 1
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
