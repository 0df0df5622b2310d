<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class T1E1
    Inherits VALREVEX.UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabJvtStatus = New System.Windows.Forms.TabPage()
        Me.grbMode = New System.Windows.Forms.GroupBox()
        Me.OpModeAwake = New VALREVEX.valrevexComboBox()
        Me.OpModeSleep = New VALREVEX.valrevexComboBox()
        Me.UnitMode = New VALREVEX.valrevexComboBox()
        Me.lblUnitMode = New VALREVEX.valrevexHeader()
        Me.lblOperation = New VALREVEX.valrevexHeader()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.lblSlot = New VALREVEX.valrevexHeader()
        Me.lblShelf = New VALREVEX.valrevexHeader()
        Me.lblRack = New VALREVEX.valrevexHeader()
        Me.Slot = New VALREVEX.valrevexSpinBoxInt()
        Me.Shelf = New VALREVEX.valrevexSpinBoxInt()
        Me.Rack = New VALREVEX.valrevexSpinBoxInt()
        Me.grbMon = New System.Windows.Forms.GroupBox()
        Me.lblUnitStatus = New VALREVEX.valrevexHeader()
        Me.lblPdlBrdl = New VALREVEX.valrevexHeader()
        Me.lblTemperature = New VALREVEX.valrevexHeader()
        Me.Temperature = New VALREVEX.valrevexLabel()
        Me.PdlBrd = New VALREVEX.valrevexLabel()
        Me.ValrevexLabel1 = New VALREVEX.valrevexLabel()
        Me.grbJvtS = New System.Windows.Forms.GroupBox()
        Me.PortAlias7 = New VALREVEX.valrevexTextBox()
        Me.PortAlias6 = New VALREVEX.valrevexTextBox()
        Me.PortAlias5 = New VALREVEX.valrevexTextBox()
        Me.PortAlias4 = New VALREVEX.valrevexTextBox()
        Me.PortAlias3 = New VALREVEX.valrevexTextBox()
        Me.PortAlias2 = New VALREVEX.valrevexTextBox()
        Me.PortAlias1 = New VALREVEX.valrevexTextBox()
        Me.lblPortAlias = New VALREVEX.valrevexHeader()
        Me.PortSlot7 = New VALREVEX.valrevexComboBox()
        Me.Priority7 = New VALREVEX.valrevexComboBox()
        Me.Soy7 = New VALREVEX.valrevexComboBox()
        Me.Force7 = New VALREVEX.valrevexComboBox()
        Me.Xmt7 = New VALREVEX.valrevexComboBox()
        Me.Rcv7 = New VALREVEX.valrevexLabel()
        Me.LocCnt7 = New VALREVEX.valrevexLabel()
        Me.LocBer7 = New VALREVEX.valrevexLabel()
        Me.Thresh7 = New VALREVEX.valrevexComboBox()
        Me.FarCnt7 = New VALREVEX.valrevexLabel()
        Me.FarBer7 = New VALREVEX.valrevexLabel()
        Me.lblT1E1Main_7 = New System.Windows.Forms.Label()
        Me.VtTu7 = New VALREVEX.valrevexLabel()
        Me.Status7 = New VALREVEX.valrevexLabel()
        Me.Output7 = New VALREVEX.valrevexLabel()
        Me.PortSlot6 = New VALREVEX.valrevexComboBox()
        Me.Priority6 = New VALREVEX.valrevexComboBox()
        Me.Soy6 = New VALREVEX.valrevexComboBox()
        Me.Force6 = New VALREVEX.valrevexComboBox()
        Me.Xmt6 = New VALREVEX.valrevexComboBox()
        Me.Rcv6 = New VALREVEX.valrevexLabel()
        Me.LocCnt6 = New VALREVEX.valrevexLabel()
        Me.LocBer6 = New VALREVEX.valrevexLabel()
        Me.Thresh6 = New VALREVEX.valrevexComboBox()
        Me.FarCnt6 = New VALREVEX.valrevexLabel()
        Me.FarBer6 = New VALREVEX.valrevexLabel()
        Me.lblT1E1Main_6 = New System.Windows.Forms.Label()
        Me.VtTu6 = New VALREVEX.valrevexLabel()
        Me.Status6 = New VALREVEX.valrevexLabel()
        Me.Output6 = New VALREVEX.valrevexLabel()
        Me.PortSlot5 = New VALREVEX.valrevexComboBox()
        Me.Priority5 = New VALREVEX.valrevexComboBox()
        Me.Soy5 = New VALREVEX.valrevexComboBox()
        Me.Force5 = New VALREVEX.valrevexComboBox()
        Me.Xmt5 = New VALREVEX.valrevexComboBox()
        Me.Rcv5 = New VALREVEX.valrevexLabel()
        Me.LocCnt5 = New VALREVEX.valrevexLabel()
        Me.LocBer5 = New VALREVEX.valrevexLabel()
        Me.Thresh5 = New VALREVEX.valrevexComboBox()
        Me.FarCnt5 = New VALREVEX.valrevexLabel()
        Me.FarBer5 = New VALREVEX.valrevexLabel()
        Me.lblT1E1Main_5 = New System.Windows.Forms.Label()
        Me.VtTu5 = New VALREVEX.valrevexLabel()
        Me.Status5 = New VALREVEX.valrevexLabel()
        Me.Output5 = New VALREVEX.valrevexLabel()
        Me.PortSlot4 = New VALREVEX.valrevexComboBox()
        Me.PortSlot3 = New VALREVEX.valrevexComboBox()
        Me.PortSlot2 = New VALREVEX.valrevexComboBox()
        Me.PortSlot1 = New VALREVEX.valrevexComboBox()
        Me.btnClearAll = New VALREVEX.valrevexCheckBox()
        Me.Priority4 = New VALREVEX.valrevexComboBox()
        Me.Soy4 = New VALREVEX.valrevexComboBox()
        Me.Force4 = New VALREVEX.valrevexComboBox()
        Me.Xmt4 = New VALREVEX.valrevexComboBox()
        Me.Rcv4 = New VALREVEX.valrevexLabel()
        Me.LocCnt4 = New VALREVEX.valrevexLabel()
        Me.LocBer4 = New VALREVEX.valrevexLabel()
        Me.Thresh4 = New VALREVEX.valrevexComboBox()
        Me.FarCnt4 = New VALREVEX.valrevexLabel()
        Me.FarBer4 = New VALREVEX.valrevexLabel()
        Me.FarCnt3 = New VALREVEX.valrevexLabel()
        Me.FarCnt2 = New VALREVEX.valrevexLabel()
        Me.FarCnt1 = New VALREVEX.valrevexLabel()
        Me.FarBer3 = New VALREVEX.valrevexLabel()
        Me.FarBer2 = New VALREVEX.valrevexLabel()
        Me.FarBer1 = New VALREVEX.valrevexLabel()
        Me.lblFarBer = New VALREVEX.valrevexHeader()
        Me.lblFarCV = New VALREVEX.valrevexHeader()
        Me.lblRTest = New VALREVEX.valrevexHeader()
        Me.lblSoy = New VALREVEX.valrevexHeader()
        Me.lblVtTu = New VALREVEX.valrevexHeader()
        Me.lblT1E1Main_4 = New System.Windows.Forms.Label()
        Me.lblT1E1Main_3 = New System.Windows.Forms.Label()
        Me.lblT1E1Main_2 = New System.Windows.Forms.Label()
        Me.lblT1E1Main_1 = New System.Windows.Forms.Label()
        Me.VtTu4 = New VALREVEX.valrevexLabel()
        Me.Status4 = New VALREVEX.valrevexLabel()
        Me.Output4 = New VALREVEX.valrevexLabel()
        Me.VtTu3 = New VALREVEX.valrevexLabel()
        Me.Thresh3 = New VALREVEX.valrevexComboBox()
        Me.LocCnt3 = New VALREVEX.valrevexLabel()
        Me.LocBer3 = New VALREVEX.valrevexLabel()
        Me.Status3 = New VALREVEX.valrevexLabel()
        Me.Output3 = New VALREVEX.valrevexLabel()
        Me.Rcv3 = New VALREVEX.valrevexLabel()
        Me.Priority3 = New VALREVEX.valrevexComboBox()
        Me.VtTu2 = New VALREVEX.valrevexLabel()
        Me.Thresh2 = New VALREVEX.valrevexComboBox()
        Me.LocCnt2 = New VALREVEX.valrevexLabel()
        Me.LocBer2 = New VALREVEX.valrevexLabel()
        Me.Status2 = New VALREVEX.valrevexLabel()
        Me.Output2 = New VALREVEX.valrevexLabel()
        Me.Rcv2 = New VALREVEX.valrevexLabel()
        Me.Priority2 = New VALREVEX.valrevexComboBox()
        Me.lblForce = New VALREVEX.valrevexHeader()
        Me.VtTu1 = New VALREVEX.valrevexLabel()
        Me.lblPortSlot = New VALREVEX.valrevexHeader()
        Me.Thresh1 = New VALREVEX.valrevexComboBox()
        Me.LocCnt1 = New VALREVEX.valrevexLabel()
        Me.LocBer1 = New VALREVEX.valrevexLabel()
        Me.Status1 = New VALREVEX.valrevexLabel()
        Me.Output1 = New VALREVEX.valrevexLabel()
        Me.Rcv1 = New VALREVEX.valrevexLabel()
        Me.lblThreshold = New VALREVEX.valrevexHeader()
        Me.lblLocBer = New VALREVEX.valrevexHeader()
        Me.lblLocCV = New VALREVEX.valrevexHeader()
        Me.lblStatus = New VALREVEX.valrevexHeader()
        Me.lblOutput = New VALREVEX.valrevexHeader()
        Me.lblXTest = New VALREVEX.valrevexHeader()
        Me.lblPriority = New VALREVEX.valrevexHeader()
        Me.Priority1 = New VALREVEX.valrevexComboBox()
        Me.Soy1 = New VALREVEX.valrevexComboBox()
        Me.Soy2 = New VALREVEX.valrevexComboBox()
        Me.Soy3 = New VALREVEX.valrevexComboBox()
        Me.Force1 = New VALREVEX.valrevexComboBox()
        Me.Force2 = New VALREVEX.valrevexComboBox()
        Me.Force3 = New VALREVEX.valrevexComboBox()
        Me.Xmt1 = New VALREVEX.valrevexComboBox()
        Me.Xmt2 = New VALREVEX.valrevexComboBox()
        Me.Xmt3 = New VALREVEX.valrevexComboBox()
        Me.TabT1E1Status = New System.Windows.Forms.TabPage()
        Me.grbSetup = New System.Windows.Forms.GroupBox()
        Me.LboFt7 = New VALREVEX.valrevexLabel()
        Me.LboFt6 = New VALREVEX.valrevexLabel()
        Me.LboFt5 = New VALREVEX.valrevexLabel()
        Me.LboFt4 = New VALREVEX.valrevexLabel()
        Me.LboFt3 = New VALREVEX.valrevexLabel()
        Me.LboFt2 = New VALREVEX.valrevexLabel()
        Me.LboFt1 = New VALREVEX.valrevexLabel()
        Me.LboM7 = New VALREVEX.valrevexComboBox()
        Me.LineCode7 = New VALREVEX.valrevexComboBox()
        Me.lblT1E1Setup_7 = New System.Windows.Forms.Label()
        Me.LboM6 = New VALREVEX.valrevexComboBox()
        Me.LineCode6 = New VALREVEX.valrevexComboBox()
        Me.lblT1E1Setup_6 = New System.Windows.Forms.Label()
        Me.LboM5 = New VALREVEX.valrevexComboBox()
        Me.LineCode5 = New VALREVEX.valrevexComboBox()
        Me.lblT1E1Setup_5 = New System.Windows.Forms.Label()
        Me.LboM4 = New VALREVEX.valrevexComboBox()
        Me.LineCode4 = New VALREVEX.valrevexComboBox()
        Me.lblT1E1Setup_4 = New System.Windows.Forms.Label()
        Me.LboM3 = New VALREVEX.valrevexComboBox()
        Me.LineCode3 = New VALREVEX.valrevexComboBox()
        Me.lblT1E1Setup_3 = New System.Windows.Forms.Label()
        Me.LboM2 = New VALREVEX.valrevexComboBox()
        Me.LineCode2 = New VALREVEX.valrevexComboBox()
        Me.lblT1E1Setup_2 = New System.Windows.Forms.Label()
        Me.LboM1 = New VALREVEX.valrevexComboBox()
        Me.LineCode1 = New VALREVEX.valrevexComboBox()
        Me.lblLboFt = New VALREVEX.valrevexHeader()
        Me.lblLboM = New VALREVEX.valrevexHeader()
        Me.lblLineCode = New VALREVEX.valrevexHeader()
        Me.lblT1E1Setup_1 = New System.Windows.Forms.Label()
        Me.grbTests = New System.Windows.Forms.GroupBox()
        Me.PrbsCount7 = New VALREVEX.valrevexLabel()
        Me.PrbsCount6 = New VALREVEX.valrevexLabel()
        Me.PrbsCount5 = New VALREVEX.valrevexLabel()
        Me.PrbsCount4 = New VALREVEX.valrevexLabel()
        Me.PrbsCount3 = New VALREVEX.valrevexLabel()
        Me.PrbsCount2 = New VALREVEX.valrevexLabel()
        Me.PrbsCount1 = New VALREVEX.valrevexLabel()
        Me.InsertError7 = New VALREVEX.valrevexCheckBox()
        Me.InsertError6 = New VALREVEX.valrevexCheckBox()
        Me.InsertError5 = New VALREVEX.valrevexCheckBox()
        Me.PrbsAnalyzer7 = New VALREVEX.valrevexComboBox()
        Me.PrbsAnalyzer6 = New VALREVEX.valrevexComboBox()
        Me.PrbsAnalyzer5 = New VALREVEX.valrevexComboBox()
        Me.PrbsStatus7 = New VALREVEX.valrevexLabel()
        Me.PrbsStatus6 = New VALREVEX.valrevexLabel()
        Me.PrbsStatus5 = New VALREVEX.valrevexLabel()
        Me.PrbsGenerator7 = New VALREVEX.valrevexComboBox()
        Me.PrbsGenerator6 = New VALREVEX.valrevexComboBox()
        Me.PrbsGenerator5 = New VALREVEX.valrevexComboBox()
        Me.ForceAis7 = New VALREVEX.valrevexComboBox()
        Me.ForceAis6 = New VALREVEX.valrevexComboBox()
        Me.ForceAis5 = New VALREVEX.valrevexComboBox()
        Me.Loopback7 = New VALREVEX.valrevexComboBox()
        Me.Loopback6 = New VALREVEX.valrevexComboBox()
        Me.Loopback5 = New VALREVEX.valrevexComboBox()
        Me.lblT1E1Test_7 = New System.Windows.Forms.Label()
        Me.lblT1E1Test_6 = New System.Windows.Forms.Label()
        Me.lblT1E1Test_5 = New System.Windows.Forms.Label()
        Me.InsertError4 = New VALREVEX.valrevexCheckBox()
        Me.InsertError3 = New VALREVEX.valrevexCheckBox()
        Me.InsertError2 = New VALREVEX.valrevexCheckBox()
        Me.InsertError1 = New VALREVEX.valrevexCheckBox()
        Me.PrbsAnalyzer4 = New VALREVEX.valrevexComboBox()
        Me.PrbsAnalyzer3 = New VALREVEX.valrevexComboBox()
        Me.PrbsAnalyzer2 = New VALREVEX.valrevexComboBox()
        Me.PrbsAnalyzer1 = New VALREVEX.valrevexComboBox()
        Me.lblPrbsAnalyzer = New VALREVEX.valrevexHeader()
        Me.PrbsStatus4 = New VALREVEX.valrevexLabel()
        Me.PrbsStatus3 = New VALREVEX.valrevexLabel()
        Me.PrbsStatus2 = New VALREVEX.valrevexLabel()
        Me.PrbsStatus1 = New VALREVEX.valrevexLabel()
        Me.lblPrbsStatus = New VALREVEX.valrevexHeader()
        Me.PrbsGenerator4 = New VALREVEX.valrevexComboBox()
        Me.PrbsGenerator3 = New VALREVEX.valrevexComboBox()
        Me.PrbsGenerator2 = New VALREVEX.valrevexComboBox()
        Me.PrbsGenerator1 = New VALREVEX.valrevexComboBox()
        Me.lblPrbsGenerator = New VALREVEX.valrevexHeader()
        Me.ForceAis4 = New VALREVEX.valrevexComboBox()
        Me.ForceAis3 = New VALREVEX.valrevexComboBox()
        Me.ForceAis2 = New VALREVEX.valrevexComboBox()
        Me.ForceAis1 = New VALREVEX.valrevexComboBox()
        Me.lblForceAis = New VALREVEX.valrevexHeader()
        Me.Loopback4 = New VALREVEX.valrevexComboBox()
        Me.Loopback3 = New VALREVEX.valrevexComboBox()
        Me.Loopback2 = New VALREVEX.valrevexComboBox()
        Me.Loopback1 = New VALREVEX.valrevexComboBox()
        Me.lblLoopback = New VALREVEX.valrevexHeader()
        Me.lblT1E1Test_4 = New System.Windows.Forms.Label()
        Me.lblT1E1Test_3 = New System.Windows.Forms.Label()
        Me.lblT1E1Test_2 = New System.Windows.Forms.Label()
        Me.lblT1E1Test_1 = New System.Windows.Forms.Label()
        Me.grbInputMonitor = New System.Windows.Forms.GroupBox()
        Me.btnClearBpv7 = New VALREVEX.valrevexCheckBox()
        Me.btnClearBpv6 = New VALREVEX.valrevexCheckBox()
        Me.btnClearBpv5 = New VALREVEX.valrevexCheckBox()
        Me.BpvSeconds7 = New VALREVEX.valrevexLabel()
        Me.BpvSeconds6 = New VALREVEX.valrevexLabel()
        Me.BpvSeconds5 = New VALREVEX.valrevexLabel()
        Me.T1E1Status7 = New VALREVEX.valrevexLabel()
        Me.T1E1Status6 = New VALREVEX.valrevexLabel()
        Me.T1E1Status5 = New VALREVEX.valrevexLabel()
        Me.AlarmEnable7 = New VALREVEX.valrevexComboBox()
        Me.AlarmEnable6 = New VALREVEX.valrevexComboBox()
        Me.AlarmEnable5 = New VALREVEX.valrevexComboBox()
        Me.lblT1E1Monitor_7 = New System.Windows.Forms.Label()
        Me.lblT1E1Monitor_6 = New System.Windows.Forms.Label()
        Me.lblT1E1Monitor_5 = New System.Windows.Forms.Label()
        Me.btnClearBpvAll = New VALREVEX.valrevexCheckBox()
        Me.btnClearBpv4 = New VALREVEX.valrevexCheckBox()
        Me.btnClearBpv3 = New VALREVEX.valrevexCheckBox()
        Me.btnClearBpv2 = New VALREVEX.valrevexCheckBox()
        Me.btnClearBpv1 = New VALREVEX.valrevexCheckBox()
        Me.BpvSeconds4 = New VALREVEX.valrevexLabel()
        Me.BpvSeconds3 = New VALREVEX.valrevexLabel()
        Me.BpvSeconds2 = New VALREVEX.valrevexLabel()
        Me.BpvSeconds1 = New VALREVEX.valrevexLabel()
        Me.lblBpvSeconds = New VALREVEX.valrevexHeader()
        Me.T1E1Status4 = New VALREVEX.valrevexLabel()
        Me.T1E1Status3 = New VALREVEX.valrevexLabel()
        Me.T1E1Status2 = New VALREVEX.valrevexLabel()
        Me.T1E1Status1 = New VALREVEX.valrevexLabel()
        Me.lblT1E1Status = New VALREVEX.valrevexHeader()
        Me.AlarmEnable4 = New VALREVEX.valrevexComboBox()
        Me.AlarmEnable3 = New VALREVEX.valrevexComboBox()
        Me.AlarmEnable2 = New VALREVEX.valrevexComboBox()
        Me.AlarmEnable1 = New VALREVEX.valrevexComboBox()
        Me.lblAlmEnable = New VALREVEX.valrevexHeader()
        Me.lblT1E1Monitor_4 = New System.Windows.Forms.Label()
        Me.lblT1E1Monitor_3 = New System.Windows.Forms.Label()
        Me.lblT1E1Monitor_2 = New System.Windows.Forms.Label()
        Me.lblT1E1Monitor_1 = New System.Windows.Forms.Label()
        Me.TabJvtData = New System.Windows.Forms.TabPage()
        Me.grbVtTuSelection = New System.Windows.Forms.GroupBox()
        Me.rbSlot7 = New System.Windows.Forms.RadioButton()
        Me.rbSlot6 = New System.Windows.Forms.RadioButton()
        Me.rbSlot5 = New System.Windows.Forms.RadioButton()
        Me.rbSlot4 = New System.Windows.Forms.RadioButton()
        Me.rbSlot3 = New System.Windows.Forms.RadioButton()
        Me.rbSlot2 = New System.Windows.Forms.RadioButton()
        Me.rbSlot1 = New System.Windows.Forms.RadioButton()
        Me.pnlLegend = New System.Windows.Forms.Panel()
        Me.lblV5 = New System.Windows.Forms.Label()
        Me.lblV2 = New System.Windows.Forms.Label()
        Me.lblV1 = New System.Windows.Forms.Label()
        Me.grbJvtData = New System.Windows.Forms.GroupBox()
        Me.jvtDataTableT1 = New VALREVEX.valrevexJvtData()
        Me.lblNoAssigned = New System.Windows.Forms.Label()
        Me.jvtDataTableE1 = New VALREVEX.valrevexTtuData()
        Me.MainTabControl.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbMode.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMon.SuspendLayout()
        Me.grbJvtS.SuspendLayout()
        Me.TabT1E1Status.SuspendLayout()
        Me.grbSetup.SuspendLayout()
        Me.grbTests.SuspendLayout()
        Me.grbInputMonitor.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbVtTuSelection.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(688, 24)
        Me.lblUnitName.Text = "T1/E1 (86437-41)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(3, 529)
        Me.lblHelp.Size = New System.Drawing.Size(682, 59)
        Me.lblHelp.TabIndex = 3
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabT1E1Status)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(4, 27)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(686, 500)
        Me.MainTabControl.TabIndex = 2
        Me.MainTabControl.Visible = False
        '
        'TabJvtStatus
        '
        Me.TabJvtStatus.Controls.Add(Me.grbMode)
        Me.TabJvtStatus.Controls.Add(Me.grbLocation)
        Me.TabJvtStatus.Controls.Add(Me.grbMon)
        Me.TabJvtStatus.Controls.Add(Me.grbJvtS)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(678, 473)
        Me.TabJvtStatus.TabIndex = 0
        Me.TabJvtStatus.Text = "Main"
        Me.TabJvtStatus.ToolTipText = "Main Unit Information"
        '
        'grbMode
        '
        Me.grbMode.Controls.Add(Me.OpModeAwake)
        Me.grbMode.Controls.Add(Me.OpModeSleep)
        Me.grbMode.Controls.Add(Me.UnitMode)
        Me.grbMode.Controls.Add(Me.lblUnitMode)
        Me.grbMode.Controls.Add(Me.lblOperation)
        Me.grbMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMode.Location = New System.Drawing.Point(4, 366)
        Me.grbMode.Name = "grbMode"
        Me.grbMode.Size = New System.Drawing.Size(284, 48)
        Me.grbMode.TabIndex = 125
        Me.grbMode.TabStop = False
        Me.grbMode.Text = "Mode"
        '
        'OpModeAwake
        '
        Me.OpModeAwake.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeAwake.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeAwake.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeAwake.ForeColor = System.Drawing.Color.Black
        Me.OpModeAwake.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.OpModeAwake.ItemHeight = 13
        Me.OpModeAwake.Location = New System.Drawing.Point(188, 17)
        Me.OpModeAwake.MaxDropDownItems = 20
        Me.OpModeAwake.Name = "OpModeAwake"
        Me.OpModeAwake.Size = New System.Drawing.Size(85, 21)
        Me.OpModeAwake.TabIndex = 129
        Me.OpModeAwake.ValuesToDiscard = Nothing
        Me.OpModeAwake.ValuesToKeep = Nothing
        Me.OpModeAwake.valrevexDisableText = False
        Me.OpModeAwake.valrevexDpAdditionalValue = Nothing
        Me.OpModeAwake.valrevexDpMax = 0
        Me.OpModeAwake.valrevexDpMin = 0
        Me.OpModeAwake.valrevexDpName = "OpModeAwake"
        Me.OpModeAwake.valrevexGrpIndex = 1
        '
        'OpModeSleep
        '
        Me.OpModeSleep.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeSleep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeSleep.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeSleep.ForeColor = System.Drawing.Color.Black
        Me.OpModeSleep.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.OpModeSleep.ItemHeight = 13
        Me.OpModeSleep.Location = New System.Drawing.Point(188, 17)
        Me.OpModeSleep.MaxDropDownItems = 20
        Me.OpModeSleep.Name = "OpModeSleep"
        Me.OpModeSleep.Size = New System.Drawing.Size(85, 21)
        Me.OpModeSleep.TabIndex = 130
        Me.OpModeSleep.ValuesToDiscard = Nothing
        Me.OpModeSleep.ValuesToKeep = Nothing
        Me.OpModeSleep.valrevexDisableText = False
        Me.OpModeSleep.valrevexDpAdditionalValue = Nothing
        Me.OpModeSleep.valrevexDpMax = 0
        Me.OpModeSleep.valrevexDpMin = 0
        Me.OpModeSleep.valrevexDpName = "OpModeSleep"
        Me.OpModeSleep.valrevexGrpIndex = 1
        '
        'UnitMode
        '
        Me.UnitMode.BackColor = System.Drawing.SystemColors.Window
        Me.UnitMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.UnitMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitMode.ForeColor = System.Drawing.Color.Black
        Me.UnitMode.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.UnitMode.ItemHeight = 13
        Me.UnitMode.Location = New System.Drawing.Point(44, 18)
        Me.UnitMode.MaxDropDownItems = 20
        Me.UnitMode.Name = "UnitMode"
        Me.UnitMode.Size = New System.Drawing.Size(67, 21)
        Me.UnitMode.TabIndex = 127
        Me.UnitMode.ValuesToDiscard = Nothing
        Me.UnitMode.ValuesToKeep = Nothing
        Me.UnitMode.valrevexDisableText = False
        Me.UnitMode.valrevexDpAdditionalValue = Nothing
        Me.UnitMode.valrevexDpMax = 0
        Me.UnitMode.valrevexDpMin = 0
        Me.UnitMode.valrevexDpName = "UnitMode"
        Me.UnitMode.valrevexGrpIndex = 1
        '
        'lblUnitMode
        '
        Me.lblUnitMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitMode.Location = New System.Drawing.Point(6, 18)
        Me.lblUnitMode.Name = "lblUnitMode"
        Me.lblUnitMode.Size = New System.Drawing.Size(88, 19)
        Me.lblUnitMode.TabIndex = 126
        Me.lblUnitMode.Text = "PDH"
        Me.lblUnitMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitMode.valrevexDpName = "UnitMode"
        Me.lblUnitMode.valrevexGrpIndex = 1
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(127, 18)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(88, 19)
        Me.lblOperation.TabIndex = 128
        Me.lblOperation.Text = "Operation"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOperation.valrevexDpName = "OpModeAwake"
        Me.lblOperation.valrevexGrpIndex = 1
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
        Me.grbLocation.Location = New System.Drawing.Point(4, 422)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(284, 40)
        Me.grbLocation.TabIndex = 131
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(194, 13)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(28, 21)
        Me.lblSlot.TabIndex = 136
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(100, 13)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(36, 21)
        Me.lblShelf.TabIndex = 134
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
        Me.lblRack.TabIndex = 132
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
        Me.Slot.Location = New System.Drawing.Point(222, 13)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 137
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
        Me.Shelf.Location = New System.Drawing.Point(136, 13)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 135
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
        Me.Rack.TabIndex = 133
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
        Me.grbMon.Location = New System.Drawing.Point(340, 373)
        Me.grbMon.Name = "grbMon"
        Me.grbMon.Size = New System.Drawing.Size(332, 89)
        Me.grbMon.TabIndex = 138
        Me.grbMon.TabStop = False
        Me.grbMon.Text = "Unit Monitor"
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 19)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(85, 19)
        Me.lblUnitStatus.TabIndex = 139
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'lblPdlBrdl
        '
        Me.lblPdlBrdl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPdlBrdl.Location = New System.Drawing.Point(8, 40)
        Me.lblPdlBrdl.Name = "lblPdlBrdl"
        Me.lblPdlBrdl.Size = New System.Drawing.Size(85, 19)
        Me.lblPdlBrdl.TabIndex = 141
        Me.lblPdlBrdl.Text = "Paddleboard"
        Me.lblPdlBrdl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPdlBrdl.valrevexDpName = "Paddleboard"
        Me.lblPdlBrdl.valrevexGrpIndex = 1
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 61)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(85, 19)
        Me.lblTemperature.TabIndex = 143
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
        Me.Temperature.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Temperature.Location = New System.Drawing.Point(93, 61)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(233, 19)
        Me.Temperature.TabIndex = 144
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
        Me.PdlBrd.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.PdlBrd.Location = New System.Drawing.Point(93, 40)
        Me.PdlBrd.Name = "PdlBrd"
        Me.PdlBrd.Size = New System.Drawing.Size(233, 19)
        Me.PdlBrd.TabIndex = 142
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
        Me.ValrevexLabel1.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(93, 19)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(233, 19)
        Me.ValrevexLabel1.TabIndex = 140
        Me.ValrevexLabel1.Text = "-"
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "UnitStatus"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        'grbJvtS
        '
        Me.grbJvtS.Controls.Add(Me.PortAlias7)
        Me.grbJvtS.Controls.Add(Me.PortAlias6)
        Me.grbJvtS.Controls.Add(Me.PortAlias5)
        Me.grbJvtS.Controls.Add(Me.PortAlias4)
        Me.grbJvtS.Controls.Add(Me.PortAlias3)
        Me.grbJvtS.Controls.Add(Me.PortAlias2)
        Me.grbJvtS.Controls.Add(Me.PortAlias1)
        Me.grbJvtS.Controls.Add(Me.lblPortAlias)
        Me.grbJvtS.Controls.Add(Me.PortSlot7)
        Me.grbJvtS.Controls.Add(Me.Priority7)
        Me.grbJvtS.Controls.Add(Me.Soy7)
        Me.grbJvtS.Controls.Add(Me.Force7)
        Me.grbJvtS.Controls.Add(Me.Xmt7)
        Me.grbJvtS.Controls.Add(Me.Rcv7)
        Me.grbJvtS.Controls.Add(Me.LocCnt7)
        Me.grbJvtS.Controls.Add(Me.LocBer7)
        Me.grbJvtS.Controls.Add(Me.Thresh7)
        Me.grbJvtS.Controls.Add(Me.FarCnt7)
        Me.grbJvtS.Controls.Add(Me.FarBer7)
        Me.grbJvtS.Controls.Add(Me.lblT1E1Main_7)
        Me.grbJvtS.Controls.Add(Me.VtTu7)
        Me.grbJvtS.Controls.Add(Me.Status7)
        Me.grbJvtS.Controls.Add(Me.Output7)
        Me.grbJvtS.Controls.Add(Me.PortSlot6)
        Me.grbJvtS.Controls.Add(Me.Priority6)
        Me.grbJvtS.Controls.Add(Me.Soy6)
        Me.grbJvtS.Controls.Add(Me.Force6)
        Me.grbJvtS.Controls.Add(Me.Xmt6)
        Me.grbJvtS.Controls.Add(Me.Rcv6)
        Me.grbJvtS.Controls.Add(Me.LocCnt6)
        Me.grbJvtS.Controls.Add(Me.LocBer6)
        Me.grbJvtS.Controls.Add(Me.Thresh6)
        Me.grbJvtS.Controls.Add(Me.FarCnt6)
        Me.grbJvtS.Controls.Add(Me.FarBer6)
        Me.grbJvtS.Controls.Add(Me.lblT1E1Main_6)
        Me.grbJvtS.Controls.Add(Me.VtTu6)
        Me.grbJvtS.Controls.Add(Me.Status6)
        Me.grbJvtS.Controls.Add(Me.Output6)
        Me.grbJvtS.Controls.Add(Me.PortSlot5)
        Me.grbJvtS.Controls.Add(Me.Priority5)
        Me.grbJvtS.Controls.Add(Me.Soy5)
        Me.grbJvtS.Controls.Add(Me.Force5)
        Me.grbJvtS.Controls.Add(Me.Xmt5)
        Me.grbJvtS.Controls.Add(Me.Rcv5)
        Me.grbJvtS.Controls.Add(Me.LocCnt5)
        Me.grbJvtS.Controls.Add(Me.LocBer5)
        Me.grbJvtS.Controls.Add(Me.Thresh5)
        Me.grbJvtS.Controls.Add(Me.FarCnt5)
        Me.grbJvtS.Controls.Add(Me.FarBer5)
        Me.grbJvtS.Controls.Add(Me.lblT1E1Main_5)
        Me.grbJvtS.Controls.Add(Me.VtTu5)
        Me.grbJvtS.Controls.Add(Me.Status5)
        Me.grbJvtS.Controls.Add(Me.Output5)
        Me.grbJvtS.Controls.Add(Me.PortSlot4)
        Me.grbJvtS.Controls.Add(Me.PortSlot3)
        Me.grbJvtS.Controls.Add(Me.PortSlot2)
        Me.grbJvtS.Controls.Add(Me.PortSlot1)
        Me.grbJvtS.Controls.Add(Me.btnClearAll)
        Me.grbJvtS.Controls.Add(Me.Priority4)
        Me.grbJvtS.Controls.Add(Me.Soy4)
        Me.grbJvtS.Controls.Add(Me.Force4)
        Me.grbJvtS.Controls.Add(Me.Xmt4)
        Me.grbJvtS.Controls.Add(Me.Rcv4)
        Me.grbJvtS.Controls.Add(Me.LocCnt4)
        Me.grbJvtS.Controls.Add(Me.LocBer4)
        Me.grbJvtS.Controls.Add(Me.Thresh4)
        Me.grbJvtS.Controls.Add(Me.FarCnt4)
        Me.grbJvtS.Controls.Add(Me.FarBer4)
        Me.grbJvtS.Controls.Add(Me.FarCnt3)
        Me.grbJvtS.Controls.Add(Me.FarCnt2)
        Me.grbJvtS.Controls.Add(Me.FarCnt1)
        Me.grbJvtS.Controls.Add(Me.FarBer3)
        Me.grbJvtS.Controls.Add(Me.FarBer2)
        Me.grbJvtS.Controls.Add(Me.FarBer1)
        Me.grbJvtS.Controls.Add(Me.lblFarBer)
        Me.grbJvtS.Controls.Add(Me.lblFarCV)
        Me.grbJvtS.Controls.Add(Me.lblRTest)
        Me.grbJvtS.Controls.Add(Me.lblSoy)
        Me.grbJvtS.Controls.Add(Me.lblVtTu)
        Me.grbJvtS.Controls.Add(Me.lblT1E1Main_4)
        Me.grbJvtS.Controls.Add(Me.lblT1E1Main_3)
        Me.grbJvtS.Controls.Add(Me.lblT1E1Main_2)
        Me.grbJvtS.Controls.Add(Me.lblT1E1Main_1)
        Me.grbJvtS.Controls.Add(Me.VtTu4)
        Me.grbJvtS.Controls.Add(Me.Status4)
        Me.grbJvtS.Controls.Add(Me.Output4)
        Me.grbJvtS.Controls.Add(Me.VtTu3)
        Me.grbJvtS.Controls.Add(Me.Thresh3)
        Me.grbJvtS.Controls.Add(Me.LocCnt3)
        Me.grbJvtS.Controls.Add(Me.LocBer3)
        Me.grbJvtS.Controls.Add(Me.Status3)
        Me.grbJvtS.Controls.Add(Me.Output3)
        Me.grbJvtS.Controls.Add(Me.Rcv3)
        Me.grbJvtS.Controls.Add(Me.Priority3)
        Me.grbJvtS.Controls.Add(Me.VtTu2)
        Me.grbJvtS.Controls.Add(Me.Thresh2)
        Me.grbJvtS.Controls.Add(Me.LocCnt2)
        Me.grbJvtS.Controls.Add(Me.LocBer2)
        Me.grbJvtS.Controls.Add(Me.Status2)
        Me.grbJvtS.Controls.Add(Me.Output2)
        Me.grbJvtS.Controls.Add(Me.Rcv2)
        Me.grbJvtS.Controls.Add(Me.Priority2)
        Me.grbJvtS.Controls.Add(Me.lblForce)
        Me.grbJvtS.Controls.Add(Me.VtTu1)
        Me.grbJvtS.Controls.Add(Me.lblPortSlot)
        Me.grbJvtS.Controls.Add(Me.Thresh1)
        Me.grbJvtS.Controls.Add(Me.LocCnt1)
        Me.grbJvtS.Controls.Add(Me.LocBer1)
        Me.grbJvtS.Controls.Add(Me.Status1)
        Me.grbJvtS.Controls.Add(Me.Output1)
        Me.grbJvtS.Controls.Add(Me.Rcv1)
        Me.grbJvtS.Controls.Add(Me.lblThreshold)
        Me.grbJvtS.Controls.Add(Me.lblLocBer)
        Me.grbJvtS.Controls.Add(Me.lblLocCV)
        Me.grbJvtS.Controls.Add(Me.lblStatus)
        Me.grbJvtS.Controls.Add(Me.lblOutput)
        Me.grbJvtS.Controls.Add(Me.lblXTest)
        Me.grbJvtS.Controls.Add(Me.lblPriority)
        Me.grbJvtS.Controls.Add(Me.Priority1)
        Me.grbJvtS.Controls.Add(Me.Soy1)
        Me.grbJvtS.Controls.Add(Me.Soy2)
        Me.grbJvtS.Controls.Add(Me.Soy3)
        Me.grbJvtS.Controls.Add(Me.Force1)
        Me.grbJvtS.Controls.Add(Me.Force2)
        Me.grbJvtS.Controls.Add(Me.Force3)
        Me.grbJvtS.Controls.Add(Me.Xmt1)
        Me.grbJvtS.Controls.Add(Me.Xmt2)
        Me.grbJvtS.Controls.Add(Me.Xmt3)
        Me.grbJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtS.Location = New System.Drawing.Point(4, 6)
        Me.grbJvtS.Name = "grbJvtS"
        Me.grbJvtS.Size = New System.Drawing.Size(668, 354)
        Me.grbJvtS.TabIndex = 4
        Me.grbJvtS.TabStop = False
        Me.grbJvtS.Text = "Setup"
        '
        'PortAlias7
        '
        Me.PortAlias7.BackColor = System.Drawing.SystemColors.Window
        Me.PortAlias7.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAlias7.ForeColor = System.Drawing.Color.Black
        Me.PortAlias7.Location = New System.Drawing.Point(580, 30)
        Me.PortAlias7.MaxLength = 20
        Me.PortAlias7.Name = "PortAlias7"
        Me.PortAlias7.Size = New System.Drawing.Size(80, 20)
        Me.PortAlias7.TabIndex = 132
        Me.PortAlias7.valrevexDisableText = False
        Me.PortAlias7.valrevexDpName = "PortAlias7"
        Me.PortAlias7.valrevexGrpIndex = 1
        '
        'PortAlias6
        '
        Me.PortAlias6.BackColor = System.Drawing.SystemColors.Window
        Me.PortAlias6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAlias6.ForeColor = System.Drawing.Color.Black
        Me.PortAlias6.Location = New System.Drawing.Point(499, 30)
        Me.PortAlias6.MaxLength = 20
        Me.PortAlias6.Name = "PortAlias6"
        Me.PortAlias6.Size = New System.Drawing.Size(80, 20)
        Me.PortAlias6.TabIndex = 131
        Me.PortAlias6.valrevexDisableText = False
        Me.PortAlias6.valrevexDpName = "PortAlias6"
        Me.PortAlias6.valrevexGrpIndex = 1
        '
        'PortAlias5
        '
        Me.PortAlias5.BackColor = System.Drawing.SystemColors.Window
        Me.PortAlias5.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAlias5.ForeColor = System.Drawing.Color.Black
        Me.PortAlias5.Location = New System.Drawing.Point(418, 30)
        Me.PortAlias5.MaxLength = 20
        Me.PortAlias5.Name = "PortAlias5"
        Me.PortAlias5.Size = New System.Drawing.Size(80, 20)
        Me.PortAlias5.TabIndex = 130
        Me.PortAlias5.valrevexDisableText = False
        Me.PortAlias5.valrevexDpName = "PortAlias5"
        Me.PortAlias5.valrevexGrpIndex = 1
        '
        'PortAlias4
        '
        Me.PortAlias4.BackColor = System.Drawing.SystemColors.Window
        Me.PortAlias4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAlias4.ForeColor = System.Drawing.Color.Black
        Me.PortAlias4.Location = New System.Drawing.Point(337, 30)
        Me.PortAlias4.MaxLength = 20
        Me.PortAlias4.Name = "PortAlias4"
        Me.PortAlias4.Size = New System.Drawing.Size(80, 20)
        Me.PortAlias4.TabIndex = 129
        Me.PortAlias4.valrevexDisableText = False
        Me.PortAlias4.valrevexDpName = "PortAlias4"
        Me.PortAlias4.valrevexGrpIndex = 1
        '
        'PortAlias3
        '
        Me.PortAlias3.BackColor = System.Drawing.SystemColors.Window
        Me.PortAlias3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAlias3.ForeColor = System.Drawing.Color.Black
        Me.PortAlias3.Location = New System.Drawing.Point(256, 30)
        Me.PortAlias3.MaxLength = 20
        Me.PortAlias3.Name = "PortAlias3"
        Me.PortAlias3.Size = New System.Drawing.Size(80, 20)
        Me.PortAlias3.TabIndex = 128
        Me.PortAlias3.valrevexDisableText = False
        Me.PortAlias3.valrevexDpName = "PortAlias3"
        Me.PortAlias3.valrevexGrpIndex = 1
        '
        'PortAlias2
        '
        Me.PortAlias2.BackColor = System.Drawing.SystemColors.Window
        Me.PortAlias2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAlias2.ForeColor = System.Drawing.Color.Black
        Me.PortAlias2.Location = New System.Drawing.Point(175, 30)
        Me.PortAlias2.MaxLength = 20
        Me.PortAlias2.Name = "PortAlias2"
        Me.PortAlias2.Size = New System.Drawing.Size(80, 20)
        Me.PortAlias2.TabIndex = 127
        Me.PortAlias2.valrevexDisableText = False
        Me.PortAlias2.valrevexDpName = "PortAlias2"
        Me.PortAlias2.valrevexGrpIndex = 1
        '
        'PortAlias1
        '
        Me.PortAlias1.BackColor = System.Drawing.SystemColors.Window
        Me.PortAlias1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAlias1.ForeColor = System.Drawing.Color.Black
        Me.PortAlias1.Location = New System.Drawing.Point(94, 30)
        Me.PortAlias1.MaxLength = 20
        Me.PortAlias1.Name = "PortAlias1"
        Me.PortAlias1.Size = New System.Drawing.Size(80, 20)
        Me.PortAlias1.TabIndex = 126
        Me.PortAlias1.valrevexDisableText = False
        Me.PortAlias1.valrevexDpName = "PortAlias1"
        Me.PortAlias1.valrevexGrpIndex = 1
        '
        'lblPortAlias
        '
        Me.lblPortAlias.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortAlias.Location = New System.Drawing.Point(6, 30)
        Me.lblPortAlias.Name = "lblPortAlias"
        Me.lblPortAlias.Size = New System.Drawing.Size(88, 18)
        Me.lblPortAlias.TabIndex = 125
        Me.lblPortAlias.Text = "Port Alias"
        Me.lblPortAlias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortAlias.valrevexDpName = "PortAlias1"
        Me.lblPortAlias.valrevexGrpIndex = 1
        '
        'PortSlot7
        '
        Me.PortSlot7.BackColor = System.Drawing.SystemColors.Window
        Me.PortSlot7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSlot7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlot7.ForeColor = System.Drawing.Color.Black
        Me.PortSlot7.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.PortSlot7.ItemHeight = 13
        Me.PortSlot7.Location = New System.Drawing.Point(580, 104)
        Me.PortSlot7.MaxDropDownItems = 15
        Me.PortSlot7.Name = "PortSlot7"
        Me.PortSlot7.Size = New System.Drawing.Size(80, 21)
        Me.PortSlot7.TabIndex = 43
        Me.PortSlot7.ValuesToDiscard = Nothing
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

End Class
