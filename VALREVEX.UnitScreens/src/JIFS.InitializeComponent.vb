Partial Public Class JIFS
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabJvtStatus = New System.Windows.Forms.TabPage()
        Me.grbMode = New System.Windows.Forms.GroupBox()
        Me.EvolutionMode = New valrevexCheckBox()
        Me.OpModeAwake = New valrevexComboBox()
        Me.OpModeSleep = New valrevexComboBox()
        Me.lblOpMode = New valrevexHeader()
        Me.grbUnit = New System.Windows.Forms.GroupBox()
        Me.UnitStatus = New valrevexLabel()
        Me.Temperature = New valrevexLabel()
        Me.lblTemperature = New valrevexHeader()
        Me.lblUnitStatus = New valrevexHeader()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbMain = New System.Windows.Forms.GroupBox()
        Me.rstBerAll = New valrevexCheckBox()
        Me.ModeS = New valrevexComboBox()
        Me.LocBerS2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.LocBerS = New valrevexLabel()
        Me.ThreshS = New valrevexComboBox()
        Me.ModeP = New valrevexComboBox()
        Me.ModeQ = New valrevexComboBox()
        Me.ModeR = New valrevexComboBox()
        Me.FarBerP2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.FarBerP = New valrevexLabel()
        Me.FarBerQ2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.FarBerQ = New valrevexLabel()
        Me.FarBerR2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.FarBerR = New valrevexLabel()
        Me.FarCntP2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.FarCntP = New valrevexLabel()
        Me.FarCntQ2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.FarCntQ = New valrevexLabel()
        Me.FarCntR2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.FarCntR = New valrevexLabel()
        Me.lblRTest = New valrevexHeader()
        Me.lblJvtSlot = New valrevexHeader()
        Me.VtP = New valrevexLabel()
        Me.VtQ = New valrevexLabel()
        Me.VtR = New valrevexLabel()
        Me.VtS = New valrevexLabel()
        Me.OutputP = New valrevexLabel()
        Me.RcvP = New valrevexLabel()
        Me.LocCntP2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.LocCntP = New valrevexLabel()
        Me.LocBerP2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.LocBerP = New valrevexLabel()
        Me.StatusP = New valrevexLabel()
        Me.ThreshP = New valrevexComboBox()
        Me.OutputQ = New valrevexLabel()
        Me.RcvQ = New valrevexLabel()
        Me.LocCntQ2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.LocCntQ = New valrevexLabel()
        Me.LocBerQ2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.LocBerQ = New valrevexLabel()
        Me.StatusQ = New valrevexLabel()
        Me.ThreshQ = New valrevexComboBox()
        Me.OutputR = New valrevexLabel()
        Me.RcvR = New valrevexLabel()
        Me.LocCntR2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.LocCntR = New valrevexLabel()
        Me.LocBerR2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.LocBerR = New valrevexLabel()
        Me.StatusR = New valrevexLabel()
        Me.ThreshR = New valrevexComboBox()
        Me.OutputS = New valrevexLabel()
        Me.lblSoy = New valrevexHeader()
        Me.RcvS = New valrevexLabel()
        Me.FarBerS2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.FarBerS = New valrevexLabel()
        Me.lblFarCnt = New valrevexHeader()
        Me.lblFarBer = New valrevexHeader()
        Me.lblThreshold = New valrevexHeader()
        Me.lblLocCnt = New valrevexHeader()
        Me.lblLocBer = New valrevexHeader()
        Me.lblStatus = New valrevexHeader()
        Me.lblOutput = New valrevexHeader()
        Me.lblForce = New valrevexHeader()
        Me.lblXTest = New valrevexHeader()
        Me.lblPriority = New valrevexHeader()
        Me.LocCntS2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.LocCntS = New valrevexLabel()
        Me.StatusS = New valrevexLabel()
        Me.lblJvtMode = New valrevexHeader()
        Me.FarCntS2 = New Global.VALREVEX.valrevexBerCvJifShare()
        Me.FarCntS = New valrevexLabel()
        Me.lblJvtP = New System.Windows.Forms.Label()
        Me.lblJvtQ = New System.Windows.Forms.Label()
        Me.lblJvtR = New System.Windows.Forms.Label()
        Me.lblJvtS = New System.Windows.Forms.Label()
        Me.lblJvtVt = New valrevexHeader()
        Me.SlotP = New valrevexComboBox()
        Me.SlotQ = New valrevexComboBox()
        Me.SlotR = New valrevexComboBox()
        Me.SlotS = New valrevexComboBox()
        Me.PriorityP = New valrevexComboBox()
        Me.PriorityQ = New valrevexComboBox()
        Me.PriorityR = New valrevexComboBox()
        Me.PriorityS = New valrevexComboBox()
        Me.SoyP = New valrevexComboBox()
        Me.SoyQ = New valrevexComboBox()
        Me.SoyR = New valrevexComboBox()
        Me.SoyS = New valrevexComboBox()
        Me.ForceP = New valrevexComboBox()
        Me.ForceQ = New valrevexComboBox()
        Me.ForceR = New valrevexComboBox()
        Me.ForceS = New valrevexComboBox()
        Me.XmtS = New valrevexComboBox()
        Me.XmtP = New valrevexComboBox()
        Me.XmtQ = New valrevexComboBox()
        Me.XmtR = New valrevexComboBox()
        Me.TabChannels = New System.Windows.Forms.TabPage()
        Me.grbChans = New System.Windows.Forms.GroupBox()
        Me.DS0ChannelsS = New valrevexChTblJifs()
        Me.DS0ChannelsR = New valrevexChTblJifs()
        Me.DS0ChannelsS2 = New Global.VALREVEX.ChTblJifs2()
        Me.DS0ChannelsR2 = New Global.VALREVEX.ChTblJifs2()
        Me.lblNoAssigned1 = New System.Windows.Forms.Label()
        Me.DS0ChannelsP = New valrevexChTblJifs()
        Me.DS0ChannelsQ = New valrevexChTblJifs()
        Me.DS0ChannelsP2 = New Global.VALREVEX.ChTblJifs2()
        Me.DS0ChannelsQ2 = New Global.VALREVEX.ChTblJifs2()
        Me.grbJvtSel1 = New System.Windows.Forms.GroupBox()
        Me.JvtP1 = New System.Windows.Forms.RadioButton()
        Me.JvtQ1 = New System.Windows.Forms.RadioButton()
        Me.JvtR1 = New System.Windows.Forms.RadioButton()
        Me.JvtS1 = New System.Windows.Forms.RadioButton()
        Me.TabTieData = New System.Windows.Forms.TabPage()
        Me.lblNoTie = New System.Windows.Forms.Label()
        Me.grbTie = New System.Windows.Forms.GroupBox()
        Me.FarVtP = New valrevexLabel()
        Me.FarVtQ = New valrevexLabel()
        Me.FarVtR = New valrevexLabel()
        Me.lblFarVT = New valrevexHeader()
        Me.FarVtS = New valrevexLabel()
        Me.FarSpeP = New valrevexLabel()
        Me.FarSpeQ = New valrevexLabel()
        Me.FarSpeR = New valrevexLabel()
        Me.lblFarSpe = New valrevexHeader()
        Me.FarSpeS = New valrevexLabel()
        Me.TieCableP = New valrevexLabel()
        Me.TieCableQ = New valrevexLabel()
        Me.TieCableR = New valrevexLabel()
        Me.TieCableS = New valrevexLabel()
        Me.lblTieCable = New valrevexHeader()
        Me.FarJvtP = New valrevexLabel()
        Me.FarJvtQ = New valrevexLabel()
        Me.FarJvtR = New valrevexLabel()
        Me.lblFarJvt = New valrevexHeader()
        Me.FarJvtS = New valrevexLabel()
        Me.TieNodeP = New valrevexLabel()
        Me.TieNodeQ = New valrevexLabel()
        Me.TieNodeR = New valrevexLabel()
        Me.lblFarNode = New valrevexHeader()
        Me.TieNodeS = New valrevexLabel()
        Me.TieRingP = New valrevexLabel()
        Me.TieRingQ = New valrevexLabel()
        Me.TieRingR = New valrevexLabel()
        Me.lblFarRing = New valrevexHeader()
        Me.TieRingS = New valrevexLabel()
        Me.lblTieP = New System.Windows.Forms.Label()
        Me.lblTieQ = New System.Windows.Forms.Label()
        Me.lblTieR = New System.Windows.Forms.Label()
        Me.lblTieS = New System.Windows.Forms.Label()
        Me.TabJvtData = New System.Windows.Forms.TabPage()
        Me.grbJvtData = New System.Windows.Forms.GroupBox()
        Me.jvtDataTable = New valrevexJvtData()
        Me.lblNoAssigned = New System.Windows.Forms.Label()
        Me.pnlLegend = New System.Windows.Forms.Panel()
        Me.lblCh1 = New System.Windows.Forms.Label()
        Me.lblPsfr = New System.Windows.Forms.Label()
        Me.lblV5 = New System.Windows.Forms.Label()
        Me.lblV2 = New System.Windows.Forms.Label()
        Me.lblV1 = New System.Windows.Forms.Label()
        Me.grbJvtSel = New System.Windows.Forms.GroupBox()
        Me.JvtP = New System.Windows.Forms.RadioButton()
        Me.JvtQ = New System.Windows.Forms.RadioButton()
        Me.JvtR = New System.Windows.Forms.RadioButton()
        Me.JvtS = New System.Windows.Forms.RadioButton()
        Me.MainTabControl.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbMode.SuspendLayout()
        Me.grbUnit.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMain.SuspendLayout()
        Me.TabChannels.SuspendLayout()
        Me.grbChans.SuspendLayout()
        Me.grbJvtSel1.SuspendLayout()
        Me.TabTieData.SuspendLayout()
        Me.grbTie.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtSel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(526, 24)
        Me.lblUnitName.TabIndex = 0
        Me.lblUnitName.Text = "JIF-Share/CMUX (86485)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 507)
        Me.lblHelp.Size = New System.Drawing.Size(526, 58)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabChannels)
        Me.MainTabControl.Controls.Add(Me.TabTieData)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(525, 480)
        Me.MainTabControl.TabIndex = 1
        Me.MainTabControl.Visible = False
        '
        'TabJvtStatus
        '
        Me.TabJvtStatus.Controls.Add(Me.grbMode)
        Me.TabJvtStatus.Controls.Add(Me.grbUnit)
        Me.TabJvtStatus.Controls.Add(Me.grbLocation)
        Me.TabJvtStatus.Controls.Add(Me.grbMain)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(517, 453)
        Me.TabJvtStatus.TabIndex = 0
        Me.TabJvtStatus.Text = "Main"
        Me.TabJvtStatus.ToolTipText = "Main Unit Information"
        '
        'grbMode
        '
        Me.grbMode.Controls.Add(Me.EvolutionMode)
        Me.grbMode.Controls.Add(Me.OpModeAwake)
        Me.grbMode.Controls.Add(Me.OpModeSleep)
        Me.grbMode.Controls.Add(Me.lblOpMode)
        Me.grbMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMode.Location = New System.Drawing.Point(3, 334)
        Me.grbMode.Name = "grbMode"
        Me.grbMode.Size = New System.Drawing.Size(260, c_grbMode_Height_with_Evol_Mode)
        Me.grbMode.TabIndex = 547
        Me.grbMode.TabStop = False
        Me.grbMode.Text = "Miscellaneous"
        '
        'EvolutionMode
        '
        Me.EvolutionMode.BackColor = System.Drawing.SystemColors.Control
        Me.EvolutionMode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EvolutionMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvolutionMode.Location = New System.Drawing.Point(6, 37)
        Me.EvolutionMode.Name = "EvolutionMode"
        Me.EvolutionMode.Size = New System.Drawing.Size(160, 21)
        Me.EvolutionMode.TabIndex = 548
        Me.EvolutionMode.Text = "Evolution Mode"
        Me.EvolutionMode.UseVisualStyleBackColor = False
        Me.EvolutionMode.valrevexAllowCheckedWhenDisabled = False
        Me.EvolutionMode.valrevexDisableBackColor = False
        Me.EvolutionMode.valrevexDisableText = True
        Me.EvolutionMode.valrevexDpName = "EvolutionMode"
        Me.EvolutionMode.valrevexGrpIndex = CType(1, Short)
        '
        'OpModeAwake
        '
        Me.OpModeAwake.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeAwake.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeAwake.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeAwake.ForeColor = System.Drawing.Color.Black
        Me.OpModeAwake.FormatToType = valrevexComboBox.FormatType.None
        Me.OpModeAwake.ItemHeight = 13
        Me.OpModeAwake.Location = New System.Drawing.Point(152, 15)
        Me.OpModeAwake.MaxDropDownItems = 20
        Me.OpModeAwake.Name = "OpModeAwake"
        Me.OpModeAwake.Size = New System.Drawing.Size(100, 21)
        Me.OpModeAwake.TabIndex = 547
        Me.OpModeAwake.ValuesToDiscard = Nothing
        Me.OpModeAwake.ValuesToKeep = Nothing
        Me.OpModeAwake.valrevexDisableText = False
        Me.OpModeAwake.valrevexDpAdditionalValue = Nothing
        Me.OpModeAwake.valrevexDpMax = 0
        Me.OpModeAwake.valrevexDpMin = 0
        Me.OpModeAwake.valrevexDpName = "OpModeAwake"
        Me.OpModeAwake.valrevexGrpIndex = CType(1, Short)
        '
        'OpModeSleep
        '
        Me.OpModeSleep.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeSleep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeSleep.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeSleep.ForeColor = System.Drawing.Color.Black
        Me.OpModeSleep.FormatToType = valrevexComboBox.FormatType.None
        Me.OpModeSleep.ItemHeight = 13
        Me.OpModeSleep.Location = New System.Drawing.Point(152, 15)
        Me.OpModeSleep.MaxDropDownItems = 20
        Me.OpModeSleep.Name = "OpModeSleep"
        Me.OpModeSleep.Size = New System.Drawing.Size(100, 21)
        Me.OpModeSleep.TabIndex = 544
        Me.OpModeSleep.ValuesToDiscard = Nothing
        Me.OpModeSleep.ValuesToKeep = Nothing
        Me.OpModeSleep.valrevexDisableText = False
        Me.OpModeSleep.valrevexDpAdditionalValue = Nothing
        Me.OpModeSleep.valrevexDpMax = 0
        Me.OpModeSleep.valrevexDpMin = 0
        Me.OpModeSleep.valrevexDpName = "OpModeSleep"
        Me.OpModeSleep.valrevexGrpIndex = CType(1, Short)
        '
        'lblOpMode
        '
        Me.lblOpMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpMode.Location = New System.Drawing.Point(6, 15)
        Me.lblOpMode.Name = "lblOpMode"
        Me.lblOpMode.Size = New System.Drawing.Size(164, 21)
        Me.lblOpMode.TabIndex = 542
        Me.lblOpMode.Text = "Operation Mode"
        Me.lblOpMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpMode.valrevexDpName = "OpModeAwake"
        Me.lblOpMode.valrevexGrpIndex = CType(1, Short)
        '
        'grbUnit
        '
        Me.grbUnit.Controls.Add(Me.UnitStatus)
        Me.grbUnit.Controls.Add(Me.Temperature)
        Me.grbUnit.Controls.Add(Me.lblTemperature)
        Me.grbUnit.Controls.Add(Me.lblUnitStatus)
        Me.grbUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbUnit.Location = New System.Drawing.Point(c_grbUnit_Location_X, c_grbUnit_Location_Y_with_Evol_Mode)
        Me.grbUnit.Name = "grbUnit"
        Me.grbUnit.Size = New System.Drawing.Size(240, 78)
        Me.grbUnit.TabIndex = 3
        Me.grbUnit.TabStop = False
        Me.grbUnit.Text = "Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(93, 24)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(136, 21)
        Me.UnitStatus.TabIndex = 93
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = CType(1, Short)
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = valrevexLabel.FormatType.None
        Me.Temperature.Location = New System.Drawing.Point(93, 47)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(136, 21)
        Me.Temperature.TabIndex = 95
        Me.Temperature.Text = "-"
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = CType(1, Short)
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 47)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(99, 21)
        Me.lblTemperature.TabIndex = 94
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = CType(1, Short)
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 24)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(99, 21)
        Me.lblUnitStatus.TabIndex = 92
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = CType(1, Short)
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Slot)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Controls.Add(Me.lblSlot)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLocation.Location = New System.Drawing.Point(3, c_grbLocation_Location_Y_with_Evol_Mode)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(260, 44)
        Me.grbLocation.TabIndex = 2
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(130, 15)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 89
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = CType(1, Short)
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(212, 15)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 91
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = CType(1, Short)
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
        Me.Rack.TabIndex = 87
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = CType(1, Short)
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(182, 15)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(28, 21)
        Me.lblSlot.TabIndex = 90
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = CType(1, Short)
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(94, 15)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(36, 21)
        Me.lblShelf.TabIndex = 88
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = CType(1, Short)
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(8, 15)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(36, 21)
        Me.lblRack.TabIndex = 86
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = CType(1, Short)
        '
        'grbMain
        '
        Me.grbMain.Controls.Add(Me.rstBerAll)
        Me.grbMain.Controls.Add(Me.ModeS)
        Me.grbMain.Controls.Add(Me.LocBerS2)
        Me.grbMain.Controls.Add(Me.LocBerS)
        Me.grbMain.Controls.Add(Me.ThreshS)
        Me.grbMain.Controls.Add(Me.ModeP)
        Me.grbMain.Controls.Add(Me.ModeQ)
        Me.grbMain.Controls.Add(Me.ModeR)
        Me.grbMain.Controls.Add(Me.FarBerP2)
        Me.grbMain.Controls.Add(Me.FarBerP)
        Me.grbMain.Controls.Add(Me.FarBerQ2)
        Me.grbMain.Controls.Add(Me.FarBerQ)
        Me.grbMain.Controls.Add(Me.FarBerR2)
        Me.grbMain.Controls.Add(Me.FarBerR)
        Me.grbMain.Controls.Add(Me.FarCntP2)
        Me.grbMain.Controls.Add(Me.FarCntP)
        Me.grbMain.Controls.Add(Me.FarCntQ2)
        Me.grbMain.Controls.Add(Me.FarCntQ)
        Me.grbMain.Controls.Add(Me.FarCntR2)
        Me.grbMain.Controls.Add(Me.FarCntR)
        Me.grbMain.Controls.Add(Me.lblRTest)
        Me.grbMain.Controls.Add(Me.lblJvtSlot)
        Me.grbMain.Controls.Add(Me.VtP)
        Me.grbMain.Controls.Add(Me.VtQ)
        Me.grbMain.Controls.Add(Me.VtR)
        Me.grbMain.Controls.Add(Me.VtS)
        Me.grbMain.Controls.Add(Me.OutputP)
        Me.grbMain.Controls.Add(Me.RcvP)
        Me.grbMain.Controls.Add(Me.LocCntP2)
        Me.grbMain.Controls.Add(Me.LocCntP)
        Me.grbMain.Controls.Add(Me.LocBerP2)
        Me.grbMain.Controls.Add(Me.LocBerP)
        Me.grbMain.Controls.Add(Me.StatusP)
        Me.grbMain.Controls.Add(Me.ThreshP)
        Me.grbMain.Controls.Add(Me.OutputQ)
        Me.grbMain.Controls.Add(Me.RcvQ)
        Me.grbMain.Controls.Add(Me.LocCntQ2)
        Me.grbMain.Controls.Add(Me.LocCntQ)
        Me.grbMain.Controls.Add(Me.LocBerQ2)
        Me.grbMain.Controls.Add(Me.LocBerQ)
        Me.grbMain.Controls.Add(Me.StatusQ)
        Me.grbMain.Controls.Add(Me.ThreshQ)
        Me.grbMain.Controls.Add(Me.OutputR)
        Me.grbMain.Controls.Add(Me.RcvR)
        Me.grbMain.Controls.Add(Me.LocCntR2)
        Me.grbMain.Controls.Add(Me.LocCntR)
        Me.grbMain.Controls.Add(Me.LocBerR2)
        Me.grbMain.Controls.Add(Me.LocBerR)
        Me.grbMain.Controls.Add(Me.StatusR)
        Me.grbMain.Controls.Add(Me.ThreshR)
        Me.grbMain.Controls.Add(Me.OutputS)
        Me.grbMain.Controls.Add(Me.lblSoy)
        Me.grbMain.Controls.Add(Me.RcvS)
        Me.grbMain.Controls.Add(Me.FarBerS2)
        Me.grbMain.Controls.Add(Me.FarBerS)
        Me.grbMain.Controls.Add(Me.lblFarCnt)
        Me.grbMain.Controls.Add(Me.lblFarBer)
        Me.grbMain.Controls.Add(Me.lblThreshold)
        Me.grbMain.Controls.Add(Me.lblLocCnt)
        Me.grbMain.Controls.Add(Me.lblLocBer)
        Me.grbMain.Controls.Add(Me.lblStatus)
        Me.grbMain.Controls.Add(Me.lblOutput)
        Me.grbMain.Controls.Add(Me.lblForce)
        Me.grbMain.Controls.Add(Me.lblXTest)
        Me.grbMain.Controls.Add(Me.lblPriority)
        Me.grbMain.Controls.Add(Me.LocCntS2)
        Me.grbMain.Controls.Add(Me.LocCntS)
        Me.grbMain.Controls.Add(Me.StatusS)
        Me.grbMain.Controls.Add(Me.lblJvtMode)
        Me.grbMain.Controls.Add(Me.FarCntS2)
        Me.grbMain.Controls.Add(Me.FarCntS)
        Me.grbMain.Controls.Add(Me.lblJvtP)
        Me.grbMain.Controls.Add(Me.lblJvtQ)
        Me.grbMain.Controls.Add(Me.lblJvtR)
        Me.grbMain.Controls.Add(Me.lblJvtS)
        Me.grbMain.Controls.Add(Me.lblJvtVt)
        Me.grbMain.Controls.Add(Me.SlotP)
        Me.grbMain.Controls.Add(Me.SlotQ)
        Me.grbMain.Controls.Add(Me.SlotR)
        Me.grbMain.Controls.Add(Me.SlotS)
        Me.grbMain.Controls.Add(Me.PriorityP)
        Me.grbMain.Controls.Add(Me.PriorityQ)
        Me.grbMain.Controls.Add(Me.PriorityR)
        Me.grbMain.Controls.Add(Me.PriorityS)
        Me.grbMain.Controls.Add(Me.SoyP)
        Me.grbMain.Controls.Add(Me.SoyQ)
        Me.grbMain.Controls.Add(Me.SoyR)
        Me.grbMain.Controls.Add(Me.SoyS)
        Me.grbMain.Controls.Add(Me.ForceP)
        Me.grbMain.Controls.Add(Me.ForceQ)
        Me.grbMain.Controls.Add(Me.ForceR)
        Me.grbMain.Controls.Add(Me.ForceS)
        Me.grbMain.Controls.Add(Me.XmtS)
        Me.grbMain.Controls.Add(Me.XmtP)
        Me.grbMain.Controls.Add(Me.XmtQ)
        Me.grbMain.Controls.Add(Me.XmtR)
        Me.grbMain.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMain.Location = New System.Drawing.Point(3, 0)
        Me.grbMain.Name = "grbMain"
        Me.grbMain.Size = New System.Drawing.Size(509, 332)
        Me.grbMain.TabIndex = 1
        Me.grbMain.TabStop = False
        Me.grbMain.Text = "Setup"
        '
        'rstBerAll
        '
        Me.rstBerAll.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.rstBerAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.rstBerAll.BackColor = System.Drawing.SystemColors.Control
        Me.rstBerAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rstBerAll.ForeColor = System.Drawing.Color.Black
        Me.rstBerAll.Location = New System.Drawing.Point(189, 302)
        Me.rstBerAll.Name = "rstBerAll"
        Me.rstBerAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rstBerAll.Size = New System.Drawing.Size(117, 21)
        Me.rstBerAll.TabIndex = 85
        Me.rstBerAll.Text = "Clear CV Counts"
        Me.rstBerAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rstBerAll.UseVisualStyleBackColor = False
        Me.rstBerAll.valrevexAllowCheckedWhenDisabled = False
        Me.rstBerAll.valrevexDisableBackColor = False
        Me.rstBerAll.valrevexDisableText = False
        Me.rstBerAll.valrevexDpName = "rstBip2All"
        Me.rstBerAll.valrevexGrpIndex = CType(1, Short)
        '
        'ModeS
        '
        Me.ModeS.BackColor = System.Drawing.SystemColors.Window
        Me.ModeS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ModeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeS.ForeColor = System.Drawing.Color.Black
        Me.ModeS.FormatToType = valrevexComboBox.FormatType.None
        Me.ModeS.ItemHeight = 13
        Me.ModeS.Location = New System.Drawing.Point(99, 88)
        Me.ModeS.MaxDropDownItems = 15
        Me.ModeS.Name = "ModeS"
        Me.ModeS.Size = New System.Drawing.Size(98, 21)
        Me.ModeS.TabIndex = 26
        Me.ModeS.ValuesToDiscard = Nothing
        Me.ModeS.ValuesToKeep = Nothing
        Me.ModeS.valrevexDisableText = False
        Me.ModeS.valrevexDpAdditionalValue = ""
        Me.ModeS.valrevexDpMax = 0
        Me.ModeS.valrevexDpMin = 0
        Me.ModeS.valrevexDpName = "JvtModeS"
        Me.ModeS.valrevexGrpIndex = CType(1, Short)
        '
        'LocBerS2
        '
        Me.LocBerS2.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerS2.ForeColor = System.Drawing.Color.Black
        Me.LocBerS2.Location = New System.Drawing.Point(99, 236)
        Me.LocBerS2.Name = "LocBerS2"
        Me.LocBerS2.Size = New System.Drawing.Size(57, 21)
        Me.LocBerS2.TabIndex = 62
        Me.LocBerS2.Text = "-"
        Me.LocBerS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerS2.valrevexDisableText = True
        Me.LocBerS2.valrevexDpErrorInfo = "Bip2Ber"
        Me.LocBerS2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.LocBerS2.valrevexGrpIndex = CType(1, Short)
        '
        'LocBerS
        '
        Me.LocBerS.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerS.ForeColor = System.Drawing.Color.Black
        Me.LocBerS.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerS.Location = New System.Drawing.Point(99, 236)
        Me.LocBerS.Name = "LocBerS"
        Me.LocBerS.Size = New System.Drawing.Size(57, 21)
        Me.LocBerS.TabIndex = 62
        Me.LocBerS.Text = "-"
        Me.LocBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerS.valrevexDisableBackColor = False
        Me.LocBerS.valrevexDisableText = True
        Me.LocBerS.valrevexDpName = "Bip2Ber"
        Me.LocBerS.valrevexGrpIndex = CType(1, Short)
        '
        'ThreshS
        '
        Me.ThreshS.BackColor = System.Drawing.SystemColors.Control
        Me.ThreshS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshS.ForeColor = System.Drawing.Color.Black
        Me.ThreshS.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshS.ItemHeight = 13
        Me.ThreshS.Location = New System.Drawing.Point(99, 257)
        Me.ThreshS.MaxDropDownItems = 15
        Me.ThreshS.Name = "ThreshS"
        Me.ThreshS.Size = New System.Drawing.Size(98, 21)
        Me.ThreshS.TabIndex = 71
        Me.ThreshS.Text = "-"
        Me.ThreshS.ValuesToDiscard = Nothing
        Me.ThreshS.ValuesToKeep = Nothing
        Me.ThreshS.valrevexDisableText = True
        Me.ThreshS.valrevexDpAdditionalValue = "-"
        Me.ThreshS.valrevexDpMax = 0
        Me.ThreshS.valrevexDpMin = 0
        Me.ThreshS.valrevexDpName = "Bip2Threshold"
        Me.ThreshS.valrevexGrpIndex = CType(1, Short)
        '
        'ModeP
        '
        Me.ModeP.BackColor = System.Drawing.SystemColors.Window
        Me.ModeP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ModeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeP.ForeColor = System.Drawing.Color.Black
        Me.ModeP.FormatToType = valrevexComboBox.FormatType.None
        Me.ModeP.ItemHeight = 13
        Me.ModeP.Location = New System.Drawing.Point(402, 88)
        Me.ModeP.MaxDropDownItems = 15
        Me.ModeP.Name = "ModeP"
        Me.ModeP.Size = New System.Drawing.Size(98, 21)
        Me.ModeP.TabIndex = 29
        Me.ModeP.ValuesToDiscard = Nothing
        Me.ModeP.ValuesToKeep = Nothing
        Me.ModeP.valrevexDisableText = False
        Me.ModeP.valrevexDpAdditionalValue = ""
        Me.ModeP.valrevexDpMax = 0
        Me.ModeP.valrevexDpMin = 0
        Me.ModeP.valrevexDpName = "JvtModeP"
        Me.ModeP.valrevexGrpIndex = CType(1, Short)
        '
        'ModeQ
        '
        Me.ModeQ.BackColor = System.Drawing.SystemColors.Window
        Me.ModeQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ModeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeQ.ForeColor = System.Drawing.Color.Black
        Me.ModeQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ModeQ.ItemHeight = 13
        Me.ModeQ.Location = New System.Drawing.Point(301, 88)
        Me.ModeQ.MaxDropDownItems = 15
        Me.ModeQ.Name = "ModeQ"
        Me.ModeQ.Size = New System.Drawing.Size(98, 21)
        Me.ModeQ.TabIndex = 28
        Me.ModeQ.ValuesToDiscard = Nothing
        Me.ModeQ.ValuesToKeep = Nothing
        Me.ModeQ.valrevexDisableText = False
        Me.ModeQ.valrevexDpAdditionalValue = ""
        Me.ModeQ.valrevexDpMax = 0
        Me.ModeQ.valrevexDpMin = 0
        Me.ModeQ.valrevexDpName = "JvtModeQ"
        Me.ModeQ.valrevexGrpIndex = CType(1, Short)
        '
        'ModeR
        '
        Me.ModeR.BackColor = System.Drawing.SystemColors.Window
        Me.ModeR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ModeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeR.ForeColor = System.Drawing.Color.Black
        Me.ModeR.FormatToType = valrevexComboBox.FormatType.None
        Me.ModeR.ItemHeight = 13
        Me.ModeR.Location = New System.Drawing.Point(200, 88)
        Me.ModeR.MaxDropDownItems = 15
        Me.ModeR.Name = "ModeR"
        Me.ModeR.Size = New System.Drawing.Size(98, 21)
        Me.ModeR.TabIndex = 27
        Me.ModeR.ValuesToDiscard = Nothing
        Me.ModeR.ValuesToKeep = Nothing
        Me.ModeR.valrevexDisableText = False
        Me.ModeR.valrevexDpAdditionalValue = ""
        Me.ModeR.valrevexDpMax = 0
        Me.ModeR.valrevexDpMin = 0
        Me.ModeR.valrevexDpName = "JvtModeR"
        Me.ModeR.valrevexGrpIndex = CType(1, Short)
        '
        'FarBerP2
        '
        Me.FarBerP2.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerP2.ForeColor = System.Drawing.Color.Black
        Me.FarBerP2.Location = New System.Drawing.Point(402, 278)
        Me.FarBerP2.Name = "FarBerP2"
        Me.FarBerP2.Size = New System.Drawing.Size(57, 21)
        Me.FarBerP2.TabIndex = 83
        Me.FarBerP2.Text = "-"
        Me.FarBerP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerP2.valrevexDisableText = True
        Me.FarBerP2.valrevexDpErrorInfo = "Bip2Feber"
        Me.FarBerP2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.FarBerP2.valrevexGrpIndex = CType(1, Short)
        Me.FarBerP2.valrevexPortIndex = 3
        '
        'FarBerP
        '
        Me.FarBerP.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerP.ForeColor = System.Drawing.Color.Black
        Me.FarBerP.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerP.Location = New System.Drawing.Point(402, 278)
        Me.FarBerP.Name = "FarBerP"
        Me.FarBerP.Size = New System.Drawing.Size(57, 21)
        Me.FarBerP.TabIndex = 83
        Me.FarBerP.Text = "-"
        Me.FarBerP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerP.valrevexDisableBackColor = False
        Me.FarBerP.valrevexDisableText = True
        Me.FarBerP.valrevexDpArrayIndex = 3
        Me.FarBerP.valrevexDpName = "Bip2Feber"
        Me.FarBerP.valrevexGrpIndex = CType(1, Short)
        '
        'FarBerQ2
        '
        Me.FarBerQ2.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerQ2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerQ2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerQ2.ForeColor = System.Drawing.Color.Black
        Me.FarBerQ2.Location = New System.Drawing.Point(301, 278)
        Me.FarBerQ2.Name = "FarBerQ2"
        Me.FarBerQ2.Size = New System.Drawing.Size(57, 21)
        Me.FarBerQ2.TabIndex = 81
        Me.FarBerQ2.Text = "-"
        Me.FarBerQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerQ2.valrevexDisableText = True
        Me.FarBerQ2.valrevexDpErrorInfo = "Bip2Feber"
        Me.FarBerQ2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.FarBerQ2.valrevexGrpIndex = CType(1, Short)
        Me.FarBerQ2.valrevexPortIndex = 2
        '
        'FarBerQ
        '
        Me.FarBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerQ.ForeColor = System.Drawing.Color.Black
        Me.FarBerQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerQ.Location = New System.Drawing.Point(301, 278)
        Me.FarBerQ.Name = "FarBerQ"
        Me.FarBerQ.Size = New System.Drawing.Size(57, 21)
        Me.FarBerQ.TabIndex = 81
        Me.FarBerQ.Text = "-"
        Me.FarBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerQ.valrevexDisableBackColor = False
        Me.FarBerQ.valrevexDisableText = True
        Me.FarBerQ.valrevexDpArrayIndex = 2
        Me.FarBerQ.valrevexDpName = "Bip2Feber"
        Me.FarBerQ.valrevexGrpIndex = CType(1, Short)
        '
        'FarBerR2
        '
        Me.FarBerR2.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR2.ForeColor = System.Drawing.Color.Black
        Me.FarBerR2.Location = New System.Drawing.Point(200, 278)
        Me.FarBerR2.Name = "FarBerR2"
        Me.FarBerR2.Size = New System.Drawing.Size(57, 21)
        Me.FarBerR2.TabIndex = 79
        Me.FarBerR2.Text = "-"
        Me.FarBerR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR2.valrevexDisableText = True
        Me.FarBerR2.valrevexDpErrorInfo = "Bip2Feber"
        Me.FarBerR2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.FarBerR2.valrevexGrpIndex = CType(1, Short)
        Me.FarBerR2.valrevexPortIndex = 1
        '
        'FarBerR
        '
        Me.FarBerR.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR.ForeColor = System.Drawing.Color.Black
        Me.FarBerR.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerR.Location = New System.Drawing.Point(200, 278)
        Me.FarBerR.Name = "FarBerR"
        Me.FarBerR.Size = New System.Drawing.Size(57, 21)
        Me.FarBerR.TabIndex = 79
        Me.FarBerR.Text = "-"
        Me.FarBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR.valrevexDisableBackColor = False
        Me.FarBerR.valrevexDisableText = True
        Me.FarBerR.valrevexDpArrayIndex = 1
        Me.FarBerR.valrevexDpName = "Bip2Feber"
        Me.FarBerR.valrevexGrpIndex = CType(1, Short)
        '
        'FarCntP2
        '
        Me.FarCntP2.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
