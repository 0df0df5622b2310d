Partial Class JDS1
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.TabJvtStatus = New System.Windows.Forms.TabPage
        Me.grbLabel = New System.Windows.Forms.GroupBox
        Me.V5Label = New valrevexComboBox
        Me.lblVtLabel = New valrevexHeader
        Me.grbLocation = New System.Windows.Forms.GroupBox
        Me.lblSlot = New valrevexHeader
        Me.lblShelf = New valrevexHeader
        Me.lblRack = New valrevexHeader
        Me.Slot = New valrevexSpinBoxInt
        Me.Shelf = New valrevexSpinBoxInt
        Me.Rack = New valrevexSpinBoxInt
        Me.grbMon = New System.Windows.Forms.GroupBox
        Me.lblUnitStatus = New valrevexHeader
        Me.lblTemperature = New valrevexHeader
        Me.UnitStatus = New valrevexLabel
        Me.Temperature = New valrevexLabel
        Me.grbJvtS = New System.Windows.Forms.GroupBox
        Me.SlotQ = New valrevexComboBox
        Me.SlotR = New valrevexComboBox
        Me.SlotS = New valrevexComboBox
        Me.rstBerAll = New valrevexCheckBox
        Me.FarCntQ = New valrevexLabel
        Me.FarBerQ = New valrevexLabel
        Me.FarCntR = New valrevexLabel
        Me.FarBerR = New valrevexLabel
        Me.FarCntS = New valrevexLabel
        Me.FarBerS = New valrevexLabel
        Me.lblFarBer = New valrevexHeader
        Me.lblRTest = New valrevexHeader
        Me.lblSoy = New valrevexHeader
        Me.lblJvtVt = New valrevexHeader
        Me.lblForce = New valrevexHeader
        Me.VtQ = New valrevexLabel
        Me.ThreshQ = New valrevexComboBox
        Me.LocCntQ = New valrevexLabel
        Me.LocBerQ = New valrevexLabel
        Me.StatusQ = New valrevexLabel
        Me.OutputQ = New valrevexLabel
        Me.RcvQ = New valrevexLabel
        Me.PriorityQ = New valrevexComboBox
        Me.lblJvtQ = New System.Windows.Forms.Label
        Me.VtR = New valrevexLabel
        Me.ThreshR = New valrevexComboBox
        Me.LocCntR = New valrevexLabel
        Me.LocBerR = New valrevexLabel
        Me.StatusR = New valrevexLabel
        Me.OutputR = New valrevexLabel
        Me.RcvR = New valrevexLabel
        Me.PriorityR = New valrevexComboBox
        Me.lblJvtR = New System.Windows.Forms.Label
        Me.VtS = New valrevexLabel
        Me.lblJvtSlot = New valrevexHeader
        Me.ThreshS = New valrevexComboBox
        Me.LocCntS = New valrevexLabel
        Me.LocBerS = New valrevexLabel
        Me.StatusS = New valrevexLabel
        Me.OutputS = New valrevexLabel
        Me.RcvS = New valrevexLabel
        Me.PriorityS = New valrevexComboBox
        Me.lblThreshold = New valrevexHeader
        Me.lblLocBer = New valrevexHeader
        Me.lblStatus = New valrevexHeader
        Me.lblOutput = New valrevexHeader
        Me.lblXTest = New valrevexHeader
        Me.lblJvtS = New System.Windows.Forms.Label
        Me.lblPriority = New valrevexHeader
        Me.SoyS = New valrevexComboBox
        Me.SoyR = New valrevexComboBox
        Me.SoyQ = New valrevexComboBox
        Me.ForceQ = New valrevexComboBox
        Me.ForceR = New valrevexComboBox
        Me.ForceS = New valrevexComboBox
        Me.XmtS = New valrevexComboBox
        Me.XmtR = New valrevexComboBox
        Me.XmtQ = New valrevexComboBox
        Me.TabDS1Status = New System.Windows.Forms.TabPage
        Me.grbInputMon = New System.Windows.Forms.GroupBox
        Me.Ds1AlmEnableQ = New valrevexComboBox
        Me.Ds1AlmEnableR = New valrevexComboBox
        Me.Ds1AlmEnableS = New valrevexComboBox
        Me.ClrBpvQ = New valrevexCheckBox
        Me.BpvQ = New valrevexLabel
        Me.Ds1StatusQ = New valrevexLabel
        Me.clrBpvR = New valrevexCheckBox
        Me.BpvR = New valrevexLabel
        Me.DS1StatusR = New valrevexLabel
        Me.clrBpvAll = New valrevexCheckBox
        Me.clrBpvS = New valrevexCheckBox
        Me.BpvS = New valrevexLabel
        Me.DS1StatusS = New valrevexLabel
        Me.lblBpvCount = New valrevexHeader
        Me.lblLosStatus = New valrevexHeader
        Me.lblDs1AlmEnable = New valrevexHeader
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.grbDs1Test = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.OpModeQ = New valrevexComboBox
        Me.OpModeR = New valrevexComboBox
        Me.OpModeS = New valrevexComboBox
        Me.lblOpMode = New valrevexHeader
        Me.grbDs1Setup = New System.Windows.Forms.GroupBox
        Me.Lbo1Q = New System.Windows.Forms.Label
        Me.Lbo1R = New System.Windows.Forms.Label
        Me.Lbo1S = New System.Windows.Forms.Label
        Me.lblDs1Q = New System.Windows.Forms.Label
        Me.lblDs1R = New System.Windows.Forms.Label
        Me.lblLbo1 = New valrevexHeader
        Me.lblLbo = New valrevexHeader
        Me.lblLineCode = New valrevexHeader
        Me.lblDs1S = New System.Windows.Forms.Label
        Me.LineCodeS = New valrevexComboBox
        Me.LineCodeR = New valrevexComboBox
        Me.LineCodeQ = New valrevexComboBox
        Me.LboQ = New valrevexComboBox
        Me.LboR = New valrevexComboBox
        Me.LboS = New valrevexComboBox
        Me.TabJvtData = New System.Windows.Forms.TabPage
        Me.grbJvtSel = New System.Windows.Forms.GroupBox
        Me.JvtQ = New System.Windows.Forms.RadioButton
        Me.JvtR = New System.Windows.Forms.RadioButton
        Me.JvtS = New System.Windows.Forms.RadioButton
        Me.pnlLegend = New System.Windows.Forms.Panel
        Me.lblV5 = New System.Windows.Forms.Label
        Me.lblV2 = New System.Windows.Forms.Label
        Me.lblV1 = New System.Windows.Forms.Label
        Me.grbJvtData = New System.Windows.Forms.GroupBox
        Me.jvtDataTable = New valrevexJvtData
        Me.lblNoAssigned = New System.Windows.Forms.Label
        Me.UnitTemperature = New valrevexLabel
        Me.lblUnitTemperature = New valrevexHeader
        Me.MainTabControl.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbLabel.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMon.SuspendLayout()
        Me.grbJvtS.SuspendLayout()
        Me.TabDS1Status.SuspendLayout()
        Me.grbInputMon.SuspendLayout()
        Me.grbDs1Test.SuspendLayout()
        Me.grbDs1Setup.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbJvtSel.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(501, 24)
        Me.lblUnitName.Text = "JIF-DS1 (86437-02)"
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabDS1Status)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!)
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
        Me.TabJvtStatus.Controls.Add(Me.grbLabel)
        Me.TabJvtStatus.Controls.Add(Me.grbLocation)
        Me.TabJvtStatus.Controls.Add(Me.grbMon)
        Me.TabJvtStatus.Controls.Add(Me.grbJvtS)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtStatus.TabIndex = 0
        Me.TabJvtStatus.Text = "Main"
        Me.TabJvtStatus.ToolTipText = "Main Unit Information"
        '
        'grbLabel
        '
        Me.grbLabel.Controls.Add(Me.V5Label)
        Me.grbLabel.Controls.Add(Me.lblVtLabel)
        Me.grbLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLabel.Location = New System.Drawing.Point(3, 283)
        Me.grbLabel.Name = "grbLabel"
        Me.grbLabel.Size = New System.Drawing.Size(256, 43)
        Me.grbLabel.TabIndex = 77
        Me.grbLabel.TabStop = False
        Me.grbLabel.Text = "VT Label Setup"
        '
        'V5Label
        '
        Me.V5Label.BackColor = System.Drawing.SystemColors.Window
        Me.V5Label.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.V5Label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V5Label.ForeColor = System.Drawing.Color.Black
        Me.V5Label.FormatToType = valrevexComboBox.FormatType.None
        Me.V5Label.ItemHeight = 13
        Me.V5Label.Location = New System.Drawing.Point(98, 15)
        Me.V5Label.MaxDropDownItems = 15
        Me.V5Label.Name = "V5Label"
        Me.V5Label.Size = New System.Drawing.Size(150, 21)
        Me.V5Label.TabIndex = 331
        Me.V5Label.valrevexDisableText = False
        Me.V5Label.valrevexDpAdditionalValue = "-"
        Me.V5Label.valrevexDpMax = 0
        Me.V5Label.valrevexDpMin = 0
        Me.V5Label.valrevexDpName = "V5Label"
        Me.V5Label.valrevexGrpIndex = 1
        '
        'lblVtLabel
        '
        Me.lblVtLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtLabel.Location = New System.Drawing.Point(8, 15)
        Me.lblVtLabel.Name = "lblVtLabel"
        Me.lblVtLabel.Size = New System.Drawing.Size(90, 21)
        Me.lblVtLabel.TabIndex = 330
        Me.lblVtLabel.Text = "VT Label (Xmt)"
        Me.lblVtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVtLabel.valrevexDpName = "V5Label"
        Me.lblVtLabel.valrevexGrpIndex = 1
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
        Me.grbLocation.Location = New System.Drawing.Point(3, 326)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(256, 43)
        Me.grbLocation.TabIndex = 76
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(180, 15)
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
        Me.lblShelf.Location = New System.Drawing.Point(90, 15)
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
        Me.lblRack.Location = New System.Drawing.Point(8, 15)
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
        Me.Slot.Location = New System.Drawing.Point(208, 15)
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
        Me.Shelf.Location = New System.Drawing.Point(126, 15)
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
        Me.Rack.Location = New System.Drawing.Point(44, 15)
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
        Me.grbMon.Controls.Add(Me.lblTemperature)
        Me.grbMon.Controls.Add(Me.UnitStatus)
        Me.grbMon.Controls.Add(Me.Temperature)
        Me.grbMon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMon.Location = New System.Drawing.Point(267, 306)
        Me.grbMon.Name = "grbMon"
        Me.grbMon.Size = New System.Drawing.Size(222, 63)
        Me.grbMon.TabIndex = 75
        Me.grbMon.TabStop = False
        Me.grbMon.Text = "Unit Monitor"
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 16)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(78, 21)
        Me.lblUnitStatus.TabIndex = 338
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 36)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(78, 21)
        Me.lblTemperature.TabIndex = 237
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(88, 16)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(126, 20)
        Me.UnitStatus.TabIndex = 337
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = valrevexLabel.FormatType.None
        Me.Temperature.Location = New System.Drawing.Point(88, 37)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(126, 20)
        Me.Temperature.TabIndex = 234
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        'grbJvtS
        '
        Me.grbJvtS.Controls.Add(Me.SlotQ)
        Me.grbJvtS.Controls.Add(Me.SlotR)
        Me.grbJvtS.Controls.Add(Me.SlotS)
        Me.grbJvtS.Controls.Add(Me.rstBerAll)
        Me.grbJvtS.Controls.Add(Me.FarCntQ)
        Me.grbJvtS.Controls.Add(Me.FarBerQ)
        Me.grbJvtS.Controls.Add(Me.FarCntR)
        Me.grbJvtS.Controls.Add(Me.FarBerR)
        Me.grbJvtS.Controls.Add(Me.FarCntS)
        Me.grbJvtS.Controls.Add(Me.FarBerS)
        Me.grbJvtS.Controls.Add(Me.VtQ)
        Me.grbJvtS.Controls.Add(Me.ThreshQ)
        Me.grbJvtS.Controls.Add(Me.LocCntQ)
        Me.grbJvtS.Controls.Add(Me.LocBerQ)
        Me.grbJvtS.Controls.Add(Me.StatusQ)
        Me.grbJvtS.Controls.Add(Me.OutputQ)
        Me.grbJvtS.Controls.Add(Me.RcvQ)
        Me.grbJvtS.Controls.Add(Me.PriorityQ)
        Me.grbJvtS.Controls.Add(Me.lblJvtQ)
        Me.grbJvtS.Controls.Add(Me.VtR)
        Me.grbJvtS.Controls.Add(Me.ThreshR)
        Me.grbJvtS.Controls.Add(Me.LocCntR)
        Me.grbJvtS.Controls.Add(Me.LocBerR)
        Me.grbJvtS.Controls.Add(Me.StatusR)
        Me.grbJvtS.Controls.Add(Me.OutputR)
        Me.grbJvtS.Controls.Add(Me.RcvR)
        Me.grbJvtS.Controls.Add(Me.PriorityR)
        Me.grbJvtS.Controls.Add(Me.lblJvtR)
        Me.grbJvtS.Controls.Add(Me.VtS)
        Me.grbJvtS.Controls.Add(Me.ThreshS)
        Me.grbJvtS.Controls.Add(Me.LocCntS)
        Me.grbJvtS.Controls.Add(Me.LocBerS)
        Me.grbJvtS.Controls.Add(Me.StatusS)
        Me.grbJvtS.Controls.Add(Me.OutputS)
        Me.grbJvtS.Controls.Add(Me.RcvS)
        Me.grbJvtS.Controls.Add(Me.PriorityS)
        Me.grbJvtS.Controls.Add(Me.lblJvtS)
        Me.grbJvtS.Controls.Add(Me.SoyS)
        Me.grbJvtS.Controls.Add(Me.SoyR)
        Me.grbJvtS.Controls.Add(Me.SoyQ)
        Me.grbJvtS.Controls.Add(Me.ForceQ)
        Me.grbJvtS.Controls.Add(Me.ForceR)
        Me.grbJvtS.Controls.Add(Me.ForceS)
        Me.grbJvtS.Controls.Add(Me.XmtS)
        Me.grbJvtS.Controls.Add(Me.XmtR)
        Me.grbJvtS.Controls.Add(Me.XmtQ)
        Me.grbJvtS.Controls.Add(Me.lblFarBer)
        Me.grbJvtS.Controls.Add(Me.lblRTest)
        Me.grbJvtS.Controls.Add(Me.lblSoy)
        Me.grbJvtS.Controls.Add(Me.lblJvtVt)
        Me.grbJvtS.Controls.Add(Me.lblForce)
        Me.grbJvtS.Controls.Add(Me.lblJvtSlot)
        Me.grbJvtS.Controls.Add(Me.lblThreshold)
        Me.grbJvtS.Controls.Add(Me.lblLocBer)
        Me.grbJvtS.Controls.Add(Me.lblStatus)
        Me.grbJvtS.Controls.Add(Me.lblOutput)
        Me.grbJvtS.Controls.Add(Me.lblXTest)
        Me.grbJvtS.Controls.Add(Me.lblPriority)
        Me.grbJvtS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grbJvtS.Location = New System.Drawing.Point(3, 0)
        Me.grbJvtS.Name = "grbJvtS"
        Me.grbJvtS.Size = New System.Drawing.Size(486, 283)
        Me.grbJvtS.TabIndex = 73
        Me.grbJvtS.TabStop = False
        Me.grbJvtS.Text = "Setup"
        '
        'SlotQ
        '
        Me.SlotQ.BackColor = System.Drawing.SystemColors.Window
        Me.SlotQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotQ.ForeColor = System.Drawing.Color.Black
        Me.SlotQ.FormatToType = valrevexComboBox.FormatType.None
        Me.SlotQ.ItemHeight = 13
        Me.SlotQ.Location = New System.Drawing.Point(366, 80)
        Me.SlotQ.MaxDropDownItems = 15
        Me.SlotQ.Name = "SlotQ"
        Me.SlotQ.Size = New System.Drawing.Size(94, 21)
        Me.SlotQ.TabIndex = 532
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
        Me.SlotR.Location = New System.Drawing.Point(245, 80)
        Me.SlotR.MaxDropDownItems = 15
        Me.SlotR.Name = "SlotR"
        Me.SlotR.Size = New System.Drawing.Size(94, 21)
        Me.SlotR.TabIndex = 531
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
        Me.SlotS.Location = New System.Drawing.Point(124, 80)
        Me.SlotS.MaxDropDownItems = 15
        Me.SlotS.Name = "SlotS"
        Me.SlotS.Size = New System.Drawing.Size(94, 21)
        Me.SlotS.TabIndex = 530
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
        Me.rstBerAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rstBerAll.ForeColor = System.Drawing.Color.Black
        Me.rstBerAll.Location = New System.Drawing.Point(207, 261)
        Me.rstBerAll.Name = "rstBerAll"
        Me.rstBerAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rstBerAll.Size = New System.Drawing.Size(168, 18)
        Me.rstBerAll.TabIndex = 526
        Me.rstBerAll.Text = "Clear CV Counts"
        Me.rstBerAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rstBerAll.valrevexDisableBackColor = True
        Me.rstBerAll.valrevexDisableText = False
        Me.rstBerAll.valrevexDpName = "rstBip2All"
        Me.rstBerAll.valrevexGrpIndex = 1
        Me.rstBerAll.Visible = True
        '
        'FarCntQ
        '
        Me.FarCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntQ.ForeColor = System.Drawing.Color.Black
        Me.FarCntQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarCntQ.Location = New System.Drawing.Point(421, 240)
        Me.FarCntQ.Name = "FarCntQ"
        Me.FarCntQ.Size = New System.Drawing.Size(39, 18)
        Me.FarCntQ.TabIndex = 352
        Me.FarCntQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntQ.valrevexDisableBackColor = False
        Me.FarCntQ.valrevexDisableText = False
        Me.FarCntQ.valrevexDpArrayIndex = 2
        Me.FarCntQ.valrevexDpName = "Bip2FebeCount"
        Me.FarCntQ.valrevexGrpIndex = 1
        '
        'FarBerQ
        '
        Me.FarBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerQ.ForeColor = System.Drawing.Color.Black
        Me.FarBerQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerQ.Location = New System.Drawing.Point(366, 240)
        Me.FarBerQ.Name = "FarBerQ"
        Me.FarBerQ.Size = New System.Drawing.Size(55, 18)
        Me.FarBerQ.TabIndex = 351
        Me.FarBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerQ.valrevexDisableBackColor = False
        Me.FarBerQ.valrevexDisableText = False
        Me.FarBerQ.valrevexDpArrayIndex = 2
        Me.FarBerQ.valrevexDpName = "Bip2Feber"
        Me.FarBerQ.valrevexGrpIndex = 1
        '
        'FarCntR
        '
        Me.FarCntR.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntR.ForeColor = System.Drawing.Color.Black
        Me.FarCntR.FormatToType = valrevexLabel.FormatType.None
        Me.FarCntR.Location = New System.Drawing.Point(300, 240)
        Me.FarCntR.Name = "FarCntR"
        Me.FarCntR.Size = New System.Drawing.Size(39, 18)
        Me.FarCntR.TabIndex = 350
        Me.FarCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntR.valrevexDisableBackColor = False
        Me.FarCntR.valrevexDisableText = False
        Me.FarCntR.valrevexDpArrayIndex = 1
        Me.FarCntR.valrevexDpName = "Bip2FebeCount"
        Me.FarCntR.valrevexGrpIndex = 1
        '
        'FarBerR
        '
        Me.FarBerR.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR.ForeColor = System.Drawing.Color.Black
        Me.FarBerR.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerR.Location = New System.Drawing.Point(245, 240)
        Me.FarBerR.Name = "FarBerR"
        Me.FarBerR.Size = New System.Drawing.Size(55, 18)
        Me.FarBerR.TabIndex = 349
        Me.FarBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR.valrevexDisableBackColor = False
        Me.FarBerR.valrevexDisableText = False
        Me.FarBerR.valrevexDpArrayIndex = 1
        Me.FarBerR.valrevexDpName = "Bip2Feber"
        Me.FarBerR.valrevexGrpIndex = 1
        '
        'FarCntS
        '
        Me.FarCntS.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntS.ForeColor = System.Drawing.Color.Black
        Me.FarCntS.FormatToType = valrevexLabel.FormatType.None
        Me.FarCntS.Location = New System.Drawing.Point(179, 240)
        Me.FarCntS.Name = "FarCntS"
        Me.FarCntS.Size = New System.Drawing.Size(39, 18)
        Me.FarCntS.TabIndex = 348
        Me.FarCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntS.valrevexDisableBackColor = False
        Me.FarCntS.valrevexDisableText = False
        Me.FarCntS.valrevexDpName = "Bip2FebeCount"
        Me.FarCntS.valrevexGrpIndex = 1
        '
        'FarBerS
        '
        Me.FarBerS.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerS.ForeColor = System.Drawing.Color.Black
        Me.FarBerS.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerS.Location = New System.Drawing.Point(124, 240)
        Me.FarBerS.Name = "FarBerS"
        Me.FarBerS.Size = New System.Drawing.Size(55, 18)
        Me.FarBerS.TabIndex = 347
        Me.FarBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerS.valrevexDisableBackColor = False
        Me.FarBerS.valrevexDisableText = False
        Me.FarBerS.valrevexDpName = "Bip2Feber"
        Me.FarBerS.valrevexGrpIndex = 1
        '
        'lblFarBer
        '
        Me.lblFarBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBer.Location = New System.Drawing.Point(6, 240)
        Me.lblFarBer.Name = "lblFarBer"
        Me.lblFarBer.Size = New System.Drawing.Size(122, 18)
        Me.lblFarBer.TabIndex = 346
        Me.lblFarBer.Text = "Far BER/Count"
        Me.lblFarBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarBer.valrevexDpName = "Bip2Feber"
        Me.lblFarBer.valrevexGrpIndex = 1
        '
        'lblRTest
        '
        Me.lblRTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTest.Location = New System.Drawing.Point(6, 181)
        Me.lblRTest.Name = "lblRTest"
        Me.lblRTest.Size = New System.Drawing.Size(122, 18)
        Me.lblRTest.TabIndex = 345
        Me.lblRTest.Text = "Rcv Test Byte"
        Me.lblRTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRTest.valrevexDpName = "JvtRcvByte"
        Me.lblRTest.valrevexGrpIndex = 1
        '
        'lblSoy
        '
        Me.lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoy.Location = New System.Drawing.Point(6, 120)
        Me.lblSoy.Name = "lblSoy"
        Me.lblSoy.Size = New System.Drawing.Size(122, 21)
        Me.lblSoy.TabIndex = 341
        Me.lblSoy.Text = "Switch on RDI"
        Me.lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoy.valrevexDpName = "JvtSOY"
        Me.lblSoy.valrevexGrpIndex = 1
        '
        'lblJvtVt
        '
        Me.lblJvtVt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtVt.Location = New System.Drawing.Point(6, 61)
        Me.lblJvtVt.Name = "lblJvtVt"
        Me.lblJvtVt.Size = New System.Drawing.Size(122, 18)
        Me.lblJvtVt.TabIndex = 340
        Me.lblJvtVt.Text = "VT#"
        Me.lblJvtVt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJvtVt.valrevexDpName = "JvtVt"
        Me.lblJvtVt.valrevexGrpIndex = 1
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(6, 140)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(122, 21)
        Me.lblForce.TabIndex = 320
        Me.lblForce.Text = "Force Off-line"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce.valrevexDpName = "JvtForce"
        Me.lblForce.valrevexGrpIndex = 1
        '
        'VtQ
        '
        Me.VtQ.BackColor = System.Drawing.SystemColors.Control
        Me.VtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtQ.ForeColor = System.Drawing.Color.Black
        Me.VtQ.FormatToType = valrevexLabel.FormatType.None
        Me.VtQ.Location = New System.Drawing.Point(366, 61)
        Me.VtQ.Name = "VtQ"
        Me.VtQ.Size = New System.Drawing.Size(94, 18)
        Me.VtQ.TabIndex = 313
        Me.VtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtQ.valrevexDisableBackColor = False
        Me.VtQ.valrevexDisableText = False
        Me.VtQ.valrevexDpArrayIndex = 2
        Me.VtQ.valrevexDpName = "JvtVt"
        Me.VtQ.valrevexGrpIndex = 1
        '
        'ThreshQ
        '
        Me.ThreshQ.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshQ.ForeColor = System.Drawing.Color.Black
        Me.ThreshQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshQ.ItemHeight = 13
        Me.ThreshQ.Location = New System.Drawing.Point(366, 218)
        Me.ThreshQ.MaxDropDownItems = 15
        Me.ThreshQ.Name = "ThreshQ"
        Me.ThreshQ.Size = New System.Drawing.Size(94, 21)
        Me.ThreshQ.TabIndex = 309
        Me.ThreshQ.valrevexDisableText = False
        Me.ThreshQ.valrevexDpAdditionalValue = "-"
        Me.ThreshQ.valrevexDpArrayIndex = 2
        Me.ThreshQ.valrevexDpMax = 0
        Me.ThreshQ.valrevexDpMin = 0
        Me.ThreshQ.valrevexDpName = "Bip2Threshold"
        Me.ThreshQ.valrevexGrpIndex = 1
        '
        'LocCntQ
        '
        Me.LocCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntQ.ForeColor = System.Drawing.Color.Black
        Me.LocCntQ.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntQ.Location = New System.Drawing.Point(421, 199)
        Me.LocCntQ.Name = "LocCntQ"
        Me.LocCntQ.Size = New System.Drawing.Size(39, 18)
        Me.LocCntQ.TabIndex = 308
        Me.LocCntQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntQ.valrevexDisableBackColor = False
        Me.LocCntQ.valrevexDisableText = False
        Me.LocCntQ.valrevexDpArrayIndex = 2
        Me.LocCntQ.valrevexDpName = "Bip2Count"
        Me.LocCntQ.valrevexGrpIndex = 1
        '
        'LocBerQ
        '
        Me.LocBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerQ.ForeColor = System.Drawing.Color.Black
        Me.LocBerQ.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerQ.Location = New System.Drawing.Point(366, 199)
        Me.LocBerQ.Name = "LocBerQ"
        Me.LocBerQ.Size = New System.Drawing.Size(55, 18)
        Me.LocBerQ.TabIndex = 307
        Me.LocBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerQ.valrevexDisableBackColor = False
        Me.LocBerQ.valrevexDisableText = False
        Me.LocBerQ.valrevexDpArrayIndex = 2
        Me.LocBerQ.valrevexDpName = "Bip2Ber"
        Me.LocBerQ.valrevexGrpIndex = 1
        '
        'StatusQ
        '
        Me.StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusQ.ForeColor = System.Drawing.Color.Black
        Me.StatusQ.FormatToType = valrevexLabel.FormatType.None
        Me.StatusQ.Location = New System.Drawing.Point(366, 25)
        Me.StatusQ.Name = "StatusQ"
        Me.StatusQ.Size = New System.Drawing.Size(94, 18)
        Me.StatusQ.TabIndex = 306
        Me.StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusQ.valrevexDisableBackColor = False
        Me.StatusQ.valrevexDisableText = False
        Me.StatusQ.valrevexDpArrayIndex = 2
        Me.StatusQ.valrevexDpName = "JvtStatus"
        Me.StatusQ.valrevexGrpIndex = 1
        '
        'OutputQ
        '
        Me.OutputQ.BackColor = System.Drawing.SystemColors.Control
        Me.OutputQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputQ.ForeColor = System.Drawing.Color.Black
        Me.OutputQ.FormatToType = valrevexLabel.FormatType.None
        Me.OutputQ.Location = New System.Drawing.Point(366, 43)
        Me.OutputQ.Name = "OutputQ"
        Me.OutputQ.Size = New System.Drawing.Size(94, 18)
        Me.OutputQ.TabIndex = 305
        Me.OutputQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputQ.valrevexDisableBackColor = False
        Me.OutputQ.valrevexDisableText = False
        Me.OutputQ.valrevexDpArrayIndex = 2
        Me.OutputQ.valrevexDpName = "JvtOnline"
        Me.OutputQ.valrevexGrpIndex = 1
        '
        'RcvQ
        '
        Me.RcvQ.BackColor = System.Drawing.SystemColors.Control
        Me.RcvQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvQ.ForeColor = System.Drawing.Color.Black
        Me.RcvQ.FormatToType = valrevexLabel.FormatType.None
        Me.RcvQ.Location = New System.Drawing.Point(366, 181)
        Me.RcvQ.Name = "RcvQ"
        Me.RcvQ.Size = New System.Drawing.Size(94, 18)
        Me.RcvQ.TabIndex = 303
        Me.RcvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvQ.valrevexDisableBackColor = False
        Me.RcvQ.valrevexDisableText = False
        Me.RcvQ.valrevexDpName = "JvtRcvByteQ"
        Me.RcvQ.valrevexGrpIndex = 1
        '
        'PriorityQ
        '
        Me.PriorityQ.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityQ.ForeColor = System.Drawing.Color.Black
        Me.PriorityQ.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityQ.ItemHeight = 13
        Me.PriorityQ.Location = New System.Drawing.Point(366, 100)
        Me.PriorityQ.MaxDropDownItems = 15
        Me.PriorityQ.Name = "PriorityQ"
        Me.PriorityQ.Size = New System.Drawing.Size(94, 21)
        Me.PriorityQ.TabIndex = 301
        Me.PriorityQ.valrevexDisableText = False
        Me.PriorityQ.valrevexDpAdditionalValue = ""
        Me.PriorityQ.valrevexDpArrayIndex = 2
        Me.PriorityQ.valrevexDpMax = 0
        Me.PriorityQ.valrevexDpMin = 0
        Me.PriorityQ.valrevexDpName = "JvtPriority"
        Me.PriorityQ.valrevexGrpIndex = 1
        '
        'lblJvtQ
        '
        Me.lblJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtQ.Location = New System.Drawing.Point(366, 11)
        Me.lblJvtQ.Name = "lblJvtQ"
        Me.lblJvtQ.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtQ.TabIndex = 300
        Me.lblJvtQ.Text = "JVT-Q"
        Me.lblJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtR
        '
        Me.VtR.BackColor = System.Drawing.SystemColors.Control
        Me.VtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtR.ForeColor = System.Drawing.Color.Black
        Me.VtR.FormatToType = valrevexLabel.FormatType.None
        Me.VtR.Location = New System.Drawing.Point(245, 61)
        Me.VtR.Name = "VtR"
        Me.VtR.Size = New System.Drawing.Size(94, 18)
        Me.VtR.TabIndex = 297
        Me.VtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtR.valrevexDisableBackColor = False
        Me.VtR.valrevexDisableText = False
        Me.VtR.valrevexDpArrayIndex = 1
        Me.VtR.valrevexDpName = "JvtVt"
        Me.VtR.valrevexGrpIndex = 1
        '
        'ThreshR
        '
        Me.ThreshR.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshR.ForeColor = System.Drawing.Color.Black
        Me.ThreshR.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshR.ItemHeight = 13
        Me.ThreshR.Location = New System.Drawing.Point(245, 218)
        Me.ThreshR.MaxDropDownItems = 15
        Me.ThreshR.Name = "ThreshR"
        Me.ThreshR.Size = New System.Drawing.Size(94, 21)
        Me.ThreshR.TabIndex = 293
        Me.ThreshR.valrevexDisableText = False
        Me.ThreshR.valrevexDpAdditionalValue = "-"
        Me.ThreshR.valrevexDpArrayIndex = 1
        Me.ThreshR.valrevexDpMax = 0
        Me.ThreshR.valrevexDpMin = 0
        Me.ThreshR.valrevexDpName = "Bip2Threshold"
        Me.ThreshR.valrevexGrpIndex = 1
        '
        'LocCntR
        '
        Me.LocCntR.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntR.ForeColor = System.Drawing.Color.Black
        Me.LocCntR.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntR.Location = New System.Drawing.Point(300, 199)
        Me.LocCntR.Name = "LocCntR"
        Me.LocCntR.Size = New System.Drawing.Size(39, 18)
        Me.LocCntR.TabIndex = 292
        Me.LocCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntR.valrevexDisableBackColor = False
        Me.LocCntR.valrevexDisableText = False
        Me.LocCntR.valrevexDpArrayIndex = 1
        Me.LocCntR.valrevexDpName = "Bip2Count"
        Me.LocCntR.valrevexGrpIndex = 1
        '
        'LocBerR
        '
        Me.LocBerR.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR.ForeColor = System.Drawing.Color.Black
        Me.LocBerR.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerR.Location = New System.Drawing.Point(245, 199)
        Me.LocBerR.Name = "LocBerR"
        Me.LocBerR.Size = New System.Drawing.Size(55, 18)
        Me.LocBerR.TabIndex = 291
        Me.LocBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR.valrevexDisableBackColor = False
        Me.LocBerR.valrevexDisableText = False
        Me.LocBerR.valrevexDpArrayIndex = 1
        Me.LocBerR.valrevexDpName = "Bip2Ber"
        Me.LocBerR.valrevexGrpIndex = 1
        '
        'StatusR
        '
        Me.StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusR.ForeColor = System.Drawing.Color.Black
        Me.StatusR.FormatToType = valrevexLabel.FormatType.None
        Me.StatusR.Location = New System.Drawing.Point(245, 25)
        Me.StatusR.Name = "StatusR"
        Me.StatusR.Size = New System.Drawing.Size(94, 18)
        Me.StatusR.TabIndex = 290
        Me.StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusR.valrevexDisableBackColor = False
        Me.StatusR.valrevexDisableText = False
        Me.StatusR.valrevexDpArrayIndex = 1
        Me.StatusR.valrevexDpName = "JvtStatus"
        Me.StatusR.valrevexGrpIndex = 1
        '
        'OutputR
        '
        Me.OutputR.BackColor = System.Drawing.SystemColors.Control
        Me.OutputR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputR.ForeColor = System.Drawing.Color.Black
        Me.OutputR.FormatToType = valrevexLabel.FormatType.None
        Me.OutputR.Location = New System.Drawing.Point(245, 43)
        Me.OutputR.Name = "OutputR"
        Me.OutputR.Size = New System.Drawing.Size(94, 18)
        Me.OutputR.TabIndex = 289
        Me.OutputR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputR.valrevexDisableBackColor = False
        Me.OutputR.valrevexDisableText = False
        Me.OutputR.valrevexDpArrayIndex = 1
        Me.OutputR.valrevexDpName = "JvtOnline"
        Me.OutputR.valrevexGrpIndex = 1
        '
        'RcvR
        '
        Me.RcvR.BackColor = System.Drawing.SystemColors.Control
        Me.RcvR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvR.ForeColor = System.Drawing.Color.Black
        Me.RcvR.FormatToType = valrevexLabel.FormatType.None
        Me.RcvR.Location = New System.Drawing.Point(245, 181)
        Me.RcvR.Name = "RcvR"
        Me.RcvR.Size = New System.Drawing.Size(94, 18)
        Me.RcvR.TabIndex = 287
        Me.RcvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvR.valrevexDisableBackColor = False
        Me.RcvR.valrevexDisableText = False
        Me.RcvR.valrevexDpName = "JvtRcvByteR"
        Me.RcvR.valrevexGrpIndex = 1
        '
        'PriorityR
        '
        Me.PriorityR.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityR.ForeColor = System.Drawing.Color.Black
        Me.PriorityR.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityR.ItemHeight = 13
        Me.PriorityR.Location = New System.Drawing.Point(245, 100)
        Me.PriorityR.MaxDropDownItems = 15
        Me.PriorityR.Name = "PriorityR"
        Me.PriorityR.Size = New System.Drawing.Size(94, 21)
        Me.PriorityR.TabIndex = 285
        Me.PriorityR.valrevexDisableText = False
        Me.PriorityR.valrevexDpAdditionalValue = ""
        Me.PriorityR.valrevexDpArrayIndex = 1
        Me.PriorityR.valrevexDpMax = 0
        Me.PriorityR.valrevexDpMin = 0
        Me.PriorityR.valrevexDpName = "JvtPriority"
        Me.PriorityR.valrevexGrpIndex = 1
        '
        'lblJvtR
        '
        Me.lblJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtR.Location = New System.Drawing.Point(245, 11)
        Me.lblJvtR.Name = "lblJvtR"
        Me.lblJvtR.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtR.TabIndex = 284
        Me.lblJvtR.Text = "JVT-R"
        Me.lblJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtS
        '
        Me.VtS.BackColor = System.Drawing.SystemColors.Control
        Me.VtS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtS.ForeColor = System.Drawing.Color.Black
        Me.VtS.FormatToType = valrevexLabel.FormatType.None
        Me.VtS.Location = New System.Drawing.Point(124, 61)
        Me.VtS.Name = "VtS"
        Me.VtS.Size = New System.Drawing.Size(94, 18)
        Me.VtS.TabIndex = 274
        Me.VtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtS.valrevexDisableBackColor = False
        Me.VtS.valrevexDisableText = False
        Me.VtS.valrevexDpName = "JvtVt"
        Me.VtS.valrevexGrpIndex = 1
        '
        'lblJvtSlot
        '
        Me.lblJvtSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtSlot.Location = New System.Drawing.Point(6, 80)
        Me.lblJvtSlot.Name = "lblJvtSlot"
        Me.lblJvtSlot.Size = New System.Drawing.Size(122, 21)
        Me.lblJvtSlot.TabIndex = 273
        Me.lblJvtSlot.Text = "JIFport Slot"
        Me.lblJvtSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJvtSlot.valrevexDpName = "JvtSlot"
        Me.lblJvtSlot.valrevexGrpIndex = 1
        '
        'ThreshS
        '
        Me.ThreshS.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshS.ForeColor = System.Drawing.Color.Black
        Me.ThreshS.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshS.ItemHeight = 13
        Me.ThreshS.Location = New System.Drawing.Point(124, 218)
        Me.ThreshS.MaxDropDownItems = 15
        Me.ThreshS.Name = "ThreshS"
        Me.ThreshS.Size = New System.Drawing.Size(94, 21)
        Me.ThreshS.TabIndex = 266
        Me.ThreshS.valrevexDisableText = False
        Me.ThreshS.valrevexDpAdditionalValue = "-"
        Me.ThreshS.valrevexDpMax = 0
        Me.ThreshS.valrevexDpMin = 0
        Me.ThreshS.valrevexDpName = "Bip2Threshold"
        Me.ThreshS.valrevexGrpIndex = 1
        '
        'LocCntS
        '
        Me.LocCntS.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntS.ForeColor = System.Drawing.Color.Black
        Me.LocCntS.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntS.Location = New System.Drawing.Point(179, 199)
        Me.LocCntS.Name = "LocCntS"
        Me.LocCntS.Size = New System.Drawing.Size(39, 18)
        Me.LocCntS.TabIndex = 265
        Me.LocCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntS.valrevexDisableBackColor = False
        Me.LocCntS.valrevexDisableText = False
        Me.LocCntS.valrevexDpName = "Bip2Count"
        Me.LocCntS.valrevexGrpIndex = 1
        '
        'LocBerS
        '
        Me.LocBerS.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerS.ForeColor = System.Drawing.Color.Black
        Me.LocBerS.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerS.Location = New System.Drawing.Point(124, 199)
        Me.LocBerS.Name = "LocBerS"
        Me.LocBerS.Size = New System.Drawing.Size(55, 18)
        Me.LocBerS.TabIndex = 264
        Me.LocBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerS.valrevexDisableBackColor = False
        Me.LocBerS.valrevexDisableText = False
        Me.LocBerS.valrevexDpName = "Bip2Ber"
        Me.LocBerS.valrevexGrpIndex = 1
        '
        'StatusS
        '
        Me.StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusS.ForeColor = System.Drawing.Color.Black
        Me.StatusS.FormatToType = valrevexLabel.FormatType.None
        Me.StatusS.Location = New System.Drawing.Point(124, 25)
        Me.StatusS.Name = "StatusS"
        Me.StatusS.Size = New System.Drawing.Size(94, 18)
        Me.StatusS.TabIndex = 263
        Me.StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusS.valrevexDisableBackColor = False
        Me.StatusS.valrevexDisableText = False
        Me.StatusS.valrevexDpName = "JvtStatus"
        Me.StatusS.valrevexGrpIndex = 1
        '
        'OutputS
        '
        Me.OutputS.BackColor = System.Drawing.SystemColors.Control
        Me.OutputS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputS.ForeColor = System.Drawing.Color.Black
        Me.OutputS.FormatToType = valrevexLabel.FormatType.None
        Me.OutputS.Location = New System.Drawing.Point(124, 43)
        Me.OutputS.Name = "OutputS"
        Me.OutputS.Size = New System.Drawing.Size(94, 18)
        Me.OutputS.TabIndex = 262
        Me.OutputS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputS.valrevexDisableBackColor = False
        Me.OutputS.valrevexDisableText = False
        Me.OutputS.valrevexDpName = "JvtOnline"
        Me.OutputS.valrevexGrpIndex = 1
        '
        'RcvS
        '
        Me.RcvS.BackColor = System.Drawing.SystemColors.Control
        Me.RcvS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvS.ForeColor = System.Drawing.Color.Black
        Me.RcvS.FormatToType = valrevexLabel.FormatType.None
        Me.RcvS.Location = New System.Drawing.Point(124, 181)
        Me.RcvS.Name = "RcvS"
        Me.RcvS.Size = New System.Drawing.Size(94, 18)
        Me.RcvS.TabIndex = 260
        Me.RcvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvS.valrevexDisableBackColor = False
        Me.RcvS.valrevexDisableText = False
        Me.RcvS.valrevexDpName = "JvtRcvByteS"
        Me.RcvS.valrevexGrpIndex = 1
        '
        'PriorityS
        '
        Me.PriorityS.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityS.ForeColor = System.Drawing.Color.Black
        Me.PriorityS.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityS.ItemHeight = 13
        Me.PriorityS.Location = New System.Drawing.Point(124, 100)
        Me.PriorityS.MaxDropDownItems = 15
        Me.PriorityS.Name = "PriorityS"
        Me.PriorityS.Size = New System.Drawing.Size(94, 21)
        Me.PriorityS.TabIndex = 257
        Me.PriorityS.valrevexDisableText = False
        Me.PriorityS.valrevexDpAdditionalValue = ""
        Me.PriorityS.valrevexDpMax = 0
        Me.PriorityS.valrevexDpMin = 0
        Me.PriorityS.valrevexDpName = "JvtPriority"
        Me.PriorityS.valrevexGrpIndex = 1
        '
        'lblThreshold
        '
        Me.lblThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThreshold.Location = New System.Drawing.Point(6, 218)
        Me.lblThreshold.Name = "lblThreshold"
        Me.lblThreshold.Size = New System.Drawing.Size(122, 21)
        Me.lblThreshold.TabIndex = 254
        Me.lblThreshold.Text = "BER Alarm @"
        Me.lblThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThreshold.valrevexDpName = "Bip2Threshold"
        Me.lblThreshold.valrevexGrpIndex = 1
        '
        'lblLocBer
        '
        Me.lblLocBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocBer.Location = New System.Drawing.Point(6, 199)
        Me.lblLocBer.Name = "lblLocBer"
        Me.lblLocBer.Size = New System.Drawing.Size(122, 18)
        Me.lblLocBer.TabIndex = 253
        Me.lblLocBer.Text = "BER/CV Count"
        Me.lblLocBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocBer.valrevexDpName = "Bip2Ber"
        Me.lblLocBer.valrevexGrpIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 25)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(122, 18)
        Me.lblStatus.TabIndex = 252
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.valrevexDpName = "JvtStatus"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        'lblOutput
        '
        Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(6, 43)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(122, 18)
        Me.lblOutput.TabIndex = 251
        Me.lblOutput.Text = "Output"
        Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutput.valrevexDpName = "JvtOnline"
        Me.lblOutput.valrevexGrpIndex = 1
        '
        'lblXTest
        '
        Me.lblXTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTest.Location = New System.Drawing.Point(6, 160)
        Me.lblXTest.Name = "lblXTest"
        Me.lblXTest.Size = New System.Drawing.Size(122, 21)
        Me.lblXTest.TabIndex = 250
        Me.lblXTest.Text = "Xmt Test Byte"
        Me.lblXTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXTest.valrevexDpName = "JvtXmtByteS"
        Me.lblXTest.valrevexGrpIndex = 1
        '
        'lblJvtS
        '
        Me.lblJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtS.Location = New System.Drawing.Point(124, 11)
        Me.lblJvtS.Name = "lblJvtS"
        Me.lblJvtS.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtS.TabIndex = 249
        Me.lblJvtS.Text = "JVT-S"
        Me.lblJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(6, 100)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(122, 21)
        Me.lblPriority.TabIndex = 248
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPriority.valrevexDpName = "JvtPriority"
        Me.lblPriority.valrevexGrpIndex = 1
        '
        'SoyS
        '
        Me.SoyS.BackColor = System.Drawing.SystemColors.Window
        Me.SoyS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyS.ForeColor = System.Drawing.Color.Black
        Me.SoyS.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyS.ItemHeight = 13
        Me.SoyS.Location = New System.Drawing.Point(124, 120)
        Me.SoyS.MaxDropDownItems = 15
        Me.SoyS.Name = "SoyS"
        Me.SoyS.Size = New System.Drawing.Size(94, 21)
        Me.SoyS.TabIndex = 342
        Me.SoyS.valrevexDisableText = False
        Me.SoyS.valrevexDpAdditionalValue = ""
        Me.SoyS.valrevexDpMax = 0
        Me.SoyS.valrevexDpMin = 0
        Me.SoyS.valrevexDpName = "JvtSOY"
        Me.SoyS.valrevexGrpIndex = 1
        '
        'SoyR
        '
        Me.SoyR.BackColor = System.Drawing.SystemColors.Window
        Me.SoyR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyR.ForeColor = System.Drawing.Color.Black
        Me.SoyR.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyR.ItemHeight = 13
        Me.SoyR.Location = New System.Drawing.Point(245, 120)
        Me.SoyR.MaxDropDownItems = 15
        Me.SoyR.Name = "SoyR"
        Me.SoyR.Size = New System.Drawing.Size(94, 21)
        Me.SoyR.TabIndex = 343
        Me.SoyR.valrevexDisableText = False
        Me.SoyR.valrevexDpAdditionalValue = ""
        Me.SoyR.valrevexDpArrayIndex = 1
        Me.SoyR.valrevexDpMax = 0
        Me.SoyR.valrevexDpMin = 0
        Me.SoyR.valrevexDpName = "JvtSOY"
        Me.SoyR.valrevexGrpIndex = 1
        '
        'SoyQ
        '
        Me.SoyQ.BackColor = System.Drawing.SystemColors.Window
        Me.SoyQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyQ.ForeColor = System.Drawing.Color.Black
        Me.SoyQ.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyQ.ItemHeight = 13
        Me.SoyQ.Location = New System.Drawing.Point(366, 120)
        Me.SoyQ.MaxDropDownItems = 15
        Me.SoyQ.Name = "SoyQ"
        Me.SoyQ.Size = New System.Drawing.Size(94, 21)
        Me.SoyQ.TabIndex = 344
        Me.SoyQ.valrevexDisableText = False
        Me.SoyQ.valrevexDpAdditionalValue = ""
        Me.SoyQ.valrevexDpArrayIndex = 2
        Me.SoyQ.valrevexDpMax = 0
        Me.SoyQ.valrevexDpMin = 0
        Me.SoyQ.valrevexDpName = "JvtSOY"
        Me.SoyQ.valrevexGrpIndex = 1
        '
        'ForceQ
        '
        Me.ForceQ.BackColor = System.Drawing.SystemColors.Window
        Me.ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceQ.ForeColor = System.Drawing.Color.Black
        Me.ForceQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceQ.ItemHeight = 13
        Me.ForceQ.Location = New System.Drawing.Point(366, 140)
        Me.ForceQ.MaxDropDownItems = 15
        Me.ForceQ.Name = "ForceQ"
        Me.ForceQ.Size = New System.Drawing.Size(94, 21)
        Me.ForceQ.TabIndex = 319
        Me.ForceQ.valrevexDisableText = False
        Me.ForceQ.valrevexDpAdditionalValue = "-"
        Me.ForceQ.valrevexDpArrayIndex = 2
        Me.ForceQ.valrevexDpMax = 0
        Me.ForceQ.valrevexDpMin = 0
        Me.ForceQ.valrevexDpName = "JvtForce"
        Me.ForceQ.valrevexGrpIndex = 1
        '
        'ForceR
        '
        Me.ForceR.BackColor = System.Drawing.SystemColors.Window
        Me.ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceR.ForeColor = System.Drawing.Color.Black
        Me.ForceR.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceR.ItemHeight = 13
        Me.ForceR.Location = New System.Drawing.Point(245, 140)
        Me.ForceR.MaxDropDownItems = 15
        Me.ForceR.Name = "ForceR"
        Me.ForceR.Size = New System.Drawing.Size(94, 21)
        Me.ForceR.TabIndex = 318
        Me.ForceR.valrevexDisableText = False
        Me.ForceR.valrevexDpAdditionalValue = "-"
        Me.ForceR.valrevexDpArrayIndex = 1
        Me.ForceR.valrevexDpMax = 0
        Me.ForceR.valrevexDpMin = 0
        Me.ForceR.valrevexDpName = "JvtForce"
        Me.ForceR.valrevexGrpIndex = 1
        '
        'ForceS
        '
        Me.ForceS.BackColor = System.Drawing.SystemColors.Window
        Me.ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceS.ForeColor = System.Drawing.Color.Black
        Me.ForceS.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceS.ItemHeight = 13
        Me.ForceS.Location = New System.Drawing.Point(124, 140)
        Me.ForceS.MaxDropDownItems = 15
        Me.ForceS.Name = "ForceS"
        Me.ForceS.Size = New System.Drawing.Size(94, 21)
        Me.ForceS.TabIndex = 317
        Me.ForceS.valrevexDisableText = False
        Me.ForceS.valrevexDpAdditionalValue = "-"
        Me.ForceS.valrevexDpMax = 0
        Me.ForceS.valrevexDpMin = 0
        Me.ForceS.valrevexDpName = "JvtForce"
        Me.ForceS.valrevexGrpIndex = 1
        '
        'XmtS
        '
        Me.XmtS.BackColor = System.Drawing.SystemColors.Window
        Me.XmtS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtS.ForeColor = System.Drawing.Color.Black
        Me.XmtS.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtS.ItemHeight = 13
        Me.XmtS.Location = New System.Drawing.Point(124, 160)
        Me.XmtS.MaxDropDownItems = 20
        Me.XmtS.Name = "XmtS"
        Me.XmtS.Size = New System.Drawing.Size(94, 21)
        Me.XmtS.TabIndex = 520
        Me.XmtS.valrevexDisableText = False
        Me.XmtS.valrevexDpAdditionalValue = Nothing
        Me.XmtS.valrevexDpMax = 0
        Me.XmtS.valrevexDpMin = 0
        Me.XmtS.valrevexDpName = "JvtXmtByte"
        Me.XmtS.valrevexGrpIndex = 1
        '
        'XmtR
        '
        Me.XmtR.BackColor = System.Drawing.SystemColors.Window
        Me.XmtR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtR.ForeColor = System.Drawing.Color.Black
        Me.XmtR.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtR.ItemHeight = 13
        Me.XmtR.Location = New System.Drawing.Point(245, 160)
        Me.XmtR.MaxDropDownItems = 20
        Me.XmtR.Name = "XmtR"
        Me.XmtR.Size = New System.Drawing.Size(94, 21)
        Me.XmtR.TabIndex = 521
        Me.XmtR.valrevexDisableText = False
        Me.XmtR.valrevexDpAdditionalValue = Nothing
        Me.XmtR.valrevexDpArrayIndex = 1
        Me.XmtR.valrevexDpMax = 0
        Me.XmtR.valrevexDpMin = 0
        Me.XmtR.valrevexDpName = "JvtXmtByte"
        Me.XmtR.valrevexGrpIndex = 1
        '
        'XmtQ
        '
        Me.XmtQ.BackColor = System.Drawing.SystemColors.Window
        Me.XmtQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtQ.ForeColor = System.Drawing.Color.Black
        Me.XmtQ.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtQ.ItemHeight = 13
        Me.XmtQ.Location = New System.Drawing.Point(366, 160)
        Me.XmtQ.MaxDropDownItems = 20
        Me.XmtQ.Name = "XmtQ"
        Me.XmtQ.Size = New System.Drawing.Size(94, 21)
        Me.XmtQ.TabIndex = 522
        Me.XmtQ.valrevexDisableText = False
        Me.XmtQ.valrevexDpAdditionalValue = Nothing
        Me.XmtQ.valrevexDpArrayIndex = 2
        Me.XmtQ.valrevexDpMax = 0
        Me.XmtQ.valrevexDpMin = 0
        Me.XmtQ.valrevexDpName = "JvtXmtByte"
        Me.XmtQ.valrevexGrpIndex = 1
        '
        'TabDS1Status
        '
        Me.TabDS1Status.Controls.Add(Me.grbInputMon)
        Me.TabDS1Status.Controls.Add(Me.grbDs1Test)
        Me.TabDS1Status.Controls.Add(Me.grbDs1Setup)
        Me.TabDS1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDS1Status.Location = New System.Drawing.Point(4, 23)
        Me.TabDS1Status.Name = "TabDS1Status"
        Me.TabDS1Status.Size = New System.Drawing.Size(493, 369)
        Me.TabDS1Status.TabIndex = 2
        Me.TabDS1Status.Text = "DS1"
        Me.TabDS1Status.ToolTipText = "DS1 circuit Information"
        Me.TabDS1Status.Visible = False
        '
        'grbInputMon
        '
        Me.grbInputMon.Controls.Add(Me.Ds1AlmEnableQ)
        Me.grbInputMon.Controls.Add(Me.Ds1AlmEnableR)
        Me.grbInputMon.Controls.Add(Me.Ds1AlmEnableS)
        Me.grbInputMon.Controls.Add(Me.ClrBpvQ)
        Me.grbInputMon.Controls.Add(Me.BpvQ)
        Me.grbInputMon.Controls.Add(Me.Ds1StatusQ)
        Me.grbInputMon.Controls.Add(Me.clrBpvR)
        Me.grbInputMon.Controls.Add(Me.BpvR)
        Me.grbInputMon.Controls.Add(Me.DS1StatusR)
        Me.grbInputMon.Controls.Add(Me.clrBpvAll)
        Me.grbInputMon.Controls.Add(Me.clrBpvS)
        Me.grbInputMon.Controls.Add(Me.BpvS)
        Me.grbInputMon.Controls.Add(Me.DS1StatusS)
        Me.grbInputMon.Controls.Add(Me.lblBpvCount)
        Me.grbInputMon.Controls.Add(Me.lblLosStatus)
        Me.grbInputMon.Controls.Add(Me.lblDs1AlmEnable)
        Me.grbInputMon.Controls.Add(Me.Label4)
        Me.grbInputMon.Controls.Add(Me.Label5)
        Me.grbInputMon.Controls.Add(Me.Label6)
        Me.grbInputMon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInputMon.Location = New System.Drawing.Point(3, 157)
        Me.grbInputMon.Name = "grbInputMon"
        Me.grbInputMon.Size = New System.Drawing.Size(474, 144)
        Me.grbInputMon.TabIndex = 73
        Me.grbInputMon.TabStop = False
        Me.grbInputMon.Text = "DS1 Input Monitor"
        '
        'Ds1AlmEnableQ
        '
        Me.Ds1AlmEnableQ.BackColor = System.Drawing.SystemColors.Window
        Me.Ds1AlmEnableQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Ds1AlmEnableQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1AlmEnableQ.ForeColor = System.Drawing.Color.Black
        Me.Ds1AlmEnableQ.FormatToType = valrevexComboBox.FormatType.None
        Me.Ds1AlmEnableQ.ItemHeight = 13
        Me.Ds1AlmEnableQ.Location = New System.Drawing.Point(366, 25)
        Me.Ds1AlmEnableQ.MaxDropDownItems = 15
        Me.Ds1AlmEnableQ.Name = "Ds1AlmEnableQ"
        Me.Ds1AlmEnableQ.Size = New System.Drawing.Size(90, 21)
        Me.Ds1AlmEnableQ.TabIndex = 304
        Me.Ds1AlmEnableQ.valrevexDisableText = False
        Me.Ds1AlmEnableQ.valrevexDpAdditionalValue = ""
        Me.Ds1AlmEnableQ.valrevexDpArrayIndex = 2
        Me.Ds1AlmEnableQ.valrevexDpMax = 0
        Me.Ds1AlmEnableQ.valrevexDpMin = 0
        Me.Ds1AlmEnableQ.valrevexDpName = "Ds1AlarmEnable"
        Me.Ds1AlmEnableQ.valrevexGrpIndex = 2
        '
        'Ds1AlmEnableR
        '
        Me.Ds1AlmEnableR.BackColor = System.Drawing.SystemColors.Window
        Me.Ds1AlmEnableR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Ds1AlmEnableR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1AlmEnableR.ForeColor = System.Drawing.Color.Black
        Me.Ds1AlmEnableR.FormatToType = valrevexComboBox.FormatType.None
        Me.Ds1AlmEnableR.ItemHeight = 13
        Me.Ds1AlmEnableR.Location = New System.Drawing.Point(245, 25)
        Me.Ds1AlmEnableR.MaxDropDownItems = 15
        Me.Ds1AlmEnableR.Name = "Ds1AlmEnableR"
        Me.Ds1AlmEnableR.Size = New System.Drawing.Size(90, 21)
        Me.Ds1AlmEnableR.TabIndex = 303
        Me.Ds1AlmEnableR.valrevexDisableText = False
        Me.Ds1AlmEnableR.valrevexDpAdditionalValue = ""
        Me.Ds1AlmEnableR.valrevexDpArrayIndex = 1
        Me.Ds1AlmEnableR.valrevexDpMax = 0
        Me.Ds1AlmEnableR.valrevexDpMin = 0
        Me.Ds1AlmEnableR.valrevexDpName = "Ds1AlarmEnable"
        Me.Ds1AlmEnableR.valrevexGrpIndex = 2
        '
        'Ds1AlmEnableS
        '
        Me.Ds1AlmEnableS.BackColor = System.Drawing.SystemColors.Window
        Me.Ds1AlmEnableS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Ds1AlmEnableS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1AlmEnableS.ForeColor = System.Drawing.Color.Black
        Me.Ds1AlmEnableS.FormatToType = valrevexComboBox.FormatType.None
        Me.Ds1AlmEnableS.ItemHeight = 13
        Me.Ds1AlmEnableS.Location = New System.Drawing.Point(124, 25)
        Me.Ds1AlmEnableS.MaxDropDownItems = 15
        Me.Ds1AlmEnableS.Name = "Ds1AlmEnableS"
        Me.Ds1AlmEnableS.Size = New System.Drawing.Size(90, 21)
        Me.Ds1AlmEnableS.TabIndex = 302
        Me.Ds1AlmEnableS.valrevexDisableText = False
        Me.Ds1AlmEnableS.valrevexDpAdditionalValue = ""
        Me.Ds1AlmEnableS.valrevexDpMax = 0
        Me.Ds1AlmEnableS.valrevexDpMin = 0
        Me.Ds1AlmEnableS.valrevexDpName = "Ds1AlarmEnable"
        Me.Ds1AlmEnableS.valrevexGrpIndex = 2
        '
        'ClrBpvQ
        '
        Me.ClrBpvQ.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClrBpvQ.BackColor = System.Drawing.SystemColors.Control
        Me.ClrBpvQ.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ClrBpvQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClrBpvQ.ForeColor = System.Drawing.Color.Black
        Me.ClrBpvQ.Location = New System.Drawing.Point(366, 90)
        Me.ClrBpvQ.Name = "ClrBpvQ"
        Me.ClrBpvQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClrBpvQ.Size = New System.Drawing.Size(90, 22)
        Me.ClrBpvQ.TabIndex = 301
        Me.ClrBpvQ.Text = "Clear BPV"
        Me.ClrBpvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClrBpvQ.valrevexDisableBackColor = False
        Me.ClrBpvQ.valrevexDisableText = False
        Me.ClrBpvQ.valrevexDpArrayIndex = 2
        Me.ClrBpvQ.valrevexDpName = "rstBpv"
        Me.ClrBpvQ.valrevexGrpIndex = 2
        '
        'BpvQ
        '
        Me.BpvQ.BackColor = System.Drawing.SystemColors.Control
        Me.BpvQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvQ.ForeColor = System.Drawing.Color.Black
        Me.BpvQ.FormatToType = valrevexLabel.FormatType.None
        Me.BpvQ.Location = New System.Drawing.Point(366, 68)
        Me.BpvQ.Name = "BpvQ"
        Me.BpvQ.Size = New System.Drawing.Size(90, 18)
        Me.BpvQ.TabIndex = 300
        Me.BpvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvQ.valrevexDisableBackColor = False
        Me.BpvQ.valrevexDisableText = False
        Me.BpvQ.valrevexDpArrayIndex = 2
        Me.BpvQ.valrevexDpName = "Bpv-Seconds"
        Me.BpvQ.valrevexGrpIndex = 2
        '
        'Ds1StatusQ
        '
        Me.Ds1StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.Ds1StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ds1StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1StatusQ.ForeColor = System.Drawing.Color.Black
        Me.Ds1StatusQ.FormatToType = valrevexLabel.FormatType.None
        Me.Ds1StatusQ.Location = New System.Drawing.Point(366, 48)
        Me.Ds1StatusQ.Name = "Ds1StatusQ"
        Me.Ds1StatusQ.Size = New System.Drawing.Size(90, 18)
        Me.Ds1StatusQ.TabIndex = 299
        Me.Ds1StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ds1StatusQ.valrevexDisableBackColor = False
        Me.Ds1StatusQ.valrevexDisableText = False
        Me.Ds1StatusQ.valrevexDpName = "Ds1StatusQ"
        Me.Ds1StatusQ.valrevexGrpIndex = 2
        '
        'clrBpvR
        '
        Me.clrBpvR.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvR.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvR.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvR.ForeColor = System.Drawing.Color.Black
        Me.clrBpvR.Location = New System.Drawing.Point(245, 90)
        Me.clrBpvR.Name = "clrBpvR"
        Me.clrBpvR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvR.Size = New System.Drawing.Size(90, 22)
        Me.clrBpvR.TabIndex = 298
        Me.clrBpvR.Text = "Clear BPV"
        Me.clrBpvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvR.valrevexDisableBackColor = False
        Me.clrBpvR.valrevexDisableText = False
        Me.clrBpvR.valrevexDpArrayIndex = 1
        Me.clrBpvR.valrevexDpName = "rstBpv"
        Me.clrBpvR.valrevexGrpIndex = 2
        '
        'BpvR
        '
        Me.BpvR.BackColor = System.Drawing.SystemColors.Control
        Me.BpvR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvR.ForeColor = System.Drawing.Color.Black
        Me.BpvR.FormatToType = valrevexLabel.FormatType.None
        Me.BpvR.Location = New System.Drawing.Point(245, 68)
        Me.BpvR.Name = "BpvR"
        Me.BpvR.Size = New System.Drawing.Size(90, 18)
        Me.BpvR.TabIndex = 297
        Me.BpvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvR.valrevexDisableBackColor = False
        Me.BpvR.valrevexDisableText = False
        Me.BpvR.valrevexDpArrayIndex = 1
        Me.BpvR.valrevexDpName = "Bpv-Seconds"
        Me.BpvR.valrevexGrpIndex = 2
        '
        'DS1StatusR
        '
        Me.DS1StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.DS1StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DS1StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS1StatusR.ForeColor = System.Drawing.Color.Black
        Me.DS1StatusR.FormatToType = valrevexLabel.FormatType.None
        Me.DS1StatusR.Location = New System.Drawing.Point(245, 48)
        Me.DS1StatusR.Name = "DS1StatusR"
        Me.DS1StatusR.Size = New System.Drawing.Size(90, 18)
        Me.DS1StatusR.TabIndex = 296
        Me.DS1StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DS1StatusR.valrevexDisableBackColor = False
        Me.DS1StatusR.valrevexDisableText = False
        Me.DS1StatusR.valrevexDpName = "Ds1StatusR"
        Me.DS1StatusR.valrevexGrpIndex = 2
        '
        'clrBpvAll
        '
        Me.clrBpvAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvAll.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvAll.ForeColor = System.Drawing.Color.Black
        Me.clrBpvAll.Location = New System.Drawing.Point(230, 116)
        Me.clrBpvAll.Name = "clrBpvAll"
        Me.clrBpvAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvAll.Size = New System.Drawing.Size(120, 22)
        Me.clrBpvAll.TabIndex = 295
        Me.clrBpvAll.Text = "Clear All BPV Counts"
        Me.clrBpvAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvAll.valrevexDisableBackColor = False
        Me.clrBpvAll.valrevexDisableText = False
        Me.clrBpvAll.valrevexDpName = "rstBpvAll"
        Me.clrBpvAll.valrevexGrpIndex = 2
        '
        'clrBpvS
        '
        Me.clrBpvS.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvS.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvS.ForeColor = System.Drawing.Color.Black
        Me.clrBpvS.Location = New System.Drawing.Point(124, 90)
        Me.clrBpvS.Name = "clrBpvS"
        Me.clrBpvS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvS.Size = New System.Drawing.Size(90, 22)
        Me.clrBpvS.TabIndex = 294
        Me.clrBpvS.Text = "Clear BPV"
        Me.clrBpvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvS.valrevexDisableBackColor = False
        Me.clrBpvS.valrevexDisableText = False
        Me.clrBpvS.valrevexDpName = "rstBpv"
        Me.clrBpvS.valrevexGrpIndex = 2
        '
        'BpvS
        '
        Me.BpvS.BackColor = System.Drawing.SystemColors.Control
        Me.BpvS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvS.ForeColor = System.Drawing.Color.Black
        Me.BpvS.FormatToType = valrevexLabel.FormatType.None
        Me.BpvS.Location = New System.Drawing.Point(124, 68)
        Me.BpvS.Name = "BpvS"
        Me.BpvS.Size = New System.Drawing.Size(90, 18)
        Me.BpvS.TabIndex = 293
        Me.BpvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvS.valrevexDisableBackColor = False
        Me.BpvS.valrevexDisableText = False
        Me.BpvS.valrevexDpName = "Bpv-Seconds"
        Me.BpvS.valrevexGrpIndex = 2
        '
        'DS1StatusS
        '
        Me.DS1StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.DS1StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DS1StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS1StatusS.ForeColor = System.Drawing.Color.Black
        Me.DS1StatusS.FormatToType = valrevexLabel.FormatType.None
        Me.DS1StatusS.Location = New System.Drawing.Point(124, 48)
        Me.DS1StatusS.Name = "DS1StatusS"
        Me.DS1StatusS.Size = New System.Drawing.Size(90, 18)
        Me.DS1StatusS.TabIndex = 292
        Me.DS1StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DS1StatusS.valrevexDisableBackColor = False
        Me.DS1StatusS.valrevexDisableText = False
        Me.DS1StatusS.valrevexDpName = "Ds1StatusS"
        Me.DS1StatusS.valrevexGrpIndex = 2
        '
        'lblBpvCount
        '
        Me.lblBpvCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBpvCount.Location = New System.Drawing.Point(8, 68)
        Me.lblBpvCount.Name = "lblBpvCount"
        Me.lblBpvCount.Size = New System.Drawing.Size(106, 18)
        Me.lblBpvCount.TabIndex = 291
        Me.lblBpvCount.Text = "BPV (Err. Sec.)"
        Me.lblBpvCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBpvCount.valrevexDpName = "Bpv-Seconds"
        Me.lblBpvCount.valrevexGrpIndex = 2
        '
        'lblLosStatus
        '
        Me.lblLosStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLosStatus.Location = New System.Drawing.Point(8, 48)
        Me.lblLosStatus.Name = "lblLosStatus"
        Me.lblLosStatus.Size = New System.Drawing.Size(106, 18)
        Me.lblLosStatus.TabIndex = 290
        Me.lblLosStatus.Text = "DS1 Status"
        Me.lblLosStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLosStatus.valrevexDpName = "Ds1Status"
        Me.lblLosStatus.valrevexGrpIndex = 2
        '
        'lblDs1AlmEnable
        '
        Me.lblDs1AlmEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs1AlmEnable.Location = New System.Drawing.Point(8, 28)
        Me.lblDs1AlmEnable.Name = "lblDs1AlmEnable"
        Me.lblDs1AlmEnable.Size = New System.Drawing.Size(106, 18)
        Me.lblDs1AlmEnable.TabIndex = 289
        Me.lblDs1AlmEnable.Text = "Alarm on LOS/AIS"
        Me.lblDs1AlmEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDs1AlmEnable.valrevexDpName = "Ds1AlarmEnable"
        Me.lblDs1AlmEnable.valrevexGrpIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(366, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 284
        Me.Label4.Text = "DS1-Q"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(245, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 283
        Me.Label5.Text = "DS1-R"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(124, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 282
        Me.Label6.Text = "DS1-S"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbDs1Test
        '
        Me.grbDs1Test.Controls.Add(Me.Label1)
        Me.grbDs1Test.Controls.Add(Me.Label2)
        Me.grbDs1Test.Controls.Add(Me.Label3)
        Me.grbDs1Test.Controls.Add(Me.OpModeQ)
        Me.grbDs1Test.Controls.Add(Me.OpModeR)
        Me.grbDs1Test.Controls.Add(Me.OpModeS)
        Me.grbDs1Test.Controls.Add(Me.lblOpMode)
        Me.grbDs1Test.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDs1Test.Location = New System.Drawing.Point(3, 100)
        Me.grbDs1Test.Name = "grbDs1Test"
        Me.grbDs1Test.Size = New System.Drawing.Size(474, 52)
        Me.grbDs1Test.TabIndex = 72
        Me.grbDs1Test.TabStop = False
        Me.grbDs1Test.Text = "DS1 Tests"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(366, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 284
        Me.Label1.Text = "DS1-Q"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(245, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 283
        Me.Label2.Text = "DS1-R"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(124, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 282
        Me.Label3.Text = "DS1-S"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpModeQ
        '
        Me.OpModeQ.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeQ.ForeColor = System.Drawing.Color.Black
        Me.OpModeQ.FormatToType = valrevexComboBox.FormatType.None
        Me.OpModeQ.ItemHeight = 13
        Me.OpModeQ.Location = New System.Drawing.Point(366, 25)
        Me.OpModeQ.MaxDropDownItems = 15
        Me.OpModeQ.Name = "OpModeQ"
        Me.OpModeQ.Size = New System.Drawing.Size(90, 21)
        Me.OpModeQ.TabIndex = 281
        Me.OpModeQ.valrevexDisableText = False
        Me.OpModeQ.valrevexDpAdditionalValue = ""
        Me.OpModeQ.valrevexDpMax = 0
        Me.OpModeQ.valrevexDpMin = 0
        Me.OpModeQ.valrevexDpName = "Loopback"
        Me.OpModeQ.valrevexGrpIndex = 2
        '
        'OpModeR
        '
        Me.OpModeR.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeR.ForeColor = System.Drawing.Color.Black
        Me.OpModeR.FormatToType = valrevexComboBox.FormatType.None
        Me.OpModeR.ItemHeight = 13
        Me.OpModeR.Location = New System.Drawing.Point(245, 25)
        Me.OpModeR.MaxDropDownItems = 15
        Me.OpModeR.Name = "OpModeR"
        Me.OpModeR.Size = New System.Drawing.Size(90, 21)
        Me.OpModeR.TabIndex = 280
        Me.OpModeR.valrevexDisableText = False
        Me.OpModeR.valrevexDpAdditionalValue = ""
        Me.OpModeR.valrevexDpArrayIndex = 2
        Me.OpModeR.valrevexDpMax = 0
        Me.OpModeR.valrevexDpMin = 0
        Me.OpModeR.valrevexDpName = "Loopback"
        Me.OpModeR.valrevexGrpIndex = 2
        '
        'OpModeS
        '
        Me.OpModeS.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeS.ForeColor = System.Drawing.Color.Black
        Me.OpModeS.FormatToType = valrevexComboBox.FormatType.None
        Me.OpModeS.ItemHeight = 13
        Me.OpModeS.Location = New System.Drawing.Point(124, 25)
        Me.OpModeS.MaxDropDownItems = 15
        Me.OpModeS.Name = "OpModeS"
        Me.OpModeS.Size = New System.Drawing.Size(90, 21)
        Me.OpModeS.TabIndex = 279
        Me.OpModeS.valrevexDisableText = False
        Me.OpModeS.valrevexDpAdditionalValue = ""
        Me.OpModeS.valrevexDpArrayIndex = 1
        Me.OpModeS.valrevexDpMax = 0
        Me.OpModeS.valrevexDpMin = 0
        Me.OpModeS.valrevexDpName = "Loopback"
        Me.OpModeS.valrevexGrpIndex = 2
        '
        'lblOpMode
        '
        Me.lblOpMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpMode.Location = New System.Drawing.Point(8, 28)
        Me.lblOpMode.Name = "lblOpMode"
        Me.lblOpMode.Size = New System.Drawing.Size(106, 18)
        Me.lblOpMode.TabIndex = 278
        Me.lblOpMode.Text = "Loopback"
        Me.lblOpMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpMode.valrevexDpName = "Loopback"
        Me.lblOpMode.valrevexGrpIndex = 2
        '
        'grbDs1Setup
        '
        Me.grbDs1Setup.Controls.Add(Me.Lbo1Q)
        Me.grbDs1Setup.Controls.Add(Me.Lbo1R)
        Me.grbDs1Setup.Controls.Add(Me.Lbo1S)
        Me.grbDs1Setup.Controls.Add(Me.lblDs1Q)
        Me.grbDs1Setup.Controls.Add(Me.lblDs1R)
        Me.grbDs1Setup.Controls.Add(Me.lblLbo1)
        Me.grbDs1Setup.Controls.Add(Me.lblLbo)
        Me.grbDs1Setup.Controls.Add(Me.lblLineCode)
        Me.grbDs1Setup.Controls.Add(Me.lblDs1S)
        Me.grbDs1Setup.Controls.Add(Me.LineCodeS)
        Me.grbDs1Setup.Controls.Add(Me.LineCodeR)
        Me.grbDs1Setup.Controls.Add(Me.LineCodeQ)
        Me.grbDs1Setup.Controls.Add(Me.LboQ)
        Me.grbDs1Setup.Controls.Add(Me.LboR)
        Me.grbDs1Setup.Controls.Add(Me.LboS)
        Me.grbDs1Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDs1Setup.Location = New System.Drawing.Point(3, 5)
        Me.grbDs1Setup.Name = "grbDs1Setup"
        Me.grbDs1Setup.Size = New System.Drawing.Size(474, 90)
        Me.grbDs1Setup.TabIndex = 71
        Me.grbDs1Setup.TabStop = False
        Me.grbDs1Setup.Text = "DS1 Setup"
        '
        'Lbo1Q
        '
        Me.Lbo1Q.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbo1Q.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Lbo1Q.Location = New System.Drawing.Point(366, 67)
        Me.Lbo1Q.Name = "Lbo1Q"
        Me.Lbo1Q.Size = New System.Drawing.Size(90, 18)
        Me.Lbo1Q.TabIndex = 299
        Me.Lbo1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbo1R
        '
        Me.Lbo1R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbo1R.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Lbo1R.Location = New System.Drawing.Point(245, 67)
        Me.Lbo1R.Name = "Lbo1R"
        Me.Lbo1R.Size = New System.Drawing.Size(90, 18)
        Me.Lbo1R.TabIndex = 298
        Me.Lbo1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbo1S
        '
        Me.Lbo1S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbo1S.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Lbo1S.Location = New System.Drawing.Point(124, 67)
        Me.Lbo1S.Name = "Lbo1S"
        Me.Lbo1S.Size = New System.Drawing.Size(90, 18)
        Me.Lbo1S.TabIndex = 296
        Me.Lbo1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDs1Q
        '
        Me.lblDs1Q.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDs1Q.Location = New System.Drawing.Point(366, 12)
        Me.lblDs1Q.Name = "lblDs1Q"
        Me.lblDs1Q.Size = New System.Drawing.Size(90, 13)
        Me.lblDs1Q.TabIndex = 276
        Me.lblDs1Q.Text = "DS1-Q"
        Me.lblDs1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDs1R
        '
        Me.lblDs1R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDs1R.Location = New System.Drawing.Point(245, 12)
        Me.lblDs1R.Name = "lblDs1R"
        Me.lblDs1R.Size = New System.Drawing.Size(90, 13)
        Me.lblDs1R.TabIndex = 266
        Me.lblDs1R.Text = "DS1-R"
        Me.lblDs1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLbo1
        '
        Me.lblLbo1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLbo1.Location = New System.Drawing.Point(8, 67)
        Me.lblLbo1.Name = "lblLbo1"
        Me.lblLbo1.Size = New System.Drawing.Size(106, 18)
        Me.lblLbo1.TabIndex = 251
        Me.lblLbo1.Text = "LBO (ft)"
        Me.lblLbo1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLbo1.valrevexDpName = "LBO1"
        Me.lblLbo1.valrevexGrpIndex = 2
        '
        'lblLbo
        '
        Me.lblLbo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLbo.Location = New System.Drawing.Point(8, 46)
        Me.lblLbo.Name = "lblLbo"
        Me.lblLbo.Size = New System.Drawing.Size(106, 18)
        Me.lblLbo.TabIndex = 250
        Me.lblLbo.Text = "LBO (m)"
        Me.lblLbo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLbo.valrevexDpName = "LBOS"
        Me.lblLbo.valrevexGrpIndex = 2
        '
        'lblLineCode
        '
        Me.lblLineCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineCode.Location = New System.Drawing.Point(8, 25)
        Me.lblLineCode.Name = "lblLineCode"
        Me.lblLineCode.Size = New System.Drawing.Size(106, 18)
        Me.lblLineCode.TabIndex = 249
        Me.lblLineCode.Text = "Line Code"
        Me.lblLineCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineCode.valrevexDpName = "Ds1LineCode"
        Me.lblLineCode.valrevexGrpIndex = 2
        '
        'lblDs1S
        '
        Me.lblDs1S.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDs1S.Location = New System.Drawing.Point(124, 12)
        Me.lblDs1S.Name = "lblDs1S"
        Me.lblDs1S.Size = New System.Drawing.Size(90, 13)
        Me.lblDs1S.TabIndex = 241
        Me.lblDs1S.Text = "DS1-S"
        Me.lblDs1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineCodeS
        '
        Me.LineCodeS.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeS.ForeColor = System.Drawing.Color.Black
        Me.LineCodeS.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeS.ItemHeight = 13
        Me.LineCodeS.Location = New System.Drawing.Point(124, 25)
        Me.LineCodeS.MaxDropDownItems = 15
        Me.LineCodeS.Name = "LineCodeS"
        Me.LineCodeS.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeS.TabIndex = 254
        Me.LineCodeS.valrevexDisableText = False
        Me.LineCodeS.valrevexDpAdditionalValue = ""
        Me.LineCodeS.valrevexDpArrayIndex = 1
        Me.LineCodeS.valrevexDpMax = 0
        Me.LineCodeS.valrevexDpMin = 0
        Me.LineCodeS.valrevexDpName = "Ds1LineCode"
        Me.LineCodeS.valrevexGrpIndex = 2
        '
        'LineCodeR
        '
        Me.LineCodeR.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeR.ForeColor = System.Drawing.Color.Black
        Me.LineCodeR.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeR.ItemHeight = 13
        Me.LineCodeR.Location = New System.Drawing.Point(245, 25)
        Me.LineCodeR.MaxDropDownItems = 15
        Me.LineCodeR.Name = "LineCodeR"
        Me.LineCodeR.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeR.TabIndex = 268
        Me.LineCodeR.valrevexDisableText = False
        Me.LineCodeR.valrevexDpAdditionalValue = ""
        Me.LineCodeR.valrevexDpArrayIndex = 2
        Me.LineCodeR.valrevexDpMax = 0
        Me.LineCodeR.valrevexDpMin = 0
        Me.LineCodeR.valrevexDpName = "Ds1LineCode"
        Me.LineCodeR.valrevexGrpIndex = 2
        '
        'LineCodeQ
        '
        Me.LineCodeQ.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeQ.ForeColor = System.Drawing.Color.Black
        Me.LineCodeQ.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeQ.ItemHeight = 13
        Me.LineCodeQ.Location = New System.Drawing.Point(366, 25)
        Me.LineCodeQ.MaxDropDownItems = 15
        Me.LineCodeQ.Name = "LineCodeQ"
        Me.LineCodeQ.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeQ.TabIndex = 278
        Me.LineCodeQ.valrevexDisableText = False
        Me.LineCodeQ.valrevexDpAdditionalValue = ""
        Me.LineCodeQ.valrevexDpMax = 0
        Me.LineCodeQ.valrevexDpMin = 0
        Me.LineCodeQ.valrevexDpName = "Ds1LineCode"
        Me.LineCodeQ.valrevexGrpIndex = 2
        '
        'LboQ
        '
        Me.LboQ.BackColor = System.Drawing.SystemColors.Window
        Me.LboQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboQ.ForeColor = System.Drawing.Color.Black
        Me.LboQ.FormatToType = valrevexComboBox.FormatType.None
        Me.LboQ.ItemHeight = 13
        Me.LboQ.Location = New System.Drawing.Point(366, 46)
        Me.LboQ.MaxDropDownItems = 15
        Me.LboQ.Name = "LboQ"
        Me.LboQ.Size = New System.Drawing.Size(90, 21)
        Me.LboQ.TabIndex = 279
        Me.LboQ.valrevexDisableText = False
        Me.LboQ.valrevexDpAdditionalValue = ""
        Me.LboQ.valrevexDpMax = 0
        Me.LboQ.valrevexDpMin = 0
        Me.LboQ.valrevexDpName = "LBO"
        Me.LboQ.valrevexGrpIndex = 2
        '
        'LboR
        '
        Me.LboR.BackColor = System.Drawing.SystemColors.Window
        Me.LboR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboR.ForeColor = System.Drawing.Color.Black
        Me.LboR.FormatToType = valrevexComboBox.FormatType.None
        Me.LboR.ItemHeight = 13
        Me.LboR.Location = New System.Drawing.Point(245, 46)
        Me.LboR.MaxDropDownItems = 15
        Me.LboR.Name = "LboR"
        Me.LboR.Size = New System.Drawing.Size(90, 21)
        Me.LboR.TabIndex = 269
        Me.LboR.valrevexDisableText = False
        Me.LboR.valrevexDpAdditionalValue = ""
        Me.LboR.valrevexDpArrayIndex = 2
        Me.LboR.valrevexDpMax = 0
        Me.LboR.valrevexDpMin = 0
        Me.LboR.valrevexDpName = "LBO"
        Me.LboR.valrevexGrpIndex = 2
        '
        'LboS
        '
        Me.LboS.BackColor = System.Drawing.SystemColors.Window
        Me.LboS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboS.ForeColor = System.Drawing.Color.Black
        Me.LboS.FormatToType = valrevexComboBox.FormatType.None
        Me.LboS.ItemHeight = 13
        Me.LboS.Location = New System.Drawing.Point(124, 46)
        Me.LboS.MaxDropDownItems = 15
        Me.LboS.Name = "LboS"
        Me.LboS.Size = New System.Drawing.Size(90, 21)
        Me.LboS.TabIndex = 255
        Me.LboS.valrevexDisableText = False
        Me.LboS.valrevexDpAdditionalValue = ""
        Me.LboS.valrevexDpArrayIndex = 1
        Me.LboS.valrevexDpMax = 0
        Me.LboS.valrevexDpMin = 0
        Me.LboS.valrevexDpName = "LBO"
        Me.LboS.valrevexGrpIndex = 2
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
        Me.grbJvtSel.Controls.Add(Me.JvtQ)
        Me.grbJvtSel.Controls.Add(Me.JvtR)
        Me.grbJvtSel.Controls.Add(Me.JvtS)
        Me.grbJvtSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtSel.Location = New System.Drawing.Point(50, 30)
        Me.grbJvtSel.Name = "grbJvtSel"
        Me.grbJvtSel.Size = New System.Drawing.Size(390, 44)
        Me.grbJvtSel.TabIndex = 74
        Me.grbJvtSel.TabStop = False
        Me.grbJvtSel.Text = "JVT"
        '
        'JvtQ
        '
        Me.JvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtQ.Location = New System.Drawing.Point(267, 14)
        Me.JvtQ.Name = "JvtQ"
        Me.JvtQ.Size = New System.Drawing.Size(52, 22)
        Me.JvtQ.TabIndex = 2
        Me.JvtQ.Text = "JVT-Q"
        '
        'JvtR
        '
        Me.JvtR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtR.Location = New System.Drawing.Point(169, 14)
        Me.JvtR.Name = "JvtR"
        Me.JvtR.Size = New System.Drawing.Size(52, 22)
        Me.JvtR.TabIndex = 1
        Me.JvtR.Text = "JVT-R"
        '
        'JvtS
        '
        Me.JvtS.Checked = True
        Me.JvtS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtS.Location = New System.Drawing.Point(71, 14)
        Me.JvtS.Name = "JvtS"
        Me.JvtS.Size = New System.Drawing.Size(52, 22)
        Me.JvtS.TabIndex = 0
        Me.JvtS.TabStop = True
        Me.JvtS.Text = "JVT-S"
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
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.jvtDataTable.valrevexJifMode = valrevexJvtData.JifModes.DS1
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
        Me.lblNoAssigned.TabIndex = 478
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
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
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
        'JDS1
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "JDS1"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbLabel.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMon.ResumeLayout(False)
        Me.grbJvtS.ResumeLayout(False)
        Me.TabDS1Status.ResumeLayout(False)
        Me.grbInputMon.ResumeLayout(False)
        Me.grbDs1Test.ResumeLayout(False)
        Me.grbDs1Setup.ResumeLayout(False)
        Me.TabJvtData.ResumeLayout(False)
        Me.grbJvtSel.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
