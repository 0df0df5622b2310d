Partial Public Class STM1
	Inherits UnitBaseControl

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.MainTabControl = New System.Windows.Forms.TabControl
		Me.tabUnit = New System.Windows.Forms.TabPage
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.ValrevexLabel3 = New valrevexLabel
		Me.ValrevexHeader5 = New valrevexHeader
		Me.ValrevexLabel2 = New valrevexLabel
		Me.ValrevexHeader4 = New valrevexHeader
		Me.ValrevexLabel1 = New valrevexLabel
		Me.ValrevexHeader3 = New valrevexHeader
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.PathStatus = New valrevexLabel
		Me.Label1 = New System.Windows.Forms.Label
		Me.MplexSectionStatus = New valrevexLabel
		Me.RegSectionStatus = New valrevexLabel
		Me.ValrevexCheckBox1 = New valrevexCheckBox
		Me.ValrevexLabel32 = New valrevexLabel
		Me.ValrevexLabel33 = New valrevexLabel
		Me.B3FebeCount = New valrevexLabel
		Me.B3FebeBer = New valrevexLabel
		Me.B3Count = New valrevexLabel
		Me.B3Ber = New valrevexLabel
		Me.ValrevexLabel39 = New valrevexLabel
		Me.ValrevexLabel40 = New valrevexLabel
		Me.B2FebeCount = New valrevexLabel
		Me.B2FebeBer = New valrevexLabel
		Me.ValrevexLabel43 = New valrevexLabel
		Me.ValrevexLabel45 = New valrevexLabel
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.ValrevexComboBox2 = New valrevexComboBox
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.B2Count = New valrevexLabel
		Me.B1Count = New valrevexLabel
		Me.B2Ber = New valrevexLabel
		Me.B1Ber = New valrevexLabel
		Me.ValrevexComboBox1 = New valrevexComboBox
		Me.ValrevexHeader8 = New valrevexHeader
		Me.ValrevexHeader9 = New valrevexHeader
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.grbSonet = New System.Windows.Forms.GroupBox
		Me.ValrevexLabel5 = New valrevexLabel
		Me.ValrevexLabel4 = New valrevexLabel
		Me.PllVoltage = New valrevexLabel
		Me.SyncType = New valrevexComboBox
		Me.ValrevexComboBox7 = New valrevexComboBox
		Me.ValrevexComboBox6 = New valrevexComboBox
		Me.SyncMode = New valrevexLabel
		Me.lblSyncType = New valrevexHeader
		Me.ValrevexHeader1 = New valrevexHeader
		Me.ValrevexHeader2 = New valrevexHeader
		Me.lblSyncMode = New valrevexHeader
		Me.ValrevexHeader6 = New valrevexHeader
		Me.ValrevexHeader7 = New valrevexHeader
		Me.lblPllVoltage = New valrevexHeader
		Me.grbOptics = New System.Windows.Forms.GroupBox
		Me.FotId = New valrevexLabel
		Me.lblFotId = New valrevexHeader
		Me.OpticLevelFail = New valrevexSpinBoxText
		Me.lblLaserCurrent = New valrevexHeader
		Me.LaserCurrent = New valrevexLabel
		Me.OpticRcvLevel = New valrevexLabel
		Me.lblOpticLevelFail = New valrevexHeader
		Me.OpticLevelAlm = New valrevexSpinBoxText
		Me.lblOpticLevelAlm = New valrevexHeader
		Me.lblOpticRcvLevel = New valrevexHeader
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.UnitTemperature = New valrevexLabel
		Me.FotTemperature = New valrevexLabel
		Me.UnitStatus = New valrevexLabel
		Me.lblUnitTemperature = New valrevexHeader
		Me.lblFotTemperature = New valrevexHeader
		Me.lblUnitStatus = New valrevexHeader
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.LoopbackMode = New valrevexComboBox
		Me.ForceAis = New valrevexComboBox
		Me.lblForceAis = New valrevexHeader
		Me.lblLoopbackMode = New valrevexHeader
		Me.tabTsi = New System.Windows.Forms.TabPage
		Me.ValrevexTsiSTM11 = New valrevexTsiSTM1
		Me.valrevexModeY = New valrevexComboBox
		Me.ValrevexLabel98 = New valrevexLabel
		Me.Label35 = New System.Windows.Forms.Label
		Me.ValrevexLabel97 = New valrevexLabel
		Me.valrevexModeZ = New valrevexComboBox
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.tabJifPorts = New System.Windows.Forms.TabPage
		Me.grpPortX = New System.Windows.Forms.GroupBox
		Me.TIFPortMode3 = New valrevexComboBox
		Me.TIFPortMode2 = New valrevexComboBox
		Me.TIFPortMode1 = New valrevexComboBox
		Me.ValrevexTIFport1 = New valrevexTIFport
		Me.TabVT = New System.Windows.Forms.TabPage
		Me.grpVTinfo = New System.Windows.Forms.GroupBox
		Me.TuTifPortSlot = New Global.VALREVEX.valrevexGridColumn
		Me.TuTifPort = New Global.VALREVEX.valrevexGridColumn
		Me.TuType = New Global.VALREVEX.valrevexGridColumn
		Me.TuTest = New Global.VALREVEX.valrevexGridColumn
		Me.TuRdi = New Global.VALREVEX.valrevexGridColumn
		Me.TuOnline = New Global.VALREVEX.valrevexGridColumn
		Me.TuStatus = New Global.VALREVEX.valrevexGridColumn
		Me.lblTuTifPort = New valrevexHeader
		Me.lblTu = New System.Windows.Forms.Label
		Me.ColumnTus = New EnumColumn
		Me.lblTuType = New valrevexHeader
		Me.lblTuTest = New valrevexHeader
		Me.lblTuRdi = New valrevexHeader
		Me.lblTuOnline = New valrevexHeader
		Me.lblTuStatus = New valrevexHeader
		Me.lblTuTifPortSlot = New valrevexHeader
		Me.TabHistory = New System.Windows.Forms.TabPage
		Me.grpB2Hist = New System.Windows.Forms.GroupBox
		Me.ValrevexLabel6 = New valrevexLabel
		Me.ValrevexHeader10 = New valrevexHeader
		Me.ErrorHist = New Global.VALREVEX.valrevexErrorHist
		Me.ValrevexCheckBox2 = New valrevexCheckBox
		Me.B2CellPeriod = New valrevexComboBox
		Me.lblB1CellPeriod = New valrevexHeader
		Me.MainTabControl.SuspendLayout()
		Me.tabUnit.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.grbSonet.SuspendLayout()
		Me.grbOptics.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.tabTsi.SuspendLayout()
		Me.tabJifPorts.SuspendLayout()
		Me.grpPortX.SuspendLayout()
		Me.TabVT.SuspendLayout()
		Me.grpVTinfo.SuspendLayout()
		Me.TabHistory.SuspendLayout()
		Me.grpB2Hist.SuspendLayout()
		Me.SuspendLayout()
		'
		'lblHelp
		'
		Me.lblHelp.Location = New System.Drawing.Point(0, 480)
		Me.lblHelp.Name = "lblHelp"
		Me.lblHelp.Size = New System.Drawing.Size(535, 62)
		'
		'lblUnitName
		'
		Me.lblUnitName.Name = "lblUnitName"
		Me.lblUnitName.Size = New System.Drawing.Size(536, 24)
		Me.lblUnitName.Text = "STM-1 Aggregate (86432)"
		'
		'MainTabControl
		'
		Me.MainTabControl.Controls.Add(Me.tabUnit)
		Me.MainTabControl.Controls.Add(Me.tabTsi)
		Me.MainTabControl.Controls.Add(Me.tabJifPorts)
		Me.MainTabControl.Controls.Add(Me.TabVT)
		Me.MainTabControl.Controls.Add(Me.TabHistory)
		Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MainTabControl.ItemSize = New System.Drawing.Size(42, 17)
		Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
		Me.MainTabControl.Name = "MainTabControl"
		Me.MainTabControl.SelectedIndex = 0
		Me.MainTabControl.ShowToolTips = True
		Me.MainTabControl.Size = New System.Drawing.Size(536, 456)
		Me.MainTabControl.TabIndex = 22
		Me.MainTabControl.Visible = False
		'
		'tabUnit
		'
		Me.tabUnit.BackColor = System.Drawing.SystemColors.Control
		Me.tabUnit.Controls.Add(Me.GroupBox1)
		Me.tabUnit.Controls.Add(Me.GroupBox3)
		Me.tabUnit.Controls.Add(Me.grbSonet)
		Me.tabUnit.Controls.Add(Me.grbOptics)
		Me.tabUnit.Controls.Add(Me.GroupBox4)
		Me.tabUnit.Controls.Add(Me.GroupBox5)
		Me.tabUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabUnit.Location = New System.Drawing.Point(4, 21)
		Me.tabUnit.Name = "tabUnit"
		Me.tabUnit.Size = New System.Drawing.Size(528, 431)
		Me.tabUnit.TabIndex = 0
		Me.tabUnit.Text = "Main"
		Me.tabUnit.ToolTipText = "General Unit Information"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.ValrevexLabel3)
		Me.GroupBox1.Controls.Add(Me.ValrevexHeader5)
		Me.GroupBox1.Controls.Add(Me.ValrevexLabel2)
		Me.GroupBox1.Controls.Add(Me.ValrevexHeader4)
		Me.GroupBox1.Controls.Add(Me.ValrevexLabel1)
		Me.GroupBox1.Controls.Add(Me.ValrevexHeader3)
		Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(6, 142)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(233, 84)
		Me.GroupBox1.TabIndex = 5
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = " SSM"
		'
		'ValrevexLabel3
		'
		Me.ValrevexLabel3.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ValrevexLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel3.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel3.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel3.Location = New System.Drawing.Point(128, 58)
		Me.ValrevexLabel3.Name = "ValrevexLabel3"
		Me.ValrevexLabel3.Size = New System.Drawing.Size(98, 21)
		Me.ValrevexLabel3.TabIndex = 63
		Me.ValrevexLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel3.valrevexDisableBackColor = False
		Me.ValrevexLabel3.valrevexDisableText = False
		Me.ValrevexLabel3.valrevexDpName = "CompSsm"
		Me.ValrevexLabel3.valrevexGrpIndex = 1
		'
		'ValrevexHeader5
		'
		Me.ValrevexHeader5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader5.Location = New System.Drawing.Point(7, 58)
		Me.ValrevexHeader5.Name = "ValrevexHeader5"
		Me.ValrevexHeader5.Size = New System.Drawing.Size(118, 21)
		Me.ValrevexHeader5.TabIndex = 62
		Me.ValrevexHeader5.Text = "Companion Rcv SSM"
		Me.ValrevexHeader5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader5.valrevexDpName = "CompSsm"
		Me.ValrevexHeader5.valrevexGrpIndex = 1
		'
		'ValrevexLabel2
		'
		Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ValrevexLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel2.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel2.Location = New System.Drawing.Point(128, 16)
		Me.ValrevexLabel2.Name = "ValrevexLabel2"
		Me.ValrevexLabel2.Size = New System.Drawing.Size(98, 21)
		Me.ValrevexLabel2.TabIndex = 61
		Me.ValrevexLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel2.valrevexDisableBackColor = False
		Me.ValrevexLabel2.valrevexDisableText = False
		Me.ValrevexLabel2.valrevexDpName = "LocalSsmXmt"
		Me.ValrevexLabel2.valrevexGrpIndex = 1
		'
		'ValrevexHeader4
		'
		Me.ValrevexHeader4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader4.Location = New System.Drawing.Point(7, 16)
		Me.ValrevexHeader4.Name = "ValrevexHeader4"
		Me.ValrevexHeader4.Size = New System.Drawing.Size(118, 21)
		Me.ValrevexHeader4.TabIndex = 60
		Me.ValrevexHeader4.Text = "Transmit SSM"
		Me.ValrevexHeader4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader4.valrevexDpName = "LocalSsmXmt"
		Me.ValrevexHeader4.valrevexGrpIndex = 1
		'
		'ValrevexLabel1
		'
		Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel1.Location = New System.Drawing.Point(128, 37)
		Me.ValrevexLabel1.Name = "ValrevexLabel1"
		Me.ValrevexLabel1.Size = New System.Drawing.Size(98, 21)
		Me.ValrevexLabel1.TabIndex = 59
		Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel1.valrevexDisableBackColor = False
		Me.ValrevexLabel1.valrevexDisableText = False
		Me.ValrevexLabel1.valrevexDpName = "LocalSsmRcv"
		Me.ValrevexLabel1.valrevexGrpIndex = 1
		'
		'ValrevexHeader3
		'
		Me.ValrevexHeader3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader3.Location = New System.Drawing.Point(7, 37)
		Me.ValrevexHeader3.Name = "ValrevexHeader3"
		Me.ValrevexHeader3.Size = New System.Drawing.Size(118, 21)
		Me.ValrevexHeader3.TabIndex = 58
		Me.ValrevexHeader3.Text = "Receive SSM"
		Me.ValrevexHeader3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader3.valrevexDpName = "LocalSsmRcv"
		Me.ValrevexHeader3.valrevexGrpIndex = 1
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.Label3)
		Me.GroupBox3.Controls.Add(Me.Label2)
		Me.GroupBox3.Controls.Add(Me.PathStatus)
		Me.GroupBox3.Controls.Add(Me.Label1)
		Me.GroupBox3.Controls.Add(Me.MplexSectionStatus)
		Me.GroupBox3.Controls.Add(Me.RegSectionStatus)
		Me.GroupBox3.Controls.Add(Me.ValrevexCheckBox1)
		Me.GroupBox3.Controls.Add(Me.ValrevexLabel32)
		Me.GroupBox3.Controls.Add(Me.ValrevexLabel33)
		Me.GroupBox3.Controls.Add(Me.B3FebeCount)
		Me.GroupBox3.Controls.Add(Me.B3FebeBer)
		Me.GroupBox3.Controls.Add(Me.B3Count)
		Me.GroupBox3.Controls.Add(Me.B3Ber)
		Me.GroupBox3.Controls.Add(Me.ValrevexLabel39)
		Me.GroupBox3.Controls.Add(Me.ValrevexLabel40)
		Me.GroupBox3.Controls.Add(Me.B2FebeCount)
		Me.GroupBox3.Controls.Add(Me.B2FebeBer)
		Me.GroupBox3.Controls.Add(Me.ValrevexLabel43)
		Me.GroupBox3.Controls.Add(Me.ValrevexLabel45)
		Me.GroupBox3.Controls.Add(Me.Label7)
		Me.GroupBox3.Controls.Add(Me.Label8)
		Me.GroupBox3.Controls.Add(Me.ValrevexComboBox2)
		Me.GroupBox3.Controls.Add(Me.Label9)
		Me.GroupBox3.Controls.Add(Me.Label10)
		Me.GroupBox3.Controls.Add(Me.Label11)
		Me.GroupBox3.Controls.Add(Me.Label12)
		Me.GroupBox3.Controls.Add(Me.Label13)
		Me.GroupBox3.Controls.Add(Me.Label14)
		Me.GroupBox3.Controls.Add(Me.B2Count)
		Me.GroupBox3.Controls.Add(Me.B1Count)
		Me.GroupBox3.Controls.Add(Me.B2Ber)
		Me.GroupBox3.Controls.Add(Me.B1Ber)
		Me.GroupBox3.Controls.Add(Me.ValrevexComboBox1)
		Me.GroupBox3.Controls.Add(Me.ValrevexHeader8)
		Me.GroupBox3.Controls.Add(Me.ValrevexHeader9)
		Me.GroupBox3.Controls.Add(Me.Label6)
		Me.GroupBox3.Controls.Add(Me.Label15)
		Me.GroupBox3.Controls.Add(Me.Label17)
		Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox3.Location = New System.Drawing.Point(6, 304)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(514, 120)
		Me.GroupBox3.TabIndex = 4
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Signal Status"
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(392, 10)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(56, 14)
		Me.Label3.TabIndex = 353
		Me.Label3.Text = "FAR END"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(164, 10)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(72, 14)
		Me.Label2.TabIndex = 352
		Me.Label2.Text = "NEAR END"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PathStatus
		'
		Me.PathStatus.BackColor = System.Drawing.SystemColors.Control
		Me.PathStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PathStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PathStatus.ForeColor = System.Drawing.Color.Black
		Me.PathStatus.FormatToType = valrevexLabel.FormatType.None
		Me.PathStatus.Location = New System.Drawing.Point(56, 72)
		Me.PathStatus.Name = "PathStatus"
		Me.PathStatus.Size = New System.Drawing.Size(73, 18)
		Me.PathStatus.TabIndex = 351
		Me.PathStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PathStatus.valrevexDisableBackColor = False
		Me.PathStatus.valrevexDisableText = False
		Me.PathStatus.valrevexDpName = "PathStatus"
		Me.PathStatus.valrevexGrpIndex = 1
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(66, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(56, 14)
		Me.Label1.TabIndex = 350
		Me.Label1.Text = "STATUS"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'MplexSectionStatus
		'
		Me.MplexSectionStatus.BackColor = System.Drawing.SystemColors.Control
		Me.MplexSectionStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MplexSectionStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MplexSectionStatus.ForeColor = System.Drawing.Color.Black
		Me.MplexSectionStatus.FormatToType = valrevexLabel.FormatType.None
		Me.MplexSectionStatus.Location = New System.Drawing.Point(56, 55)
		Me.MplexSectionStatus.Name = "MplexSectionStatus"
		Me.MplexSectionStatus.Size = New System.Drawing.Size(73, 18)
		Me.MplexSectionStatus.TabIndex = 349
		Me.MplexSectionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.MplexSectionStatus.valrevexDisableBackColor = False
		Me.MplexSectionStatus.valrevexDisableText = False
		Me.MplexSectionStatus.valrevexDpName = "MplexSectionStatus"
		Me.MplexSectionStatus.valrevexGrpIndex = 1
		'
		'RegSectionStatus
		'
		Me.RegSectionStatus.BackColor = System.Drawing.SystemColors.Control
		Me.RegSectionStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.RegSectionStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RegSectionStatus.ForeColor = System.Drawing.Color.Black
		Me.RegSectionStatus.FormatToType = valrevexLabel.FormatType.None
		Me.RegSectionStatus.Location = New System.Drawing.Point(56, 38)
		Me.RegSectionStatus.Name = "RegSectionStatus"
		Me.RegSectionStatus.Size = New System.Drawing.Size(73, 18)
		Me.RegSectionStatus.TabIndex = 348
		Me.RegSectionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.RegSectionStatus.valrevexDisableBackColor = False
		Me.RegSectionStatus.valrevexDisableText = False
		Me.RegSectionStatus.valrevexDpName = "RegSectionStatus"
		Me.RegSectionStatus.valrevexGrpIndex = 1
		'
		'ValrevexCheckBox1
		'
		Me.ValrevexCheckBox1.Appearance = System.Windows.Forms.Appearance.Button
		Me.ValrevexCheckBox1.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexCheckBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.ValrevexCheckBox1.ForeColor = System.Drawing.Color.Black
		Me.ValrevexCheckBox1.Location = New System.Drawing.Point(384, 96)
		Me.ValrevexCheckBox1.Name = "ValrevexCheckBox1"
		Me.ValrevexCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ValrevexCheckBox1.Size = New System.Drawing.Size(88, 20)
		Me.ValrevexCheckBox1.TabIndex = 324
		Me.ValrevexCheckBox1.Text = "Clear Counters"
		Me.ValrevexCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexCheckBox1.valrevexDisableBackColor = True
		Me.ValrevexCheckBox1.valrevexDisableText = False
		Me.ValrevexCheckBox1.valrevexDpName = "ClrCvCount"
		Me.ValrevexCheckBox1.valrevexGrpIndex = 1
		'
		'ValrevexLabel32
		'
		Me.ValrevexLabel32.BackColor = System.Drawing.Color.Gainsboro
		Me.ValrevexLabel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ValrevexLabel32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel32.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel32.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel32.Location = New System.Drawing.Point(286, 72)
		Me.ValrevexLabel32.Name = "ValrevexLabel32"
		Me.ValrevexLabel32.Size = New System.Drawing.Size(48, 18)
		Me.ValrevexLabel32.TabIndex = 319
		Me.ValrevexLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel32.valrevexDisableBackColor = True
		Me.ValrevexLabel32.valrevexDisableText = False
		Me.ValrevexLabel32.valrevexDpName = "B3Ses"
		Me.ValrevexLabel32.valrevexGrpIndex = 1
		'
		'ValrevexLabel33
		'
		Me.ValrevexLabel33.BackColor = System.Drawing.Color.Gainsboro
		Me.ValrevexLabel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ValrevexLabel33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel33.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel33.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel33.Location = New System.Drawing.Point(239, 72)
		Me.ValrevexLabel33.Name = "ValrevexLabel33"
		Me.ValrevexLabel33.Size = New System.Drawing.Size(48, 18)
		Me.ValrevexLabel33.TabIndex = 318
		Me.ValrevexLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel33.valrevexDisableBackColor = True
		Me.ValrevexLabel33.valrevexDisableText = False
		Me.ValrevexLabel33.valrevexDpName = "B3Es"
		Me.ValrevexLabel33.valrevexGrpIndex = 1
		'
		'B3FebeCount
		'
		Me.B3FebeCount.BackColor = System.Drawing.Color.Gainsboro
		Me.B3FebeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B3FebeCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B3FebeCount.ForeColor = System.Drawing.Color.Black
		Me.B3FebeCount.FormatToType = valrevexLabel.FormatType.None
		Me.B3FebeCount.Location = New System.Drawing.Point(424, 72)
		Me.B3FebeCount.Name = "B3FebeCount"
		Me.B3FebeCount.Size = New System.Drawing.Size(48, 18)
		Me.B3FebeCount.TabIndex = 321
		Me.B3FebeCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B3FebeCount.valrevexDisableBackColor = True
		Me.B3FebeCount.valrevexDisableText = False
		Me.B3FebeCount.valrevexDpName = "B3FebeCount"
		Me.B3FebeCount.valrevexGrpIndex = 1
		'
		'B3FebeBer
		'
		Me.B3FebeBer.BackColor = System.Drawing.Color.Gainsboro
		Me.B3FebeBer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B3FebeBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B3FebeBer.ForeColor = System.Drawing.Color.Black
		Me.B3FebeBer.FormatToType = valrevexLabel.FormatType.None
		Me.B3FebeBer.Location = New System.Drawing.Point(360, 72)
		Me.B3FebeBer.Name = "B3FebeBer"
		Me.B3FebeBer.Size = New System.Drawing.Size(66, 18)
		Me.B3FebeBer.TabIndex = 320
		Me.B3FebeBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B3FebeBer.valrevexDisableBackColor = True
		Me.B3FebeBer.valrevexDisableText = False
		Me.B3FebeBer.valrevexDpName = "B3FebeBer"
		Me.B3FebeBer.valrevexGrpIndex = 1
		'
		'B3Count
		'
		Me.B3Count.BackColor = System.Drawing.Color.Gainsboro
		Me.B3Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B3Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B3Count.ForeColor = System.Drawing.Color.Black
		Me.B3Count.FormatToType = valrevexLabel.FormatType.None
		Me.B3Count.Location = New System.Drawing.Point(192, 72)
		Me.B3Count.Name = "B3Count"
		Me.B3Count.Size = New System.Drawing.Size(48, 18)
		Me.B3Count.TabIndex = 317
		Me.B3Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B3Count.valrevexDisableBackColor = True
		Me.B3Count.valrevexDisableText = False
		Me.B3Count.valrevexDpName = "B3Count"
		Me.B3Count.valrevexGrpIndex = 1
		'
		'B3Ber
		'
		Me.B3Ber.BackColor = System.Drawing.Color.Gainsboro
		Me.B3Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B3Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B3Ber.ForeColor = System.Drawing.Color.Black
		Me.B3Ber.FormatToType = valrevexLabel.FormatType.None
		Me.B3Ber.Location = New System.Drawing.Point(128, 72)
		Me.B3Ber.Name = "B3Ber"
		Me.B3Ber.Size = New System.Drawing.Size(66, 18)
		Me.B3Ber.TabIndex = 316
		Me.B3Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B3Ber.valrevexDisableBackColor = True
		Me.B3Ber.valrevexDisableText = False
		Me.B3Ber.valrevexDpName = "B3Ber"
		Me.B3Ber.valrevexGrpIndex = 1
		'
		'ValrevexLabel39
		'
		Me.ValrevexLabel39.BackColor = System.Drawing.Color.Gainsboro
		Me.ValrevexLabel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ValrevexLabel39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel39.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel39.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel39.Location = New System.Drawing.Point(286, 55)
		Me.ValrevexLabel39.Name = "ValrevexLabel39"
		Me.ValrevexLabel39.Size = New System.Drawing.Size(48, 18)
		Me.ValrevexLabel39.TabIndex = 293
		Me.ValrevexLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel39.valrevexDisableBackColor = True
		Me.ValrevexLabel39.valrevexDisableText = False
		Me.ValrevexLabel39.valrevexDpName = "B2Ses"
		Me.ValrevexLabel39.valrevexGrpIndex = 1
		'
		'ValrevexLabel40
		'
		Me.ValrevexLabel40.BackColor = System.Drawing.Color.Gainsboro
		Me.ValrevexLabel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ValrevexLabel40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel40.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel40.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel40.Location = New System.Drawing.Point(239, 55)
		Me.ValrevexLabel40.Name = "ValrevexLabel40"
		Me.ValrevexLabel40.Size = New System.Drawing.Size(48, 18)
		Me.ValrevexLabel40.TabIndex = 292
		Me.ValrevexLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel40.valrevexDisableBackColor = True
		Me.ValrevexLabel40.valrevexDisableText = False
		Me.ValrevexLabel40.valrevexDpName = "B2Es"
		Me.ValrevexLabel40.valrevexGrpIndex = 1
		'
		'B2FebeCount
		'
		Me.B2FebeCount.BackColor = System.Drawing.Color.Gainsboro
		Me.B2FebeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B2FebeCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B2FebeCount.ForeColor = System.Drawing.Color.Black
		Me.B2FebeCount.FormatToType = valrevexLabel.FormatType.None
		Me.B2FebeCount.Location = New System.Drawing.Point(424, 55)
		Me.B2FebeCount.Name = "B2FebeCount"
		Me.B2FebeCount.Size = New System.Drawing.Size(48, 18)
		Me.B2FebeCount.TabIndex = 295
		Me.B2FebeCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B2FebeCount.valrevexDisableBackColor = True
		Me.B2FebeCount.valrevexDisableText = False
		Me.B2FebeCount.valrevexDpName = "B2FebeCount"
		Me.B2FebeCount.valrevexGrpIndex = 1
		'
		'B2FebeBer
		'
		Me.B2FebeBer.BackColor = System.Drawing.Color.Gainsboro
		Me.B2FebeBer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B2FebeBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B2FebeBer.ForeColor = System.Drawing.Color.Black
		Me.B2FebeBer.FormatToType = valrevexLabel.FormatType.None
		Me.B2FebeBer.Location = New System.Drawing.Point(360, 55)
		Me.B2FebeBer.Name = "B2FebeBer"
		Me.B2FebeBer.Size = New System.Drawing.Size(66, 18)
		Me.B2FebeBer.TabIndex = 294
		Me.B2FebeBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B2FebeBer.valrevexDisableBackColor = True
		Me.B2FebeBer.valrevexDisableText = False
		Me.B2FebeBer.valrevexDpName = "B2FebeBer"
		Me.B2FebeBer.valrevexGrpIndex = 1
		'
		'ValrevexLabel43
		'
		Me.ValrevexLabel43.BackColor = System.Drawing.Color.Gainsboro
		Me.ValrevexLabel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ValrevexLabel43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel43.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel43.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel43.Location = New System.Drawing.Point(286, 38)
		Me.ValrevexLabel43.Name = "ValrevexLabel43"
		Me.ValrevexLabel43.Size = New System.Drawing.Size(48, 18)
		Me.ValrevexLabel43.TabIndex = 291
		Me.ValrevexLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel43.valrevexDisableBackColor = True
		Me.ValrevexLabel43.valrevexDisableText = False
		Me.ValrevexLabel43.valrevexDpName = "B1Ses"
		Me.ValrevexLabel43.valrevexGrpIndex = 1
		'
		'ValrevexLabel45
		'
		Me.ValrevexLabel45.BackColor = System.Drawing.Color.Gainsboro
		Me.ValrevexLabel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ValrevexLabel45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel45.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel45.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel45.Location = New System.Drawing.Point(239, 38)
		Me.ValrevexLabel45.Name = "ValrevexLabel45"
		Me.ValrevexLabel45.Size = New System.Drawing.Size(48, 18)
		Me.ValrevexLabel45.TabIndex = 290
		Me.ValrevexLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel45.valrevexDisableBackColor = True
		Me.ValrevexLabel45.valrevexDisableText = False
		Me.ValrevexLabel45.valrevexDpName = "B1Es"
		Me.ValrevexLabel45.valrevexGrpIndex = 1
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Gainsboro
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(424, 38)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(48, 18)
		Me.Label7.TabIndex = 299
		Me.Label7.Text = "-"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Gainsboro
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(360, 38)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(66, 18)
		Me.Label8.TabIndex = 298
		Me.Label8.Text = "-"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ValrevexComboBox2
		'
		Me.ValrevexComboBox2.BackColor = System.Drawing.SystemColors.Window
		Me.ValrevexComboBox2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.ValrevexComboBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexComboBox2.ForeColor = System.Drawing.Color.Black
		Me.ValrevexComboBox2.FormatToType = valrevexComboBox.FormatType.None
		Me.ValrevexComboBox2.ItemHeight = 13
		Me.ValrevexComboBox2.Location = New System.Drawing.Point(308, 95)
		Me.ValrevexComboBox2.Name = "ValrevexComboBox2"
		Me.ValrevexComboBox2.Size = New System.Drawing.Size(64, 21)
		Me.ValrevexComboBox2.TabIndex = 312
		Me.ValrevexComboBox2.valrevexDisableText = False
		Me.ValrevexComboBox2.valrevexDpAdditionalValue = Nothing
		Me.ValrevexComboBox2.valrevexDpMax = 0
		Me.ValrevexComboBox2.valrevexDpMin = 0
		Me.ValrevexComboBox2.valrevexDpName = "B3BerThreshold"
		Me.ValrevexComboBox2.valrevexGrpIndex = 1
		'
		'Label9
		'
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(286, 24)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(48, 14)
		Me.Label9.TabIndex = 309
		Me.Label9.Text = "SES"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label10
		'
		Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(239, 24)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(48, 14)
		Me.Label10.TabIndex = 308
		Me.Label10.Text = "ES"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label11
		'
		Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.Location = New System.Drawing.Point(424, 24)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(48, 14)
		Me.Label11.TabIndex = 307
		Me.Label11.Text = "CV"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label12
		'
		Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.Location = New System.Drawing.Point(360, 24)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(66, 14)
		Me.Label12.TabIndex = 306
		Me.Label12.Text = "BER"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label13
		'
		Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.Location = New System.Drawing.Point(192, 24)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(48, 14)
		Me.Label13.TabIndex = 305
		Me.Label13.Text = "CV"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label14
		'
		Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(130, 24)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(64, 14)
		Me.Label14.TabIndex = 296
		Me.Label14.Text = "BER"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'B2Count
		'
		Me.B2Count.BackColor = System.Drawing.Color.Gainsboro
		Me.B2Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B2Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B2Count.ForeColor = System.Drawing.Color.Black
		Me.B2Count.FormatToType = valrevexLabel.FormatType.None
		Me.B2Count.Location = New System.Drawing.Point(192, 55)
		Me.B2Count.Name = "B2Count"
		Me.B2Count.Size = New System.Drawing.Size(48, 18)
		Me.B2Count.TabIndex = 289
		Me.B2Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B2Count.valrevexDisableBackColor = True
		Me.B2Count.valrevexDisableText = False
		Me.B2Count.valrevexDpName = "B2Count"
		Me.B2Count.valrevexGrpIndex = 1
		'
		'B1Count
		'
		Me.B1Count.BackColor = System.Drawing.Color.Gainsboro
		Me.B1Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B1Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B1Count.ForeColor = System.Drawing.Color.Black
		Me.B1Count.FormatToType = valrevexLabel.FormatType.None
		Me.B1Count.Location = New System.Drawing.Point(192, 38)
		Me.B1Count.Name = "B1Count"
		Me.B1Count.Size = New System.Drawing.Size(48, 18)
		Me.B1Count.TabIndex = 288
		Me.B1Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B1Count.valrevexDisableBackColor = True
		Me.B1Count.valrevexDisableText = False
		Me.B1Count.valrevexDpName = "B1Count"
		Me.B1Count.valrevexGrpIndex = 1
		'
		'B2Ber
		'
		Me.B2Ber.BackColor = System.Drawing.Color.Gainsboro
		Me.B2Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B2Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B2Ber.ForeColor = System.Drawing.Color.Black
		Me.B2Ber.FormatToType = valrevexLabel.FormatType.None
		Me.B2Ber.Location = New System.Drawing.Point(128, 55)
		Me.B2Ber.Name = "B2Ber"
		Me.B2Ber.Size = New System.Drawing.Size(66, 18)
		Me.B2Ber.TabIndex = 287
		Me.B2Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B2Ber.valrevexDisableBackColor = True
		Me.B2Ber.valrevexDisableText = False
		Me.B2Ber.valrevexDpName = "B2Ber"
		Me.B2Ber.valrevexGrpIndex = 1
		'
		'B1Ber
		'
		Me.B1Ber.BackColor = System.Drawing.Color.Gainsboro
		Me.B1Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.B1Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B1Ber.ForeColor = System.Drawing.Color.Black
		Me.B1Ber.FormatToType = valrevexLabel.FormatType.None
		Me.B1Ber.Location = New System.Drawing.Point(128, 38)
		Me.B1Ber.Name = "B1Ber"
		Me.B1Ber.Size = New System.Drawing.Size(66, 18)
		Me.B1Ber.TabIndex = 286
		Me.B1Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.B1Ber.valrevexDisableBackColor = True
		Me.B1Ber.valrevexDisableText = False
		Me.B1Ber.valrevexDpName = "B1Ber"
		Me.B1Ber.valrevexGrpIndex = 1
		'
		'ValrevexComboBox1
		'
		Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
		Me.ValrevexComboBox1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
		Me.ValrevexComboBox1.FormatToType = valrevexComboBox.FormatType.None
		Me.ValrevexComboBox1.ItemHeight = 13
		Me.ValrevexComboBox1.Location = New System.Drawing.Point(116, 95)
		Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
		Me.ValrevexComboBox1.Size = New System.Drawing.Size(64, 21)
		Me.ValrevexComboBox1.TabIndex = 345
		Me.ValrevexComboBox1.valrevexDisableText = False
		Me.ValrevexComboBox1.valrevexDpAdditionalValue = Nothing
		Me.ValrevexComboBox1.valrevexDpMax = 0
		Me.ValrevexComboBox1.valrevexDpMin = 0
		Me.ValrevexComboBox1.valrevexDpName = "B2BerThreshold"
		Me.ValrevexComboBox1.valrevexGrpIndex = 1
		'
		'ValrevexHeader8
		'
		Me.ValrevexHeader8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader8.Location = New System.Drawing.Point(8, 95)
		Me.ValrevexHeader8.Name = "ValrevexHeader8"
		Me.ValrevexHeader8.Size = New System.Drawing.Size(112, 21)
		Me.ValrevexHeader8.TabIndex = 346
		Me.ValrevexHeader8.Text = "MS BER Threshold"
		Me.ValrevexHeader8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader8.valrevexDpName = "B2BerThreshold"
		Me.ValrevexHeader8.valrevexGrpIndex = 1
		'
		'ValrevexHeader9
		'
		Me.ValrevexHeader9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader9.Location = New System.Drawing.Point(192, 95)
		Me.ValrevexHeader9.Name = "ValrevexHeader9"
		Me.ValrevexHeader9.Size = New System.Drawing.Size(128, 21)
		Me.ValrevexHeader9.TabIndex = 347
		Me.ValrevexHeader9.Text = "VC-4 BER Threshold"
		Me.ValrevexHeader9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader9.valrevexDpName = "B3BerThreshold"
		Me.ValrevexHeader9.valrevexGrpIndex = 1
		'
		'Label6
		'
		Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(8, 73)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(66, 18)
		Me.Label6.TabIndex = 315
		Me.Label6.Text = "VC-4"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label15
		'
		Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(8, 56)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(66, 18)
		Me.Label15.TabIndex = 284
		Me.Label15.Text = "MS"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label17
		'
		Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.Location = New System.Drawing.Point(8, 39)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(66, 18)
		Me.Label17.TabIndex = 283
		Me.Label17.Text = "RS"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'grbSonet
		'
		Me.grbSonet.Controls.Add(Me.ValrevexLabel5)
		Me.grbSonet.Controls.Add(Me.ValrevexLabel4)
		Me.grbSonet.Controls.Add(Me.PllVoltage)
		Me.grbSonet.Controls.Add(Me.SyncType)
		Me.grbSonet.Controls.Add(Me.ValrevexComboBox7)
		Me.grbSonet.Controls.Add(Me.ValrevexComboBox6)
		Me.grbSonet.Controls.Add(Me.SyncMode)
		Me.grbSonet.Controls.Add(Me.lblSyncType)
		Me.grbSonet.Controls.Add(Me.ValrevexHeader1)
		Me.grbSonet.Controls.Add(Me.ValrevexHeader2)
		Me.grbSonet.Controls.Add(Me.lblSyncMode)
		Me.grbSonet.Controls.Add(Me.ValrevexHeader6)
		Me.grbSonet.Controls.Add(Me.ValrevexHeader7)
		Me.grbSonet.Controls.Add(Me.lblPllVoltage)
		Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grbSonet.Location = New System.Drawing.Point(264, 8)
		Me.grbSonet.Name = "grbSonet"
		Me.grbSonet.Size = New System.Drawing.Size(256, 164)
		Me.grbSonet.TabIndex = 1
		Me.grbSonet.TabStop = False
		Me.grbSonet.Text = " Synchronization"
		'
		'ValrevexLabel5
		'
		Me.ValrevexLabel5.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ValrevexLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel5.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel5.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel5.Location = New System.Drawing.Point(134, 111)
		Me.ValrevexLabel5.Name = "ValrevexLabel5"
		Me.ValrevexLabel5.Size = New System.Drawing.Size(57, 21)
		Me.ValrevexLabel5.TabIndex = 50
		Me.ValrevexLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel5.valrevexDisableBackColor = False
		Me.ValrevexLabel5.valrevexDisableText = False
		Me.ValrevexLabel5.valrevexDpName = "PllVoltage"
		Me.ValrevexLabel5.valrevexGrpIndex = 1
		'
		'ValrevexLabel4
		'
		Me.ValrevexLabel4.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ValrevexLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel4.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel4.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel4.Location = New System.Drawing.Point(134, 134)
		Me.ValrevexLabel4.Name = "ValrevexLabel4"
		Me.ValrevexLabel4.Size = New System.Drawing.Size(114, 21)
		Me.ValrevexLabel4.TabIndex = 48
		Me.ValrevexLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel4.valrevexDisableBackColor = False
		Me.ValrevexLabel4.valrevexDisableText = False
		Me.ValrevexLabel4.valrevexDpName = "Status2k"
		Me.ValrevexLabel4.valrevexGrpIndex = 1
		'
		'PllVoltage
		'
		Me.PllVoltage.BackColor = System.Drawing.SystemColors.Control
		Me.PllVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PllVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PllVoltage.ForeColor = System.Drawing.Color.Black
		Me.PllVoltage.FormatToType = valrevexLabel.FormatType.None
		Me.PllVoltage.Location = New System.Drawing.Point(191, 111)
		Me.PllVoltage.Name = "PllVoltage"
		Me.PllVoltage.Size = New System.Drawing.Size(57, 21)
		Me.PllVoltage.TabIndex = 46
		Me.PllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PllVoltage.valrevexDisableBackColor = False
		Me.PllVoltage.valrevexDisableText = False
		Me.PllVoltage.valrevexDpName = "PwmVoltage"
		Me.PllVoltage.valrevexGrpIndex = 1
		'
		'SyncType
		'
		Me.SyncType.BackColor = System.Drawing.SystemColors.Window
		Me.SyncType.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.SyncType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SyncType.ForeColor = System.Drawing.Color.Black
		Me.SyncType.FormatToType = valrevexComboBox.FormatType.None
		Me.SyncType.ItemHeight = 13
		Me.SyncType.Location = New System.Drawing.Point(134, 22)
		Me.SyncType.Name = "SyncType"
		Me.SyncType.Size = New System.Drawing.Size(114, 21)
		Me.SyncType.TabIndex = 34
		Me.SyncType.valrevexDisableText = False
		Me.SyncType.valrevexDpAdditionalValue = Nothing
		Me.SyncType.valrevexDpMax = 0
		Me.SyncType.valrevexDpMin = 0
		Me.SyncType.valrevexDpName = "SyncType"
		Me.SyncType.valrevexGrpIndex = 1
		'
		'ValrevexComboBox7
		'
		Me.ValrevexComboBox7.BackColor = System.Drawing.SystemColors.Window
		Me.ValrevexComboBox7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.ValrevexComboBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexComboBox7.ForeColor = System.Drawing.Color.Black
		Me.ValrevexComboBox7.FormatToType = valrevexComboBox.FormatType.None
		Me.ValrevexComboBox7.ItemHeight = 13
		Me.ValrevexComboBox7.Location = New System.Drawing.Point(134, 66)
		Me.ValrevexComboBox7.Name = "ValrevexComboBox7"
		Me.ValrevexComboBox7.Size = New System.Drawing.Size(114, 21)
		Me.ValrevexComboBox7.TabIndex = 57
		Me.ValrevexComboBox7.valrevexDisableText = False
		Me.ValrevexComboBox7.valrevexDpAdditionalValue = Nothing
		Me.ValrevexComboBox7.valrevexDpMax = 0
		Me.ValrevexComboBox7.valrevexDpMin = 0
		Me.ValrevexComboBox7.valrevexDpName = "SyncAdvance"
		Me.ValrevexComboBox7.valrevexGrpIndex = 1
		'
		'ValrevexComboBox6
		'
		Me.ValrevexComboBox6.BackColor = System.Drawing.SystemColors.Window
		Me.ValrevexComboBox6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.ValrevexComboBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexComboBox6.ForeColor = System.Drawing.Color.Black
		Me.ValrevexComboBox6.FormatToType = valrevexComboBox.FormatType.None
		Me.ValrevexComboBox6.ItemHeight = 13
		Me.ValrevexComboBox6.Location = New System.Drawing.Point(134, 44)
		Me.ValrevexComboBox6.Name = "ValrevexComboBox6"
		Me.ValrevexComboBox6.Size = New System.Drawing.Size(114, 21)
		Me.ValrevexComboBox6.TabIndex = 55
		Me.ValrevexComboBox6.valrevexDisableText = False
		Me.ValrevexComboBox6.valrevexDpAdditionalValue = Nothing
		Me.ValrevexComboBox6.valrevexDpMax = 0
		Me.ValrevexComboBox6.valrevexDpMin = 0
		Me.ValrevexComboBox6.valrevexDpName = "SyncPriority"
		Me.ValrevexComboBox6.valrevexGrpIndex = 1
		'
		'SyncMode
		'
		Me.SyncMode.BackColor = System.Drawing.SystemColors.Control
		Me.SyncMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.SyncMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SyncMode.ForeColor = System.Drawing.Color.Black
		Me.SyncMode.FormatToType = valrevexLabel.FormatType.None
		Me.SyncMode.Location = New System.Drawing.Point(134, 88)
		Me.SyncMode.Name = "SyncMode"
		Me.SyncMode.Size = New System.Drawing.Size(114, 21)
		Me.SyncMode.TabIndex = 53
		Me.SyncMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.SyncMode.valrevexDisableBackColor = False
		Me.SyncMode.valrevexDisableText = False
		Me.SyncMode.valrevexDpName = "SyncMode"
		Me.SyncMode.valrevexGrpIndex = 1
		'
		'lblSyncType
		'
		Me.lblSyncType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSyncType.Location = New System.Drawing.Point(7, 22)
		Me.lblSyncType.Name = "lblSyncType"
		Me.lblSyncType.Size = New System.Drawing.Size(136, 21)
		Me.lblSyncType.TabIndex = 33
		Me.lblSyncType.Text = "Node Type"
		Me.lblSyncType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblSyncType.valrevexDpName = "SyncType"
		Me.lblSyncType.valrevexGrpIndex = 1
		'
		'ValrevexHeader1
		'
		Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader1.Location = New System.Drawing.Point(7, 44)
		Me.ValrevexHeader1.Name = "ValrevexHeader1"
		Me.ValrevexHeader1.Size = New System.Drawing.Size(136, 21)
		Me.ValrevexHeader1.TabIndex = 54
		Me.ValrevexHeader1.Text = "Sync Priority"
		Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader1.valrevexDpName = "SyncPriority"
		Me.ValrevexHeader1.valrevexGrpIndex = 1
		'
		'ValrevexHeader2
		'
		Me.ValrevexHeader2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader2.Location = New System.Drawing.Point(7, 66)
		Me.ValrevexHeader2.Name = "ValrevexHeader2"
		Me.ValrevexHeader2.Size = New System.Drawing.Size(136, 21)
		Me.ValrevexHeader2.TabIndex = 56
		Me.ValrevexHeader2.Text = "Sync Advance"
		Me.ValrevexHeader2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader2.valrevexDpName = "SyncAdvance"
		Me.ValrevexHeader2.valrevexGrpIndex = 1
		'
		'lblSyncMode
		'
		Me.lblSyncMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSyncMode.Location = New System.Drawing.Point(7, 88)
		Me.lblSyncMode.Name = "lblSyncMode"
		Me.lblSyncMode.Size = New System.Drawing.Size(136, 21)
		Me.lblSyncMode.TabIndex = 52
		Me.lblSyncMode.Text = "Timing Source"
		Me.lblSyncMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblSyncMode.valrevexDpName = "SyncMode"
		Me.lblSyncMode.valrevexGrpIndex = 1
		'
		'ValrevexHeader6
		'
		Me.ValrevexHeader6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader6.Location = New System.Drawing.Point(8, 134)
		Me.ValrevexHeader6.Name = "ValrevexHeader6"
		Me.ValrevexHeader6.Size = New System.Drawing.Size(136, 21)
		Me.ValrevexHeader6.TabIndex = 49
		Me.ValrevexHeader6.Text = "External 2kHz Clock"
		Me.ValrevexHeader6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader6.valrevexDpName = "Status2k"
		Me.ValrevexHeader6.valrevexGrpIndex = 1
		'
		'ValrevexHeader7
		'
		Me.ValrevexHeader7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader7.Location = New System.Drawing.Point(37, 111)
		Me.ValrevexHeader7.Name = "ValrevexHeader7"
		Me.ValrevexHeader7.Size = New System.Drawing.Size(96, 21)
		Me.ValrevexHeader7.TabIndex = 51
		Me.ValrevexHeader7.Text = "PWM Voltage"
		Me.ValrevexHeader7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader7.valrevexDpName = "PwmVoltage"
		Me.ValrevexHeader7.valrevexGrpIndex = 1
		'
		'lblPllVoltage
		'
		Me.lblPllVoltage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPllVoltage.Location = New System.Drawing.Point(8, 111)
		Me.lblPllVoltage.Name = "lblPllVoltage"
		Me.lblPllVoltage.Size = New System.Drawing.Size(63, 21)
		Me.lblPllVoltage.TabIndex = 47
		Me.lblPllVoltage.Text = "PLL/"
		Me.lblPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblPllVoltage.valrevexDpName = "PllVoltage"
		Me.lblPllVoltage.valrevexGrpIndex = 1
		'
		'grbOptics
		'
		Me.grbOptics.Controls.Add(Me.FotId)
		Me.grbOptics.Controls.Add(Me.lblFotId)
		Me.grbOptics.Controls.Add(Me.OpticLevelFail)
		Me.grbOptics.Controls.Add(Me.lblLaserCurrent)
		Me.grbOptics.Controls.Add(Me.LaserCurrent)
		Me.grbOptics.Controls.Add(Me.OpticRcvLevel)
		Me.grbOptics.Controls.Add(Me.lblOpticLevelFail)
		Me.grbOptics.Controls.Add(Me.OpticLevelAlm)
		Me.grbOptics.Controls.Add(Me.lblOpticLevelAlm)
		Me.grbOptics.Controls.Add(Me.lblOpticRcvLevel)
		Me.grbOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grbOptics.Location = New System.Drawing.Point(6, 8)
		Me.grbOptics.Name = "grbOptics"
		Me.grbOptics.Size = New System.Drawing.Size(233, 128)
		Me.grbOptics.TabIndex = 0
		Me.grbOptics.TabStop = False
		Me.grbOptics.Text = " Fibre-Optic Transceiver"
		'
		'FotId
		'
		Me.FotId.BackColor = System.Drawing.SystemColors.Control
		Me.FotId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.FotId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FotId.ForeColor = System.Drawing.Color.Black
		Me.FotId.FormatToType = valrevexLabel.FormatType.None
		Me.FotId.Location = New System.Drawing.Point(48, 100)
		Me.FotId.Name = "FotId"
		Me.FotId.Size = New System.Drawing.Size(178, 21)
		Me.FotId.TabIndex = 35
		Me.FotId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.FotId.valrevexDisableBackColor = False
		Me.FotId.valrevexDisableText = False
		Me.FotId.valrevexDpName = "FotId"
		Me.FotId.valrevexGrpIndex = 1
		'
		'lblFotId
		'
		Me.lblFotId.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFotId.Location = New System.Drawing.Point(8, 100)
		Me.lblFotId.Name = "lblFotId"
		Me.lblFotId.Size = New System.Drawing.Size(36, 21)
		Me.lblFotId.TabIndex = 34
		Me.lblFotId.Text = "Type"
		Me.lblFotId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFotId.valrevexDpName = "FotId"
		Me.lblFotId.valrevexGrpIndex = 1
		'
		'OpticLevelFail
		'
		Me.OpticLevelFail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpticLevelFail.Location = New System.Drawing.Point(128, 58)
		Me.OpticLevelFail.Name = "OpticLevelFail"
		Me.OpticLevelFail.Size = New System.Drawing.Size(98, 21)
		Me.OpticLevelFail.TabIndex = 33
		Me.OpticLevelFail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.OpticLevelFail.valrevexDpName = "OpticLevelFail"
		Me.OpticLevelFail.valrevexGrpIndex = 1
		'
		'lblLaserCurrent
		'
		Me.lblLaserCurrent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLaserCurrent.Location = New System.Drawing.Point(8, 79)
		Me.lblLaserCurrent.Name = "lblLaserCurrent"
		Me.lblLaserCurrent.Size = New System.Drawing.Size(118, 21)
		Me.lblLaserCurrent.TabIndex = 32
		Me.lblLaserCurrent.Text = "Laser Current"
		Me.lblLaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblLaserCurrent.valrevexDpName = "LaserCurrent"
		Me.lblLaserCurrent.valrevexGrpIndex = 1
		'
		'LaserCurrent
		'
		Me.LaserCurrent.BackColor = System.Drawing.SystemColors.Control
		Me.LaserCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LaserCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LaserCurrent.ForeColor = System.Drawing.Color.Black
		Me.LaserCurrent.FormatToType = valrevexLabel.FormatType.None
		Me.LaserCurrent.Location = New System.Drawing.Point(128, 79)
		Me.LaserCurrent.Name = "LaserCurrent"
		Me.LaserCurrent.Size = New System.Drawing.Size(98, 21)
		Me.LaserCurrent.TabIndex = 29
		Me.LaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LaserCurrent.valrevexDisableBackColor = False
		Me.LaserCurrent.valrevexDisableText = False
		Me.LaserCurrent.valrevexDpName = "LaserCurrent"
		Me.LaserCurrent.valrevexGrpIndex = 1
		'
		'OpticRcvLevel
		'
		Me.OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
		Me.OpticRcvLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.OpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpticRcvLevel.ForeColor = System.Drawing.Color.Black
		Me.OpticRcvLevel.FormatToType = valrevexLabel.FormatType.None
		Me.OpticRcvLevel.Location = New System.Drawing.Point(128, 16)
		Me.OpticRcvLevel.Name = "OpticRcvLevel"
		Me.OpticRcvLevel.Size = New System.Drawing.Size(98, 21)
		Me.OpticRcvLevel.TabIndex = 27
		Me.OpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.OpticRcvLevel.valrevexDisableBackColor = True
		Me.OpticRcvLevel.valrevexDisableText = False
		Me.OpticRcvLevel.valrevexDpName = "OpticRcvLevel"
		Me.OpticRcvLevel.valrevexGrpIndex = 1
		'
		'lblOpticLevelFail
		'
		Me.lblOpticLevelFail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOpticLevelFail.Location = New System.Drawing.Point(8, 58)
		Me.lblOpticLevelFail.Name = "lblOpticLevelFail"
		Me.lblOpticLevelFail.Size = New System.Drawing.Size(118, 21)
		Me.lblOpticLevelFail.TabIndex = 26
		Me.lblOpticLevelFail.Text = "Optic Level Fail @"
		Me.lblOpticLevelFail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblOpticLevelFail.valrevexDpName = "OpticLevelFail"
		Me.lblOpticLevelFail.valrevexGrpIndex = 1
		'
		'OpticLevelAlm
		'
		Me.OpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpticLevelAlm.Location = New System.Drawing.Point(128, 37)
		Me.OpticLevelAlm.Name = "OpticLevelAlm"
		Me.OpticLevelAlm.Size = New System.Drawing.Size(98, 21)
		Me.OpticLevelAlm.TabIndex = 25
		Me.OpticLevelAlm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.OpticLevelAlm.valrevexDpName = "OpticLevelAlm"
		Me.OpticLevelAlm.valrevexGrpIndex = 1
		'
		'lblOpticLevelAlm
		'
		Me.lblOpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOpticLevelAlm.Location = New System.Drawing.Point(8, 37)
		Me.lblOpticLevelAlm.Name = "lblOpticLevelAlm"
		Me.lblOpticLevelAlm.Size = New System.Drawing.Size(118, 21)
		Me.lblOpticLevelAlm.TabIndex = 24
		Me.lblOpticLevelAlm.Text = "Optic Level Alarm @"
		Me.lblOpticLevelAlm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblOpticLevelAlm.valrevexDpName = "OpticLevelAlm"
		Me.lblOpticLevelAlm.valrevexGrpIndex = 1
		'
		'lblOpticRcvLevel
		'
		Me.lblOpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOpticRcvLevel.Location = New System.Drawing.Point(8, 16)
		Me.lblOpticRcvLevel.Name = "lblOpticRcvLevel"
		Me.lblOpticRcvLevel.Size = New System.Drawing.Size(118, 21)
		Me.lblOpticRcvLevel.TabIndex = 28
		Me.lblOpticRcvLevel.Text = "Optic Receive Level"
		Me.lblOpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblOpticRcvLevel.valrevexDpName = "OpticRcvLevel"
		Me.lblOpticRcvLevel.valrevexGrpIndex = 1
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.Add(Me.UnitTemperature)
		Me.GroupBox4.Controls.Add(Me.FotTemperature)
		Me.GroupBox4.Controls.Add(Me.UnitStatus)
		Me.GroupBox4.Controls.Add(Me.lblUnitTemperature)
		Me.GroupBox4.Controls.Add(Me.lblFotTemperature)
		Me.GroupBox4.Controls.Add(Me.lblUnitStatus)
		Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox4.Location = New System.Drawing.Point(264, 199)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(256, 96)
		Me.GroupBox4.TabIndex = 6
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = " Monitor"
		'
		'UnitTemperature
		'
		Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
		Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
		Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
		Me.UnitTemperature.Location = New System.Drawing.Point(120, 64)
		Me.UnitTemperature.Name = "UnitTemperature"
		Me.UnitTemperature.Size = New System.Drawing.Size(128, 21)
		Me.UnitTemperature.TabIndex = 31
		Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.UnitTemperature.valrevexDisableBackColor = False
		Me.UnitTemperature.valrevexDisableText = False
		Me.UnitTemperature.valrevexDpName = "UnitTemperature"
		Me.UnitTemperature.valrevexGrpIndex = 1
		'
		'FotTemperature
		'
		Me.FotTemperature.BackColor = System.Drawing.SystemColors.Control
		Me.FotTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.FotTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FotTemperature.ForeColor = System.Drawing.Color.Black
		Me.FotTemperature.FormatToType = valrevexLabel.FormatType.None
		Me.FotTemperature.Location = New System.Drawing.Point(120, 42)
		Me.FotTemperature.Name = "FotTemperature"
		Me.FotTemperature.Size = New System.Drawing.Size(128, 21)
		Me.FotTemperature.TabIndex = 30
		Me.FotTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.FotTemperature.valrevexDisableBackColor = False
		Me.FotTemperature.valrevexDisableText = False
		Me.FotTemperature.valrevexDpName = "FotTemperature"
		Me.FotTemperature.valrevexGrpIndex = 1
		'
		'UnitStatus
		'
		Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
		Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UnitStatus.ForeColor = System.Drawing.Color.Black
		Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
		Me.UnitStatus.Location = New System.Drawing.Point(120, 20)
		Me.UnitStatus.Name = "UnitStatus"
		Me.UnitStatus.Size = New System.Drawing.Size(128, 21)
		Me.UnitStatus.TabIndex = 32
		Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.UnitStatus.valrevexDisableBackColor = False
		Me.UnitStatus.valrevexDisableText = False
		Me.UnitStatus.valrevexDpName = "UnitStatus"
		Me.UnitStatus.valrevexGrpIndex = 1
		'
		'lblUnitTemperature
		'
		Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 64)
		Me.lblUnitTemperature.Name = "lblUnitTemperature"
		Me.lblUnitTemperature.Size = New System.Drawing.Size(112, 21)
		Me.lblUnitTemperature.TabIndex = 30
		Me.lblUnitTemperature.Text = "Temperature"
		Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
		Me.lblUnitTemperature.valrevexGrpIndex = 1
		'
		'lblFotTemperature
		'
		Me.lblFotTemperature.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFotTemperature.Location = New System.Drawing.Point(7, 42)
		Me.lblFotTemperature.Name = "lblFotTemperature"
		Me.lblFotTemperature.Size = New System.Drawing.Size(112, 21)
		Me.lblFotTemperature.TabIndex = 31
		Me.lblFotTemperature.Text = "FOT Temperature"
		Me.lblFotTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFotTemperature.valrevexDpName = "FotTemperature"
		Me.lblFotTemperature.valrevexGrpIndex = 1
		'
		'lblUnitStatus
		'
		Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnitStatus.Location = New System.Drawing.Point(7, 20)
		Me.lblUnitStatus.Name = "lblUnitStatus"
		Me.lblUnitStatus.Size = New System.Drawing.Size(112, 21)
		Me.lblUnitStatus.TabIndex = 29
		Me.lblUnitStatus.Text = "Unit Status "
		Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblUnitStatus.valrevexDpName = "UnitStatus"
		Me.lblUnitStatus.valrevexGrpIndex = 1
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.Add(Me.LoopbackMode)
		Me.GroupBox5.Controls.Add(Me.ForceAis)
		Me.GroupBox5.Controls.Add(Me.lblForceAis)
		Me.GroupBox5.Controls.Add(Me.lblLoopbackMode)
		Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox5.Location = New System.Drawing.Point(6, 232)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(233, 64)
		Me.GroupBox5.TabIndex = 24
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = " Test"
		'
		'LoopbackMode
		'
		Me.LoopbackMode.BackColor = System.Drawing.SystemColors.Window
		Me.LoopbackMode.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.LoopbackMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoopbackMode.ForeColor = System.Drawing.Color.Black
		Me.LoopbackMode.FormatToType = valrevexComboBox.FormatType.None
		Me.LoopbackMode.ItemHeight = 13
		Me.LoopbackMode.Location = New System.Drawing.Point(108, 15)
		Me.LoopbackMode.Name = "LoopbackMode"
		Me.LoopbackMode.Size = New System.Drawing.Size(120, 21)
		Me.LoopbackMode.TabIndex = 40
		Me.LoopbackMode.valrevexDisableText = False
		Me.LoopbackMode.valrevexDpAdditionalValue = Nothing
		Me.LoopbackMode.valrevexDpMax = 0
		Me.LoopbackMode.valrevexDpMin = 0
		Me.LoopbackMode.valrevexDpName = "Loopback"
		Me.LoopbackMode.valrevexGrpIndex = 1
		'
		'ForceAis
		'
		Me.ForceAis.BackColor = System.Drawing.SystemColors.Window
		Me.ForceAis.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.ForceAis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForceAis.ForeColor = System.Drawing.Color.Black
		Me.ForceAis.FormatToType = valrevexComboBox.FormatType.None
		Me.ForceAis.ItemHeight = 13
		Me.ForceAis.Location = New System.Drawing.Point(108, 36)
		Me.ForceAis.Name = "ForceAis"
		Me.ForceAis.Size = New System.Drawing.Size(120, 21)
		Me.ForceAis.TabIndex = 42
		Me.ForceAis.valrevexDisableText = False
		Me.ForceAis.valrevexDpAdditionalValue = Nothing
		Me.ForceAis.valrevexDpMax = 0
		Me.ForceAis.valrevexDpMin = 0
		Me.ForceAis.valrevexDpName = "ForceAis"
		Me.ForceAis.valrevexGrpIndex = 1
		'
		'lblForceAis
		'
		Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblForceAis.Location = New System.Drawing.Point(7, 36)
		Me.lblForceAis.Name = "lblForceAis"
		Me.lblForceAis.Size = New System.Drawing.Size(90, 21)
		Me.lblForceAis.TabIndex = 41
		Me.lblForceAis.Text = "Force VC-4 AIS"
		Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblForceAis.valrevexDpName = "ForceAis"
		Me.lblForceAis.valrevexGrpIndex = 1
		'
		'lblLoopbackMode
		'
		Me.lblLoopbackMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLoopbackMode.Location = New System.Drawing.Point(7, 15)
		Me.lblLoopbackMode.Name = "lblLoopbackMode"
		Me.lblLoopbackMode.Size = New System.Drawing.Size(90, 21)
		Me.lblLoopbackMode.TabIndex = 39
		Me.lblLoopbackMode.Text = "Loopback"
		Me.lblLoopbackMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblLoopbackMode.valrevexDpName = "Loopback"
		Me.lblLoopbackMode.valrevexGrpIndex = 1
		'
		'tabTsi
		'
		Me.tabTsi.Controls.Add(Me.ValrevexTsiSTM11)
		Me.tabTsi.Controls.Add(Me.valrevexModeY)
		Me.tabTsi.Controls.Add(Me.ValrevexLabel98)
		Me.tabTsi.Controls.Add(Me.Label35)
		Me.tabTsi.Controls.Add(Me.ValrevexLabel97)
		Me.tabTsi.Controls.Add(Me.valrevexModeZ)
		Me.tabTsi.Controls.Add(Me.Label30)
		Me.tabTsi.Controls.Add(Me.Label16)
		Me.tabTsi.Location = New System.Drawing.Point(4, 21)
		Me.tabTsi.Name = "tabTsi"
		Me.tabTsi.Size = New System.Drawing.Size(528, 431)
		Me.tabTsi.TabIndex = 6
		Me.tabTsi.Text = "TSI"
		Me.tabTsi.ToolTipText = "STM-1 TUGport Assignments"
		Me.tabTsi.Visible = False
		'
		'ValrevexTsiSTM11
		'
		Me.ValrevexTsiSTM11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexTsiSTM11.Location = New System.Drawing.Point(72, 70)
		Me.ValrevexTsiSTM11.Name = "ValrevexTsiSTM11"
		Me.ValrevexTsiSTM11.Size = New System.Drawing.Size(381, 232)
		Me.ValrevexTsiSTM11.TabIndex = 49
		Me.ValrevexTsiSTM11.valrevexDpName = "TsiX"
		Me.ValrevexTsiSTM11.valrevexGrpIndex = 2
		'
		'valrevexModeY
		'
		Me.valrevexModeY.BackColor = System.Drawing.SystemColors.Window
		Me.valrevexModeY.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.valrevexModeY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valrevexModeY.ForeColor = System.Drawing.Color.Black
		Me.valrevexModeY.FormatToType = valrevexComboBox.FormatType.None
		Me.valrevexModeY.ItemHeight = 13
		Me.valrevexModeY.Location = New System.Drawing.Point(224, 49)
		Me.valrevexModeY.Name = "valrevexModeY"
		Me.valrevexModeY.Size = New System.Drawing.Size(85, 21)
		Me.valrevexModeY.TabIndex = 45
		Me.valrevexModeY.valrevexDisableText = False
		Me.valrevexModeY.valrevexDpAdditionalValue = Nothing
		Me.valrevexModeY.valrevexDpMax = 0
		Me.valrevexModeY.valrevexDpMin = 0
		Me.valrevexModeY.valrevexDpName = "TugMode"
		Me.valrevexModeY.valrevexGrpIndex = 2
		'
		'ValrevexLabel98
		'
		Me.ValrevexLabel98.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexLabel98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ValrevexLabel98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel98.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel98.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel98.Location = New System.Drawing.Point(224, 30)
		Me.ValrevexLabel98.Name = "ValrevexLabel98"
		Me.ValrevexLabel98.Size = New System.Drawing.Size(85, 18)
		Me.ValrevexLabel98.TabIndex = 47
		Me.ValrevexLabel98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel98.valrevexDisableBackColor = False
		Me.ValrevexLabel98.valrevexDisableText = False
		Me.ValrevexLabel98.valrevexDpName = "TugStatus"
		Me.ValrevexLabel98.valrevexGrpIndex = 5
		'
		'Label35
		'
		Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.Location = New System.Drawing.Point(96, 57)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(85, 12)
		Me.Label35.TabIndex = 44
		Me.Label35.Text = "TUG-3x"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ValrevexLabel97
		'
		Me.ValrevexLabel97.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexLabel97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ValrevexLabel97.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel97.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel97.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel97.Location = New System.Drawing.Point(350, 30)
		Me.ValrevexLabel97.Name = "ValrevexLabel97"
		Me.ValrevexLabel97.Size = New System.Drawing.Size(85, 18)
		Me.ValrevexLabel97.TabIndex = 48
		Me.ValrevexLabel97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel97.valrevexDisableBackColor = False
		Me.ValrevexLabel97.valrevexDisableText = False
		Me.ValrevexLabel97.valrevexDpArrayIndex = 1
		Me.ValrevexLabel97.valrevexDpName = "TugStatus"
		Me.ValrevexLabel97.valrevexGrpIndex = 5
		'
		'valrevexModeZ
		'
		Me.valrevexModeZ.BackColor = System.Drawing.SystemColors.Window
		Me.valrevexModeZ.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.valrevexModeZ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valrevexModeZ.ForeColor = System.Drawing.Color.Black
		Me.valrevexModeZ.FormatToType = valrevexComboBox.FormatType.None
		Me.valrevexModeZ.ItemHeight = 13
		Me.valrevexModeZ.Location = New System.Drawing.Point(350, 49)
		Me.valrevexModeZ.Name = "valrevexModeZ"
		Me.valrevexModeZ.Size = New System.Drawing.Size(85, 21)
		Me.valrevexModeZ.TabIndex = 46
		Me.valrevexModeZ.valrevexDisableText = False
		Me.valrevexModeZ.valrevexDpAdditionalValue = Nothing
		Me.valrevexModeZ.valrevexDpArrayIndex = 1
		Me.valrevexModeZ.valrevexDpMax = 0
		Me.valrevexModeZ.valrevexDpMin = 0
		Me.valrevexModeZ.valrevexDpName = "TugMode"
		Me.valrevexModeZ.valrevexGrpIndex = 2
		'
		'Label30
		'
		Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.Location = New System.Drawing.Point(350, 17)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(96, 12)
		Me.Label30.TabIndex = 43
		Me.Label30.Text = "TUG-3 Port-Z"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label16
		'
		Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.Location = New System.Drawing.Point(224, 17)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(96, 12)
		Me.Label16.TabIndex = 42
		Me.Label16.Text = "TUG-3 Port-Y"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'tabJifPorts
		'
		Me.tabJifPorts.Controls.Add(Me.grpPortX)
		Me.tabJifPorts.Location = New System.Drawing.Point(4, 21)
		Me.tabJifPorts.Name = "tabJifPorts"
		Me.tabJifPorts.Size = New System.Drawing.Size(528, 431)
		Me.tabJifPorts.TabIndex = 5
		Me.tabJifPorts.Text = "TIFports"
		Me.tabJifPorts.ToolTipText = "TIFport assignments for Port-X TU-1s"
		Me.tabJifPorts.Visible = False
		'
		'grpPortX
		'
		Me.grpPortX.Controls.Add(Me.TIFPortMode3)
		Me.grpPortX.Controls.Add(Me.TIFPortMode2)
		Me.grpPortX.Controls.Add(Me.TIFPortMode1)
		Me.grpPortX.Controls.Add(Me.ValrevexTIFport1)
		Me.grpPortX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grpPortX.Location = New System.Drawing.Point(56, 35)
		Me.grpPortX.Name = "grpPortX"
		Me.grpPortX.Size = New System.Drawing.Size(424, 298)
		Me.grpPortX.TabIndex = 1
		Me.grpPortX.TabStop = False
		Me.grpPortX.Text = "TIFport Assignments"
		'
		'TIFPortMode3
		'
		Me.TIFPortMode3.BackColor = System.Drawing.SystemColors.Window
		Me.TIFPortMode3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.TIFPortMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TIFPortMode3.ForeColor = System.Drawing.Color.Black
		Me.TIFPortMode3.FormatToType = valrevexComboBox.FormatType.None
		Me.TIFPortMode3.ItemHeight = 13
		Me.TIFPortMode3.Location = New System.Drawing.Point(112, 183)
		Me.TIFPortMode3.Name = "TIFPortMode3"
		Me.TIFPortMode3.Size = New System.Drawing.Size(59, 21)
		Me.TIFPortMode3.TabIndex = 43
		Me.TIFPortMode3.valrevexDisableText = False
		Me.TIFPortMode3.valrevexDpAdditionalValue = Nothing
		Me.TIFPortMode3.valrevexDpArrayIndex = 2
		Me.TIFPortMode3.valrevexDpMax = 0
		Me.TIFPortMode3.valrevexDpMin = 0
		Me.TIFPortMode3.valrevexDpName = "TifRate"
		Me.TIFPortMode3.valrevexGrpIndex = 1
		'
		'TIFPortMode2
		'
		Me.TIFPortMode2.BackColor = System.Drawing.SystemColors.Window
		Me.TIFPortMode2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.TIFPortMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TIFPortMode2.ForeColor = System.Drawing.Color.Black
		Me.TIFPortMode2.FormatToType = valrevexComboBox.FormatType.None
		Me.TIFPortMode2.ItemHeight = 13
		Me.TIFPortMode2.Location = New System.Drawing.Point(112, 158)
		Me.TIFPortMode2.Name = "TIFPortMode2"
		Me.TIFPortMode2.Size = New System.Drawing.Size(59, 21)
		Me.TIFPortMode2.TabIndex = 42
		Me.TIFPortMode2.valrevexDisableText = False
		Me.TIFPortMode2.valrevexDpAdditionalValue = Nothing
		Me.TIFPortMode2.valrevexDpArrayIndex = 1
		Me.TIFPortMode2.valrevexDpMax = 0
		Me.TIFPortMode2.valrevexDpMin = 0
		Me.TIFPortMode2.valrevexDpName = "TifRate"
		Me.TIFPortMode2.valrevexGrpIndex = 1
		'
		'TIFPortMode1
		'
		Me.TIFPortMode1.BackColor = System.Drawing.SystemColors.Window
		Me.TIFPortMode1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.TIFPortMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TIFPortMode1.ForeColor = System.Drawing.Color.Black
		Me.TIFPortMode1.FormatToType = valrevexComboBox.FormatType.None
		Me.TIFPortMode1.ItemHeight = 13
		Me.TIFPortMode1.Location = New System.Drawing.Point(112, 133)
		Me.TIFPortMode1.Name = "TIFPortMode1"
		Me.TIFPortMode1.Size = New System.Drawing.Size(59, 21)
		Me.TIFPortMode1.TabIndex = 41
		Me.TIFPortMode1.valrevexDisableText = False
		Me.TIFPortMode1.valrevexDpAdditionalValue = Nothing
		Me.TIFPortMode1.valrevexDpMax = 0
		Me.TIFPortMode1.valrevexDpMin = 0
		Me.TIFPortMode1.valrevexDpName = "TifRate"
		Me.TIFPortMode1.valrevexGrpIndex = 1
		'
		'ValrevexTIFport1
		'
		Me.ValrevexTIFport1.Location = New System.Drawing.Point(32, 22)
		Me.ValrevexTIFport1.Name = "ValrevexTIFport1"
		Me.ValrevexTIFport1.Size = New System.Drawing.Size(360, 255)
		Me.ValrevexTIFport1.TabIndex = 0
		Me.ValrevexTIFport1.valrevexConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.Routing
		Me.ValrevexTIFport1.valrevexDpName = "TuAssign"
		Me.ValrevexTIFport1.valrevexGrpIndex = 1
		Me.ValrevexTIFport1.valrevexShowNmsTu = True
		Me.ValrevexTIFport1.valrevexTifHeader = " Unassigned Port-X TU-1s"
		Me.ValrevexTIFport1.valrevexTifPortMode = 7
		Me.ValrevexTIFport1.valrevexUnitType = valrevexTIFport.UnitType.STM1
		Me.ValrevexTIFport1.vciuseInitDp = True
		'
		'TabVT
		'
		Me.TabVT.Controls.Add(Me.grpVTinfo)
		Me.TabVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabVT.Location = New System.Drawing.Point(4, 21)
		Me.TabVT.Name = "TabVT"
		Me.TabVT.Size = New System.Drawing.Size(528, 431)
		Me.TabVT.TabIndex = 4
		Me.TabVT.Text = "TU-1 Status"
		Me.TabVT.ToolTipText = "TU Information for Port-X"
		Me.TabVT.Visible = False
		'
		'grpVTinfo
		'
		Me.grpVTinfo.Controls.Add(Me.TuTifPortSlot)
		Me.grpVTinfo.Controls.Add(Me.TuTifPort)
		Me.grpVTinfo.Controls.Add(Me.TuType)
		Me.grpVTinfo.Controls.Add(Me.TuTest)
		Me.grpVTinfo.Controls.Add(Me.TuRdi)
		Me.grpVTinfo.Controls.Add(Me.TuOnline)
		Me.grpVTinfo.Controls.Add(Me.TuStatus)
		Me.grpVTinfo.Controls.Add(Me.lblTuTifPort)
		Me.grpVTinfo.Controls.Add(Me.lblTu)
		Me.grpVTinfo.Controls.Add(Me.ColumnTus)
		Me.grpVTinfo.Controls.Add(Me.lblTuType)
		Me.grpVTinfo.Controls.Add(Me.lblTuTest)
		Me.grpVTinfo.Controls.Add(Me.lblTuRdi)
		Me.grpVTinfo.Controls.Add(Me.lblTuOnline)
		Me.grpVTinfo.Controls.Add(Me.lblTuStatus)
		Me.grpVTinfo.Controls.Add(Me.lblTuTifPortSlot)
		Me.grpVTinfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grpVTinfo.Location = New System.Drawing.Point(32, 24)
		Me.grpVTinfo.Name = "grpVTinfo"
		Me.grpVTinfo.Size = New System.Drawing.Size(453, 384)
		Me.grpVTinfo.TabIndex = 3
		Me.grpVTinfo.TabStop = False
		Me.grpVTinfo.Text = "TU Information for Port-X "
		'
		'TuTifPortSlot
		'
		Me.TuTifPortSlot.BlockMode = False
		Me.TuTifPortSlot.CbwMode = Global.VALREVEX.CbwModes.PortModule
		Me.TuTifPortSlot.ColumnHeight = 0
		Me.TuTifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TuTifPortSlot.ItemHeight = 15
		Me.TuTifPortSlot.Location = New System.Drawing.Point(377, 44)
		Me.TuTifPortSlot.Name = "TuTifPortSlot"
		Me.TuTifPortSlot.NumberOfRows = 21
		Me.TuTifPortSlot.ParentInfo = Nothing
		Me.TuTifPortSlot.SelectedRowColor = System.Drawing.Color.LightYellow
		Me.TuTifPortSlot.Size = New System.Drawing.Size(42, 316)
		Me.TuTifPortSlot.TabIndex = 634
		Me.TuTifPortSlot.valrevexAppendRowNum = True
		Me.TuTifPortSlot.valrevexDpName = "TuTifPortSlot"
		Me.TuTifPortSlot.valrevexGrpIndex = 4
		Me.TuTifPortSlot.valrevexPortIndex = 0
		Me.TuTifPortSlot.valrevexRowNumPrefix = "TU#"
		'
		'TuTifPort
		'
		Me.TuTifPort.BlockMode = False
		Me.TuTifPort.CbwMode = Global.VALREVEX.CbwModes.PortModule
		Me.TuTifPort.ColumnHeight = 0
		Me.TuTifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TuTifPort.ItemHeight = 15
		Me.TuTifPort.Location = New System.Drawing.Point(336, 44)
		Me.TuTifPort.Name = "TuTifPort"
		Me.TuTifPort.NumberOfRows = 21
		Me.TuTifPort.ParentInfo = Nothing
		Me.TuTifPort.SelectedRowColor = System.Drawing.Color.LightYellow
		Me.TuTifPort.Size = New System.Drawing.Size(42, 316)
		Me.TuTifPort.TabIndex = 635
		Me.TuTifPort.valrevexAppendRowNum = True
		Me.TuTifPort.valrevexDpName = "TuTifPort"
		Me.TuTifPort.valrevexGrpIndex = 4
		Me.TuTifPort.valrevexPortIndex = 0
		Me.TuTifPort.valrevexRowNumPrefix = "TU#"
		'
		'TuType
		'
		Me.TuType.BlockMode = False
		Me.TuType.CbwMode = Global.VALREVEX.CbwModes.PortModule
		Me.TuType.ColumnHeight = 0
		Me.TuType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TuType.ItemHeight = 15
		Me.TuType.Location = New System.Drawing.Point(265, 44)
		Me.TuType.Name = "TuType"
		Me.TuType.NumberOfRows = 21
		Me.TuType.ParentInfo = Nothing
		Me.TuType.SelectedRowColor = System.Drawing.Color.LightYellow
		Me.TuType.Size = New System.Drawing.Size(72, 316)
		Me.TuType.TabIndex = 633
		Me.TuType.valrevexAppendRowNum = True
		Me.TuType.valrevexDpName = "TuType"
		Me.TuType.valrevexGrpIndex = 4
		Me.TuType.valrevexPortIndex = 0
		Me.TuType.valrevexRowNumPrefix = "TU#"
		'
		'TuTest
		'
		Me.TuTest.BlockMode = False
		Me.TuTest.CbwMode = Global.VALREVEX.CbwModes.PortModule
		Me.TuTest.ColumnHeight = 0
		Me.TuTest.EnableCustomColors = True
		Me.TuTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TuTest.ItemHeight = 15
		Me.TuTest.Location = New System.Drawing.Point(216, 44)
		Me.TuTest.Name = "TuTest"
		Me.TuTest.NumberOfRows = 21
		Me.TuTest.ParentInfo = Nothing
		Me.TuTest.SelectedRowColor = System.Drawing.Color.LightYellow
		Me.TuTest.Size = New System.Drawing.Size(50, 316)
		Me.TuTest.TabIndex = 632
		Me.TuTest.valrevexAppendRowNum = True
		Me.TuTest.valrevexDpName = "TuTest"
		Me.TuTest.valrevexGrpIndex = 4
		Me.TuTest.valrevexPortIndex = 0
		Me.TuTest.valrevexRowNumPrefix = "TU#"
		'
		'TuRdi
		'
		Me.TuRdi.BlockMode = False
		Me.TuRdi.CbwMode = Global.VALREVEX.CbwModes.PortModule
		Me.TuRdi.ColumnHeight = 0
		Me.TuRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TuRdi.ItemHeight = 15
		Me.TuRdi.Location = New System.Drawing.Point(188, 44)
		Me.TuRdi.Name = "TuRdi"
		Me.TuRdi.NumberOfRows = 21
		Me.TuRdi.ParentInfo = Nothing
		Me.TuRdi.SelectedRowColor = System.Drawing.Color.LightYellow
		Me.TuRdi.Size = New System.Drawing.Size(29, 316)
		Me.TuRdi.TabIndex = 631
		Me.TuRdi.valrevexAppendRowNum = True
		Me.TuRdi.valrevexDpName = "TuRdi"
		Me.TuRdi.valrevexGrpIndex = 4
		Me.TuRdi.valrevexPortIndex = 0
		Me.TuRdi.valrevexRowNumPrefix = "TU#"
		'
		'TuOnline
		'
		Me.TuOnline.BlockMode = False
		Me.TuOnline.CbwMode = Global.VALREVEX.CbwModes.PortModule
		Me.TuOnline.ColumnHeight = 0
		Me.TuOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TuOnline.ItemHeight = 15
		Me.TuOnline.Location = New System.Drawing.Point(117, 44)
		Me.TuOnline.Name = "TuOnline"
		Me.TuOnline.NumberOfRows = 21
		Me.TuOnline.ParentInfo = Nothing
		Me.TuOnline.SelectedRowColor = System.Drawing.Color.LightYellow
		Me.TuOnline.Size = New System.Drawing.Size(72, 316)
		Me.TuOnline.TabIndex = 630
		Me.TuOnline.valrevexAppendRowNum = True
		Me.TuOnline.valrevexDpName = "TuOnline"
		Me.TuOnline.valrevexGrpIndex = 4
		Me.TuOnline.valrevexPortIndex = 0
		Me.TuOnline.valrevexRowNumPrefix = "TU#"
		'
		'TuStatus
		'
		Me.TuStatus.BlockMode = False
		Me.TuStatus.CbwMode = Global.VALREVEX.CbwModes.PortModule
		Me.TuStatus.ColumnHeight = 0
		Me.TuStatus.EnableCustomColors = True
		Me.TuStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TuStatus.ItemHeight = 15
		Me.TuStatus.Location = New System.Drawing.Point(39, 44)
		Me.TuStatus.Name = "TuStatus"
		Me.TuStatus.NumberOfRows = 21
		Me.TuStatus.ParentInfo = Nothing
		Me.TuStatus.SelectedRowColor = System.Drawing.Color.LightYellow
		Me.TuStatus.Size = New System.Drawing.Size(80, 316)
		Me.TuStatus.TabIndex = 629
		Me.TuStatus.valrevexAppendRowNum = True
		Me.TuStatus.valrevexDpName = "TuStatus"
		Me.TuStatus.valrevexGrpIndex = 4
		Me.TuStatus.valrevexPortIndex = 0
		Me.TuStatus.valrevexRowNumPrefix = "TU#"
		'
		'lblTuTifPort
		'
		Me.lblTuTifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTuTifPort.Location = New System.Drawing.Point(336, 28)
		Me.lblTuTifPort.Name = "lblTuTifPort"
		Me.lblTuTifPort.Size = New System.Drawing.Size(48, 17)
		Me.lblTuTifPort.TabIndex = 641
		Me.lblTuTifPort.Text = "TIFport"
		Me.lblTuTifPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTuTifPort.valrevexDpName = "TuTifPort"
		Me.lblTuTifPort.valrevexGrpIndex = 4
		'
		'lblTu
		'
		Me.lblTu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTu.Location = New System.Drawing.Point(12, 28)
		Me.lblTu.Name = "lblTu"
		Me.lblTu.Size = New System.Drawing.Size(33, 16)
		Me.lblTu.TabIndex = 643
		Me.lblTu.Text = "TU-1"
		Me.lblTu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ColumnTus
		'
		Me.ColumnTus.BackColor = System.Drawing.SystemColors.Control
		Me.ColumnTus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ColumnTus.ItemHeight = 15
		Me.ColumnTus.Location = New System.Drawing.Point(14, 44)
		Me.ColumnTus.Name = "ColumnTus"
		Me.ColumnTus.NumberOfRows = 21
		Me.ColumnTus.Size = New System.Drawing.Size(24, 316)
		Me.ColumnTus.TabIndex = 644
		'
		'lblTuType
		'
		Me.lblTuType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTuType.Location = New System.Drawing.Point(265, 28)
		Me.lblTuType.Name = "lblTuType"
		Me.lblTuType.Size = New System.Drawing.Size(72, 17)
		Me.lblTuType.TabIndex = 640
		Me.lblTuType.Text = "Unit"
		Me.lblTuType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTuType.valrevexDpName = "TuType"
		Me.lblTuType.valrevexGrpIndex = 4
		'
		'lblTuTest
		'
		Me.lblTuTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTuTest.Location = New System.Drawing.Point(216, 28)
		Me.lblTuTest.Name = "lblTuTest"
		Me.lblTuTest.Size = New System.Drawing.Size(50, 17)
		Me.lblTuTest.TabIndex = 639
		Me.lblTuTest.Text = "Test"
		Me.lblTuTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTuTest.valrevexDpName = "TuTest"
		Me.lblTuTest.valrevexGrpIndex = 4
		'
		'lblTuRdi
		'
		Me.lblTuRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTuRdi.Location = New System.Drawing.Point(188, 28)
		Me.lblTuRdi.Name = "lblTuRdi"
		Me.lblTuRdi.Size = New System.Drawing.Size(29, 17)
		Me.lblTuRdi.TabIndex = 638
		Me.lblTuRdi.Text = "RDI"
		Me.lblTuRdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTuRdi.valrevexDpName = "TuRdi"
		Me.lblTuRdi.valrevexGrpIndex = 4
		'
		'lblTuOnline
		'
		Me.lblTuOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTuOnline.Location = New System.Drawing.Point(119, 28)
		Me.lblTuOnline.Name = "lblTuOnline"
		Me.lblTuOnline.Size = New System.Drawing.Size(72, 17)
		Me.lblTuOnline.TabIndex = 637
		Me.lblTuOnline.Text = "On-Line"
		Me.lblTuOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTuOnline.valrevexDpName = "TuOnline"
		Me.lblTuOnline.valrevexGrpIndex = 4
		'
		'lblTuStatus
		'
		Me.lblTuStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTuStatus.Location = New System.Drawing.Point(37, 28)
		Me.lblTuStatus.Name = "lblTuStatus"
		Me.lblTuStatus.Size = New System.Drawing.Size(80, 17)
		Me.lblTuStatus.TabIndex = 636
		Me.lblTuStatus.Text = "Status"
		Me.lblTuStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTuStatus.valrevexDpName = "TuStatus"
		Me.lblTuStatus.valrevexGrpIndex = 4
		'
		'lblTuTifPortSlot
		'
		Me.lblTuTifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTuTifPortSlot.Location = New System.Drawing.Point(377, 28)
		Me.lblTuTifPortSlot.Name = "lblTuTifPortSlot"
		Me.lblTuTifPortSlot.Size = New System.Drawing.Size(42, 17)
		Me.lblTuTifPortSlot.TabIndex = 642
		Me.lblTuTifPortSlot.Text = "Slot"
		Me.lblTuTifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTuTifPortSlot.valrevexDpName = "TuTifPortSlot"
		Me.lblTuTifPortSlot.valrevexGrpIndex = 4
		'
		'TabHistory
		'
		Me.TabHistory.Controls.Add(Me.grpB2Hist)
		Me.TabHistory.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabHistory.Location = New System.Drawing.Point(4, 21)
		Me.TabHistory.Name = "TabHistory"
		Me.TabHistory.Size = New System.Drawing.Size(528, 431)
		Me.TabHistory.TabIndex = 2
		Me.TabHistory.Text = "History"
		Me.TabHistory.ToolTipText = "B2 Code Violation History"
		Me.TabHistory.Visible = False
		'
		'grpB2Hist
		'
		Me.grpB2Hist.Controls.Add(Me.ValrevexLabel6)
		Me.grpB2Hist.Controls.Add(Me.ValrevexHeader10)
		Me.grpB2Hist.Controls.Add(Me.ErrorHist)
		Me.grpB2Hist.Controls.Add(Me.ValrevexCheckBox2)
		Me.grpB2Hist.Controls.Add(Me.B2CellPeriod)
		Me.grpB2Hist.Controls.Add(Me.lblB1CellPeriod)
		Me.grpB2Hist.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grpB2Hist.Location = New System.Drawing.Point(40, 32)
		Me.grpB2Hist.Name = "grpB2Hist"
		Me.grpB2Hist.Size = New System.Drawing.Size(447, 326)
		Me.grpB2Hist.TabIndex = 0
		Me.grpB2Hist.TabStop = False
		Me.grpB2Hist.Text = "Multiplex Section Code Violation History"
		'
		'ValrevexLabel6
		'
		Me.ValrevexLabel6.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ValrevexLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexLabel6.ForeColor = System.Drawing.Color.Black
		Me.ValrevexLabel6.FormatToType = valrevexLabel.FormatType.None
		Me.ValrevexLabel6.Location = New System.Drawing.Point(143, 264)
		Me.ValrevexLabel6.Name = "ValrevexLabel6"
		Me.ValrevexLabel6.Size = New System.Drawing.Size(193, 21)
		Me.ValrevexLabel6.TabIndex = 333
		Me.ValrevexLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexLabel6.valrevexDisableBackColor = True
		Me.ValrevexLabel6.valrevexDisableText = False
		Me.ValrevexLabel6.valrevexDpName = "TimeLeft"
		Me.ValrevexLabel6.valrevexGrpIndex = 3
		'
		'ValrevexHeader10
		'
		Me.ValrevexHeader10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ValrevexHeader10.Location = New System.Drawing.Point(23, 264)
		Me.ValrevexHeader10.Name = "ValrevexHeader10"
		Me.ValrevexHeader10.Size = New System.Drawing.Size(136, 21)
		Me.ValrevexHeader10.TabIndex = 334
		Me.ValrevexHeader10.Text = "Next Table Update:"
		Me.ValrevexHeader10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ValrevexHeader10.valrevexDpName = "TimeLeft"
		Me.ValrevexHeader10.valrevexGrpIndex = 3
		'
		'ErrorHist
		'
		Me.ErrorHist.CellWidth = 50
		Me.ErrorHist.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ErrorHist.GridSize = New System.Drawing.Point(8, 16)
		Me.ErrorHist.ItemHeight = 14
		Me.ErrorHist.Location = New System.Drawing.Point(23, 32)
		Me.ErrorHist.Name = "ErrorHist"
		Me.ErrorHist.SelectedColor = System.Drawing.Color.LightYellow
		Me.ErrorHist.Size = New System.Drawing.Size(401, 225)
		Me.ErrorHist.TabIndex = 332
		Me.ErrorHist.valrevexDpCellComplete = "CellComplete"
		Me.ErrorHist.valrevexDpCellHist = "CellHistory"
		Me.ErrorHist.valrevexDpCellPeriod = "CellPeriod"
		Me.ErrorHist.valrevexDpCellStart = "CellStart"
		Me.ErrorHist.valrevexGrpIndex = 3
		'
		'ValrevexCheckBox2
		'
		Me.ValrevexCheckBox2.Appearance = System.Windows.Forms.Appearance.Button
		Me.ValrevexCheckBox2.BackColor = System.Drawing.SystemColors.Control
		Me.ValrevexCheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.ValrevexCheckBox2.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.ValrevexCheckBox2.ForeColor = System.Drawing.Color.Black
		Me.ValrevexCheckBox2.Location = New System.Drawing.Point(338, 295)
		Me.ValrevexCheckBox2.Name = "ValrevexCheckBox2"
		Me.ValrevexCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ValrevexCheckBox2.Size = New System.Drawing.Size(82, 22)
		Me.ValrevexCheckBox2.TabIndex = 325
		Me.ValrevexCheckBox2.Text = "Clear History"
		Me.ValrevexCheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ValrevexCheckBox2.valrevexDisableBackColor = False
		Me.ValrevexCheckBox2.valrevexDisableText = False
		Me.ValrevexCheckBox2.valrevexDpName = "ClrB2History"
		Me.ValrevexCheckBox2.valrevexGrpIndex = 1
		'
		'B2CellPeriod
		'
		Me.B2CellPeriod.BackColor = System.Drawing.SystemColors.Window
		Me.B2CellPeriod.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.B2CellPeriod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B2CellPeriod.ForeColor = System.Drawing.Color.Black
		Me.B2CellPeriod.FormatToType = valrevexComboBox.FormatType.None
		Me.B2CellPeriod.ItemHeight = 13
		Me.B2CellPeriod.Location = New System.Drawing.Point(87, 296)
		Me.B2CellPeriod.MaxDropDownItems = 15
		Me.B2CellPeriod.Name = "B2CellPeriod"
		Me.B2CellPeriod.Size = New System.Drawing.Size(90, 21)
		Me.B2CellPeriod.TabIndex = 210
		Me.B2CellPeriod.valrevexDisableText = False
		Me.B2CellPeriod.valrevexDpAdditionalValue = Nothing
		Me.B2CellPeriod.valrevexDpMax = 0
		Me.B2CellPeriod.valrevexDpMin = 0
		Me.B2CellPeriod.valrevexDpName = "CellPeriod"
		Me.B2CellPeriod.valrevexGrpIndex = 1
		'
		'lblB1CellPeriod
		'
		Me.lblB1CellPeriod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblB1CellPeriod.Location = New System.Drawing.Point(24, 297)
		Me.lblB1CellPeriod.Name = "lblB1CellPeriod"
		Me.lblB1CellPeriod.Size = New System.Drawing.Size(62, 20)
		Me.lblB1CellPeriod.TabIndex = 211
		Me.lblB1CellPeriod.Text = "Cell Period"
		Me.lblB1CellPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblB1CellPeriod.valrevexDpName = "CellPeriod"
		Me.lblB1CellPeriod.valrevexGrpIndex = 1
		'
		'STM1
		'
		Me.Controls.Add(Me.MainTabControl)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "STM1"
		Me.Size = New System.Drawing.Size(536, 544)
		Me.Controls.SetChildIndex(Me.MainTabControl, 0)
		Me.Controls.SetChildIndex(Me.lblUnitName, 0)
		Me.Controls.SetChildIndex(Me.lblHelp, 0)
		Me.MainTabControl.ResumeLayout(False)
		Me.tabUnit.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.grbSonet.ResumeLayout(False)
		Me.grbOptics.ResumeLayout(False)
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.tabTsi.ResumeLayout(False)
		Me.tabJifPorts.ResumeLayout(False)
		Me.grpPortX.ResumeLayout(False)
		Me.TabVT.ResumeLayout(False)
		Me.grpVTinfo.ResumeLayout(False)
		Me.TabHistory.ResumeLayout(False)
		Me.grpB2Hist.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
