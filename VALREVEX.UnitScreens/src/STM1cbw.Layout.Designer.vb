' STM1cbw's InitializeComponent, which no file held.
Partial Class STM1cbw

    ' Laid out for STM1cbw in the style of its SONET twin OC3cbw (itself laid out from Stm16): controls of
    ' the same name take OC3cbw's settings, else STM1's, Stm16's or OC3's; the controls no sibling has are placed in the group their
    ' name belongs to, bound to the datapoint of their name.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabSTS1Backup = New System.Windows.Forms.TabPage()
        Me.TabTsiBackup = New System.Windows.Forms.TabPage()
        Me.TabJifportBackup = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox1 = New valrevexComboBox()
        Me.ValrevexHeader1 = New valrevexHeader()
        Me.ValrevexComboBox2 = New valrevexComboBox()
        Me.ValrevexComboBox5 = New valrevexComboBox()
        Me.ValrevexTsiStm1a3 = New valrevexTsiStm1a()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EnumColumn2 = New EnumColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ValrevexComboBox3 = New valrevexComboBox()
        Me.ValrevexComboBox4 = New valrevexComboBox()
        Me.ValrevexComboBox6 = New valrevexComboBox()
        Me.ValrevexTIFport2 = New valrevexTIFport()
        Me.ActiveConfig = New valrevexComboBox()
        Me.lblActiveConfig = New valrevexHeader()
        Me.AllowConfigTwo = New valrevexCheckBox()
        Me.ActiveConfigR = New valrevexLabel()
        Me.EnumColumn1 = New EnumColumn()
        Me.LoopbackModePoh = New valrevexLabel()
        Me.tugtype3 = New valrevexComboBox()
        Me.tabUnit = New System.Windows.Forms.TabPage()
        Me.grbSync = New System.Windows.Forms.GroupBox()
        Me.grbSonet = New System.Windows.Forms.GroupBox()
        Me.grbOptics = New System.Windows.Forms.GroupBox()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.grbTrace = New System.Windows.Forms.GroupBox()
        Me.grbSSM = New System.Windows.Forms.GroupBox()
        Me.TraceRcv = New valrevexTextBox()
        Me.SsmInternal = New valrevexComboBox()
        Me.Clk2kAdvance = New valrevexComboBox()
        Me.SyncType = New valrevexComboBox()
        Me.SyncPriority = New valrevexComboBox()
        Me.lblSignalStatus = New valrevexHeader()
        Me.SignalStatus = New valrevexLabel()
        Me.OpticRcvLevel = New valrevexLabel()
        Me.lblOpticRcvLevel = New valrevexHeader()
        Me.LaserCurrent = New valrevexLabel()
        Me.lblLaserCurrent = New valrevexHeader()
        Me.lblFotId = New valrevexHeader()
        Me.UnitStatus = New valrevexLabel()
        Me.lblClk2kAdvance = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.lblUnitStatus = New valrevexHeader()
        Me.lblOpticLevelFail = New valrevexHeader()
        Me.lblOpticLevelAlm = New valrevexHeader()
        Me.lblSyncType = New valrevexHeader()
        Me.lblSyncPriority = New valrevexHeader()
        Me.lblSsmReceive = New valrevexHeader()
        Me.SsmTransmit = New valrevexLabel()
        Me.lblSsmTransmit = New valrevexHeader()
        Me.SsmReceive = New valrevexLabel()
        Me.lblSsmInternal = New valrevexHeader()
        Me.TraceXmt = New valrevexLabel()
        Me.lblTraceRcv = New valrevexHeader()
        Me.lblTraceXmt = New valrevexHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.B1History = New System.Windows.Forms.ListView()
        Me.grpB1Hist = New System.Windows.Forms.GroupBox()
        Me.grpSTS = New System.Windows.Forms.GroupBox()
        Me.lblLoopbackPath = New valrevexHeader()
        Me.lblB1BerThreshold = New valrevexHeader()
        Me.B1BerThreshold = New valrevexComboBox()
        Me.lblPmDataClear = New valrevexHeader()
        Me.PmDataClear = New valrevexComboBox()
        Me.SesL = New valrevexLabel()
        Me.EsL = New valrevexLabel()
        Me.SesS = New valrevexLabel()
        Me.EsS = New valrevexLabel()
        Me.CvL = New valrevexLabel()
        Me.CvS = New valrevexLabel()
        Me.BerL = New valrevexLabel()
        Me.BerS = New valrevexLabel()
        Me.tabError = New System.Windows.Forms.TabPage()
        Me.TabHistory = New System.Windows.Forms.TabPage()
        Me.TabVT = New System.Windows.Forms.TabPage()
        Me.B3BerThreshold = New valrevexComboBox()
        Me.grpPathErrors = New System.Windows.Forms.GroupBox()
        Me.ValrevexHistOc121 = New valrevexHistOc12()
        Me.B1CellPeriod = New valrevexComboBox()
        Me.lblB1CellPeriod = New valrevexHeader()
        Me.TabTsi = New System.Windows.Forms.TabPage()
        Me.tabSTS1 = New System.Windows.Forms.TabPage()
        Me.TabJifport = New System.Windows.Forms.TabPage()
        Me.grpJIFport = New System.Windows.Forms.GroupBox()
        Me.LoopbackMode = New valrevexComboBox()
        Me.lblLoopbackMode = New valrevexHeader()
        Me.ForceAis = New valrevexComboBox()
        Me.lblTimingSource = New valrevexHeader()
        Me.TimingSource = New valrevexLabel()
        Me.PwmVoltage = New valrevexLabel()
        Me.lblPwmVoltage = New valrevexHeader()
        Me.PllVoltage = New valrevexLabel()
        Me.lblPllVoltage = New valrevexHeader()
        Me.Clk2kExtStatus = New valrevexLabel()
        Me.lblClk2kExtStatus = New valrevexHeader()
        Me.TraceFormat = New valrevexComboBox()
        Me.lblTraceFormat = New valrevexHeader()
        Me.TraceWanted = New valrevexTextBox()
        Me.lblTraceWanted = New valrevexHeader()
        Me.Sts1 = New valrevexLabel()
        Me.StsLine = New valrevexLabel()
        Me.StsSection = New valrevexLabel()
        Me.OpticLevelFailAt = New valrevexSpinBoxText()
        Me.OpticLevelAlarmAt = New valrevexSpinBoxText()
        Me.CvPfe1 = New valrevexLabel()
        Me.BerPfe1 = New valrevexLabel()
        Me.CvP1 = New valrevexLabel()
        Me.BerP1 = New valrevexLabel()
        Me.lblSTS1 = New System.Windows.Forms.Label()
        Me.grbTest = New System.Windows.Forms.GroupBox()
        Me.grbSetup = New System.Windows.Forms.GroupBox()
        Me.lblForceAis = New valrevexHeader()
        Me.OpMode = New valrevexComboBox()
        Me.lblOpMode = New valrevexHeader()
        Me.Vc4Stat = New valrevexLabel()
        Me.lblPortX = New System.Windows.Forms.Label()
        Me.lblCbwB = New System.Windows.Forms.Label()
        Me.lblCbwA = New System.Windows.Forms.Label()
        Me.CbwStatusB = New valrevexLabel()
        Me.CbwStatusA = New valrevexLabel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblNearEnd = New System.Windows.Forms.Label()
        Me.lblFCv = New System.Windows.Forms.Label()
        Me.lblFBer = New System.Windows.Forms.Label()
        Me.lblFarEnd = New System.Windows.Forms.Label()
        Me.lblEs = New System.Windows.Forms.Label()
        Me.lblSes = New System.Windows.Forms.Label()
        Me.lblCV = New System.Windows.Forms.Label()
        Me.lblBer = New System.Windows.Forms.Label()
        Me.BerLfeL = New valrevexLabel()
        Me.SesP1 = New valrevexLabel()
        Me.EsP1 = New valrevexLabel()
        Me.CvLfeS = New System.Windows.Forms.Label()
        Me.lblB3BerThreshold = New valrevexHeader()
        Me.BerLfeS = New System.Windows.Forms.Label()
        Me.clrHist = New valrevexCheckBox()
        Me.CvLfeL = New valrevexLabel()
        Me.ValrevexTsiSTM1a1 = New valrevexTsiStm1a()
        Me.lblXmtLvl = New valrevexHeader()
        Me.FiberRate = New valrevexLabel()
        Me.FiberMode = New valrevexLabel()
        Me.Wavelength = New valrevexLabel()
        Me.SfpDistance = New valrevexLabel()
        Me.XmtLevel = New valrevexLabel()
        Me.lblLineOffset = New valrevexHeader()
        Me.LineOffset = New valrevexLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ValrevexTsiStm1a2 = New valrevexTsiStm1a()
        Me.lblTug1 = New System.Windows.Forms.Label()
        Me.lblTug2 = New System.Windows.Forms.Label()
        Me.lblTug3 = New System.Windows.Forms.Label()
        Me.ValrevexStm4Nms1 = New valrevexStm4Nms()
        Me.ValrevexTIFport1 = New valrevexTIFport()
        Me.Tifport3Rate = New valrevexComboBox()
        Me.Tifport2Rate = New valrevexComboBox()
        Me.Tifport1Rate = New valrevexComboBox()
        Me.tugtype2 = New valrevexComboBox()
        Me.tugtype1 = New valrevexComboBox()
        Me.lblTugType = New valrevexHeader()
        Me.lblVc4Status = New valrevexHeader()
        Me.Vc4Loopback = New valrevexComboBox()
        Me.Vc4ForceAis = New valrevexComboBox()
        Me.lblForceAisPath = New valrevexHeader()
        Me.lblBackplaneMode = New valrevexHeader()
        Me.BackplaneMode = New valrevexComboBox()
        Me.lblCompSsm = New valrevexHeader()
        Me.CompSsm = New valrevexLabel()
        Me.lblSection = New valrevexHeader()
        Me.lblLine = New valrevexHeader()
        Me.lblCompOffset = New valrevexHeader()
        Me.CompOffset = New valrevexLabel()
        Me.RestoreTime = New valrevexComboBox()
        Me.lblRestoreTime = New valrevexHeader()
        Me.grpVTinfo = New System.Windows.Forms.GroupBox()
        Me.TuTifPortSlot = New Global.VALREVEX.valrevexGridColumn()
        Me.TuTifPort = New Global.VALREVEX.valrevexGridColumn()
        Me.TuType = New Global.VALREVEX.valrevexGridColumn()
        Me.TuTest = New Global.VALREVEX.valrevexGridColumn()
        Me.TuRdi = New Global.VALREVEX.valrevexGridColumn()
        Me.TuOnline = New Global.VALREVEX.valrevexGridColumn()
        Me.TuStatus = New Global.VALREVEX.valrevexGridColumn()
        Me.lblTuTifPort = New valrevexHeader()
        Me.lblTu = New System.Windows.Forms.Label()
        Me.ColumnTus = New EnumColumn()
        Me.lblTuType = New valrevexHeader()
        Me.lblTuTest = New valrevexHeader()
        Me.lblTuRdi = New valrevexHeader()
        Me.lblTuOnline = New valrevexHeader()
        Me.lblTuStatus = New valrevexHeader()
        Me.lblTuTifPortSlot = New valrevexHeader()
        Me.SsmCbwRcv = New System.Windows.Forms.Label()
        Me.lblSsmCbwRcv = New valrevexHeader()
        Me.TabConfig = New System.Windows.Forms.TabPage()
        Me.BackupTabs = New System.Windows.Forms.TabControl()
        Me.tabSTS1Backup.SuspendLayout()
        Me.TabTsiBackup.SuspendLayout()
        Me.TabJifportBackup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tabUnit.SuspendLayout()
        Me.grbSync.SuspendLayout()
        Me.grbSonet.SuspendLayout()
        Me.grbOptics.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.grbTrace.SuspendLayout()
        Me.grbSSM.SuspendLayout()
        Me.grpB1Hist.SuspendLayout()
        Me.grpSTS.SuspendLayout()
        Me.tabError.SuspendLayout()
        Me.TabHistory.SuspendLayout()
        Me.TabVT.SuspendLayout()
        Me.grpPathErrors.SuspendLayout()
        Me.TabTsi.SuspendLayout()
        Me.tabSTS1.SuspendLayout()
        Me.TabJifport.SuspendLayout()
        Me.grpJIFport.SuspendLayout()
        Me.grbTest.SuspendLayout()
        Me.grbSetup.SuspendLayout()
        Me.grpVTinfo.SuspendLayout()
        Me.TabConfig.SuspendLayout()
        Me.BackupTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSTS1Backup
        '
        Me.tabSTS1Backup.Controls.Add(Me.GroupBox2)
        Me.tabSTS1Backup.Text = "STS1Backup"
        Me.tabSTS1Backup.UseVisualStyleBackColor = True
        Me.tabSTS1Backup.Name = "tabSTS1Backup"
        '
        'TabTsiBackup
        '
        Me.TabTsiBackup.Controls.Add(Me.ValrevexTsiStm1a3)
        Me.TabTsiBackup.Controls.Add(Me.Label5)
        Me.TabTsiBackup.Controls.Add(Me.Label1)
        Me.TabTsiBackup.BackColor = System.Drawing.Color.Thistle
        Me.TabTsiBackup.Location = New System.Drawing.Point(4, 4)
        Me.TabTsiBackup.Name = "TabTsiBackup"
        Me.TabTsiBackup.Size = New System.Drawing.Size(592, 507)
        Me.TabTsiBackup.TabIndex = 1
        Me.TabTsiBackup.Text = "Cross-Connect"
        Me.TabTsiBackup.UseVisualStyleBackColor = True
        '
        'TabJifportBackup
        '
        Me.TabJifportBackup.Controls.Add(Me.ValrevexTIFport2)
        Me.TabJifportBackup.Text = "JifportBackup"
        Me.TabJifportBackup.UseVisualStyleBackColor = True
        Me.TabJifportBackup.Name = "TabJifportBackup"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ActiveConfig)
        Me.GroupBox1.Controls.Add(Me.lblActiveConfig)
        Me.GroupBox1.Controls.Add(Me.AllowConfigTwo)
        Me.GroupBox1.Controls.Add(Me.ActiveConfigR)
        Me.GroupBox1.Controls.Add(Me.lblBackplaneMode)
        Me.GroupBox1.Controls.Add(Me.BackplaneMode)
        Me.GroupBox1.Controls.Add(Me.RestoreTime)
        Me.GroupBox1.Controls.Add(Me.lblRestoreTime)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 304)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 118)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Setup - Miscellaneous"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 19)
        Me.Label2.TabIndex = 322
        Me.Label2.Text = "VC-4"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 210)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 21)
        Me.Label3.TabIndex = 330
        Me.Label3.Text = "MS BER Threshold"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(180, 364)
        Me.Label4.Name = "Label4"
        Me.Label4.Visible = False
        Me.Label4.Size = New System.Drawing.Size(82, 18)
        Me.Label4.TabIndex = 338
        Me.Label4.Text = "VC-4 # 16"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValrevexComboBox1
        '
        Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox1.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox1.ItemHeight = 13
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(122, 258)
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(140, 21)
        Me.ValrevexComboBox1.TabIndex = 345
        Me.ValrevexComboBox1.valrevexDisableText = False
        Me.ValrevexComboBox1.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox1.valrevexDpMax = 0
        Me.ValrevexComboBox1.valrevexDpMin = 0
        Me.ValrevexComboBox1.valrevexDpName = "B3BerThreshold"
        Me.ValrevexComboBox1.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(8, 114)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(136, 21)
        Me.ValrevexHeader1.TabIndex = 54
        Me.ValrevexHeader1.Text = "Sync Priority"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "SyncPriority"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'ValrevexComboBox2
        '
        Me.ValrevexComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox2.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox2.ItemHeight = 13
        Me.ValrevexComboBox2.Location = New System.Drawing.Point(122, 210)
        Me.ValrevexComboBox2.Name = "ValrevexComboBox2"
        Me.ValrevexComboBox2.Size = New System.Drawing.Size(140, 21)
        Me.ValrevexComboBox2.TabIndex = 312
        Me.ValrevexComboBox2.valrevexDisableText = False
        Me.ValrevexComboBox2.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox2.valrevexDpMax = 0
        Me.ValrevexComboBox2.valrevexDpMin = 0
        Me.ValrevexComboBox2.valrevexDpName = "B2BerThreshold"
        Me.ValrevexComboBox2.valrevexGrpIndex = 1
        '
        'ValrevexComboBox5
        '
        Me.ValrevexComboBox5.Location = New System.Drawing.Point(8, 16)
        Me.ValrevexComboBox5.Size = New System.Drawing.Size(140, 20)
        Me.ValrevexComboBox5.valrevexDpName = "ValrevexComboBox5"
        Me.ValrevexComboBox5.valrevexGrpIndex = 8
        Me.ValrevexComboBox5.Name = "ValrevexComboBox5"
        '
        'ValrevexTsiStm1a3
        '
        Me.ValrevexTsiStm1a3.Location = New System.Drawing.Point(19, 43)
        Me.ValrevexTsiStm1a3.Size = New System.Drawing.Size(381, 232)
        Me.ValrevexTsiStm1a3.Name = "ValrevexTsiStm1a3"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(458, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 11)
        Me.Label5.TabIndex = 172
        Me.Label5.Text = "CBW-E"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 38)
        Me.Label27.Size = New System.Drawing.Size(140, 20)
        Me.Label27.Text = "Label27"
        Me.Label27.Name = "Label27"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 60)
        Me.Label28.Size = New System.Drawing.Size(140, 20)
        Me.Label28.Text = "Label28"
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 82)
        Me.Label29.Size = New System.Drawing.Size(140, 20)
        Me.Label29.Text = "Label29"
        Me.Label29.Name = "Label29"
        '
        'EnumColumn2
        '
        Me.EnumColumn2.Location = New System.Drawing.Point(8, 387)
        Me.EnumColumn2.Size = New System.Drawing.Size(140, 20)
        Me.EnumColumn2.Name = "EnumColumn2"
        Me.EnumColumn2.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ValrevexComboBox5)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.ValrevexComboBox4)
        Me.GroupBox2.Controls.Add(Me.ValrevexComboBox6)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox2.Size = New System.Drawing.Size(440, 300)
        Me.GroupBox2.Text = "GroupBox2"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'ValrevexComboBox3
        '
        Me.ValrevexComboBox3.Location = New System.Drawing.Point(292, 387)
        Me.ValrevexComboBox3.Size = New System.Drawing.Size(140, 20)
        Me.ValrevexComboBox3.valrevexDpName = "ValrevexComboBox3"
        Me.ValrevexComboBox3.valrevexGrpIndex = 5
        Me.ValrevexComboBox3.Name = "ValrevexComboBox3"
        Me.ValrevexComboBox3.Visible = False
        '
        'ValrevexComboBox4
        '
        Me.ValrevexComboBox4.Location = New System.Drawing.Point(8, 104)
        Me.ValrevexComboBox4.Size = New System.Drawing.Size(140, 20)
        Me.ValrevexComboBox4.valrevexDpName = "ValrevexComboBox4"
        Me.ValrevexComboBox4.valrevexGrpIndex = 8
        Me.ValrevexComboBox4.Name = "ValrevexComboBox4"
        '
        'ValrevexComboBox6
        '
        Me.ValrevexComboBox6.Location = New System.Drawing.Point(8, 126)
        Me.ValrevexComboBox6.Size = New System.Drawing.Size(140, 20)
        Me.ValrevexComboBox6.valrevexDpName = "ValrevexComboBox6"
        Me.ValrevexComboBox6.valrevexGrpIndex = 8
        Me.ValrevexComboBox6.Name = "ValrevexComboBox6"
        '
        'ValrevexTIFport2
        '
        Me.ValrevexTIFport2.Location = New System.Drawing.Point(8, 16)
        Me.ValrevexTIFport2.Size = New System.Drawing.Size(360, 255)
        Me.ValrevexTIFport2.Name = "ValrevexTIFport2"
        '
        'ActiveConfig
        '
        Me.ActiveConfig.BackColor = System.Drawing.SystemColors.Window
        Me.ActiveConfig.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActiveConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ActiveConfig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveConfig.ForeColor = System.Drawing.Color.Black
        Me.ActiveConfig.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ActiveConfig.ItemHeight = 13
        Me.ActiveConfig.Location = New System.Drawing.Point(122, 90)
        Me.ActiveConfig.Name = "ActiveConfig"
        Me.ActiveConfig.Size = New System.Drawing.Size(136, 21)
        Me.ActiveConfig.TabIndex = 33
        Me.ActiveConfig.valrevexDisableText = False
        Me.ActiveConfig.valrevexDpAdditionalValue = Nothing
        Me.ActiveConfig.valrevexDpMax = 0
        Me.ActiveConfig.valrevexDpMin = 0
        Me.ActiveConfig.valrevexDpName = "ActiveConfig"
        Me.ActiveConfig.valrevexGrpIndex = 1
        '
        'lblActiveConfig
        '
        Me.lblActiveConfig.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActiveConfig.Location = New System.Drawing.Point(8, 90)
        Me.lblActiveConfig.Name = "lblActiveConfig"
        Me.lblActiveConfig.Size = New System.Drawing.Size(110, 21)
        Me.lblActiveConfig.TabIndex = 32
        Me.lblActiveConfig.Text = "Active Config"
        Me.lblActiveConfig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblActiveConfig.valrevexDpName = "ActiveConfig"
        Me.lblActiveConfig.valrevexGrpIndex = 1
        '
        'AllowConfigTwo
        '
        Me.AllowConfigTwo.BackColor = System.Drawing.SystemColors.Window
        Me.AllowConfigTwo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AllowConfigTwo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowConfigTwo.Location = New System.Drawing.Point(8, 66)
        Me.AllowConfigTwo.Name = "AllowConfigTwo"
        Me.AllowConfigTwo.Size = New System.Drawing.Size(264, 21)
        Me.AllowConfigTwo.TabIndex = 34
        Me.AllowConfigTwo.Text = "Use Two Config Images"
        Me.AllowConfigTwo.UseVisualStyleBackColor = False
        Me.AllowConfigTwo.valrevexDisableBackColor = False
        Me.AllowConfigTwo.valrevexDisableText = False
        Me.AllowConfigTwo.valrevexDpName = "AllowConfigTwo"
        Me.AllowConfigTwo.valrevexGrpIndex = 1
        '
        'ActiveConfigR
        '
        Me.ActiveConfigR.BackColor = System.Drawing.SystemColors.Control
        Me.ActiveConfigR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ActiveConfigR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveConfigR.ForeColor = System.Drawing.Color.Black
        Me.ActiveConfigR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ActiveConfigR.Location = New System.Drawing.Point(122, 90)
        Me.ActiveConfigR.Name = "ActiveConfigR"
        Me.ActiveConfigR.Size = New System.Drawing.Size(136, 21)
        Me.ActiveConfigR.TabIndex = 60
        Me.ActiveConfigR.Text = "-"
        Me.ActiveConfigR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActiveConfigR.valrevexDisableBackColor = False
        Me.ActiveConfigR.valrevexDisableText = False
        Me.ActiveConfigR.valrevexDpName = "ActiveConfig"
        Me.ActiveConfigR.valrevexGrpIndex = 1
        '
        'EnumColumn1
        '
        Me.EnumColumn1.Location = New System.Drawing.Point(266, 364)
        Me.EnumColumn1.Size = New System.Drawing.Size(140, 20)
        Me.EnumColumn1.Name = "EnumColumn1"
        Me.EnumColumn1.Visible = False
        '
        'LoopbackModePoh
        '
        Me.LoopbackModePoh.BackColor = System.Drawing.SystemColors.Control
        Me.LoopbackModePoh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LoopbackModePoh.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackModePoh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackModePoh.ForeColor = System.Drawing.Color.Black
        Me.LoopbackModePoh.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LoopbackModePoh.Location = New System.Drawing.Point(122, 42)
        Me.LoopbackModePoh.Name = "LoopbackModePoh"
        Me.LoopbackModePoh.Size = New System.Drawing.Size(136, 21)
        Me.LoopbackModePoh.TabIndex = 35
        Me.LoopbackModePoh.Text = "-"
        Me.LoopbackModePoh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoopbackModePoh.valrevexDisableBackColor = False
        Me.LoopbackModePoh.valrevexDisableText = False
        Me.LoopbackModePoh.valrevexDpName = "Loopback"
        Me.LoopbackModePoh.valrevexGrpIndex = 1
        Me.LoopbackModePoh.Visible = False
        '
        'tugtype3
        '
        Me.tugtype3.Location = New System.Drawing.Point(152, 91)
        Me.tugtype3.Size = New System.Drawing.Size(140, 20)
        Me.tugtype3.valrevexDpName = "TugType"
        Me.tugtype3.valrevexDpArrayIndex = 2
        Me.tugtype3.valrevexGrpIndex = 2
        Me.tugtype3.Name = "tugtype3"
        '
        'tabUnit
        '
        Me.tabUnit.Controls.Add(Me.GroupBox1)
        Me.tabUnit.Controls.Add(Me.grbSync)
        Me.tabUnit.Controls.Add(Me.grbSonet)
        Me.tabUnit.Controls.Add(Me.grbOptics)
        Me.tabUnit.Controls.Add(Me.grbTrace)
        Me.tabUnit.Controls.Add(Me.grbSSM)
        Me.tabUnit.BackColor = System.Drawing.SystemColors.Control
        Me.tabUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabUnit.Location = New System.Drawing.Point(4, 21)
        Me.tabUnit.Name = "tabUnit"
        Me.tabUnit.Size = New System.Drawing.Size(528, 431)
        Me.tabUnit.TabIndex = 0
        Me.tabUnit.Text = "Main"
        Me.tabUnit.ToolTipText = "General Unit Information"
        '
        'grbSync
        '
        Me.grbSync.Controls.Add(Me.Clk2kAdvance)
        Me.grbSync.Controls.Add(Me.SyncType)
        Me.grbSync.Controls.Add(Me.SyncPriority)
        Me.grbSync.Controls.Add(Me.lblClk2kAdvance)
        Me.grbSync.Controls.Add(Me.lblSyncType)
        Me.grbSync.Controls.Add(Me.lblSyncPriority)
        Me.grbSync.Controls.Add(Me.lblTimingSource)
        Me.grbSync.Controls.Add(Me.TimingSource)
        Me.grbSync.Controls.Add(Me.PwmVoltage)
        Me.grbSync.Controls.Add(Me.lblPwmVoltage)
        Me.grbSync.Controls.Add(Me.PllVoltage)
        Me.grbSync.Controls.Add(Me.lblPllVoltage)
        Me.grbSync.Controls.Add(Me.Clk2kExtStatus)
        Me.grbSync.Controls.Add(Me.lblClk2kExtStatus)
        Me.grbSync.Controls.Add(Me.lblLineOffset)
        Me.grbSync.Controls.Add(Me.LineOffset)
        Me.grbSync.Controls.Add(Me.lblCompOffset)
        Me.grbSync.Controls.Add(Me.CompOffset)
        Me.grbSync.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSync.Location = New System.Drawing.Point(316, 4)
        Me.grbSync.Name = "grbSync"
        Me.grbSync.Size = New System.Drawing.Size(270, 238)
        Me.grbSync.TabIndex = 34
        Me.grbSync.TabStop = False
        Me.grbSync.Text = " Synchronization"
        '
        'grbSonet
        '
        Me.grbSonet.Controls.Add(Me.Label3)
        Me.grbSonet.Controls.Add(Me.ValrevexComboBox2)
        Me.grbSonet.Controls.Add(Me.ValrevexComboBox1)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader1)
        Me.grbSonet.Controls.Add(Me.LoopbackModePoh)
        Me.grbSonet.Controls.Add(Me.lblSignalStatus)
        Me.grbSonet.Controls.Add(Me.SignalStatus)
        Me.grbSonet.Controls.Add(Me.UnitStatus)
        Me.grbSonet.Controls.Add(Me.UnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitStatus)
        Me.grbSonet.Controls.Add(Me.lblB1BerThreshold)
        Me.grbSonet.Controls.Add(Me.B1BerThreshold)
        Me.grbSonet.Controls.Add(Me.lblPmDataClear)
        Me.grbSonet.Controls.Add(Me.PmDataClear)
        Me.grbSonet.Controls.Add(Me.LoopbackMode)
        Me.grbSonet.Controls.Add(Me.lblLoopbackMode)
        Me.grbSonet.Controls.Add(Me.ForceAis)
        Me.grbSonet.Controls.Add(Me.lblForceAis)
        Me.grbSonet.Controls.Add(Me.OpMode)
        Me.grbSonet.Controls.Add(Me.lblOpMode)
        Me.grbSonet.Controls.Add(Me.lblB3BerThreshold)
        Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSonet.Location = New System.Drawing.Point(656, 4)
        Me.grbSonet.Name = "grbSonet"
        Me.grbSonet.Size = New System.Drawing.Size(270, 291)
        Me.grbSonet.TabIndex = 60
        Me.grbSonet.TabStop = False
        Me.grbSonet.Text = " Monitor"
        '
        'grbOptics
        '
        Me.grbOptics.Controls.Add(Me.OpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblOpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.LaserCurrent)
        Me.grbOptics.Controls.Add(Me.lblLaserCurrent)
        Me.grbOptics.Controls.Add(Me.lblFotId)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelFail)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelAlm)
        Me.grbOptics.Controls.Add(Me.OpticLevelFailAt)
        Me.grbOptics.Controls.Add(Me.OpticLevelAlarmAt)
        Me.grbOptics.Controls.Add(Me.lblXmtLvl)
        Me.grbOptics.Controls.Add(Me.FiberRate)
        Me.grbOptics.Controls.Add(Me.FiberMode)
        Me.grbOptics.Controls.Add(Me.Wavelength)
        Me.grbOptics.Controls.Add(Me.SfpDistance)
        Me.grbOptics.Controls.Add(Me.XmtLevel)
        Me.grbOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOptics.Location = New System.Drawing.Point(6, 4)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(304, 166)
        Me.grbOptics.TabIndex = 440
        Me.grbOptics.TabStop = False
        Me.grbOptics.Text = " Fibre-Optic Transceiver"
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tabUnit)
        Me.MainTabControl.Controls.Add(Me.tabSTS1)
        Me.MainTabControl.Controls.Add(Me.TabTsi)
        Me.MainTabControl.Controls.Add(Me.TabJifport)
        Me.MainTabControl.Controls.Add(Me.TabVT)
        Me.MainTabControl.Controls.Add(Me.tabError)
        Me.MainTabControl.Controls.Add(Me.TabHistory)
        Me.MainTabControl.Controls.Add(Me.TabConfig)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.ItemSize = New System.Drawing.Size(42, 18)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 34)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(970, 560)
        Me.MainTabControl.TabIndex = 2
        Me.MainTabControl.Visible = False
        '
        'grbTrace
        '
        Me.grbTrace.Controls.Add(Me.TraceRcv)
        Me.grbTrace.Controls.Add(Me.TraceXmt)
        Me.grbTrace.Controls.Add(Me.lblTraceRcv)
        Me.grbTrace.Controls.Add(Me.lblTraceXmt)
        Me.grbTrace.Controls.Add(Me.TraceFormat)
        Me.grbTrace.Controls.Add(Me.lblTraceFormat)
        Me.grbTrace.Controls.Add(Me.TraceWanted)
        Me.grbTrace.Controls.Add(Me.lblTraceWanted)
        Me.grbTrace.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTrace.Location = New System.Drawing.Point(6, 174)
        Me.grbTrace.Name = "grbTrace"
        Me.grbTrace.Size = New System.Drawing.Size(265, 126)
        Me.grbTrace.TabIndex = 13
        Me.grbTrace.TabStop = False
        Me.grbTrace.Text = " Section Trace "
        '
        'grbSSM
        '
        Me.grbSSM.Controls.Add(Me.SsmInternal)
        Me.grbSSM.Controls.Add(Me.lblSsmReceive)
        Me.grbSSM.Controls.Add(Me.SsmTransmit)
        Me.grbSSM.Controls.Add(Me.lblSsmTransmit)
        Me.grbSSM.Controls.Add(Me.SsmReceive)
        Me.grbSSM.Controls.Add(Me.lblSsmInternal)
        Me.grbSSM.Controls.Add(Me.lblCompSsm)
        Me.grbSSM.Controls.Add(Me.CompSsm)
        Me.grbSSM.Controls.Add(Me.SsmCbwRcv)
        Me.grbSSM.Controls.Add(Me.lblSsmCbwRcv)
        Me.grbSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSSM.Location = New System.Drawing.Point(316, 246)
        Me.grbSSM.Name = "grbSSM"
        Me.grbSSM.Size = New System.Drawing.Size(334, 141)
        Me.grbSSM.TabIndex = 49
        Me.grbSSM.TabStop = False
        Me.grbSSM.Text = " SSM"
        '
        'TraceRcv
        '
        Me.TraceRcv.BackColor = System.Drawing.SystemColors.Window
        Me.TraceRcv.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceRcv.ForeColor = System.Drawing.Color.Black
        Me.TraceRcv.Location = New System.Drawing.Point(117, 96)
        Me.TraceRcv.MaxLength = 15
        Me.TraceRcv.Name = "TraceRcv"
        Me.TraceRcv.Size = New System.Drawing.Size(140, 21)
        Me.TraceRcv.TabIndex = 21
        Me.TraceRcv.valrevexDisableText = False
        Me.TraceRcv.valrevexDpName = "TraceRcv"
        Me.TraceRcv.valrevexGrpIndex = 1
        '
        'SsmInternal
        '
        Me.SsmInternal.BackColor = System.Drawing.SystemColors.Window
        Me.SsmInternal.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SsmInternal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SsmInternal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmInternal.ForeColor = System.Drawing.Color.Black
        Me.SsmInternal.FormatToType = valrevexComboBox.FormatType.None
        Me.SsmInternal.ItemHeight = 13
        Me.SsmInternal.Location = New System.Drawing.Point(122, 41)
        Me.SsmInternal.MaxDropDownItems = 10
        Me.SsmInternal.Name = "SsmInternal"
        Me.SsmInternal.Size = New System.Drawing.Size(140, 21)
        Me.SsmInternal.TabIndex = 53
        Me.SsmInternal.valrevexDisableText = False
        Me.SsmInternal.valrevexDpAdditionalValue = Nothing
        Me.SsmInternal.valrevexDpMax = 0
        Me.SsmInternal.valrevexDpMin = 0
        Me.SsmInternal.valrevexDpName = "SsmInternal"
        Me.SsmInternal.valrevexGrpIndex = 1
        '
        'Clk2kAdvance
        '
        Me.Clk2kAdvance.BackColor = System.Drawing.SystemColors.Window
        Me.Clk2kAdvance.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Clk2kAdvance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Clk2kAdvance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clk2kAdvance.ForeColor = System.Drawing.Color.Black
        Me.Clk2kAdvance.FormatToType = valrevexComboBox.FormatType.None
        Me.Clk2kAdvance.ItemHeight = 13
        Me.Clk2kAdvance.Location = New System.Drawing.Point(122, 66)
        Me.Clk2kAdvance.MaxDropDownItems = 10
        Me.Clk2kAdvance.Name = "Clk2kAdvance"
        Me.Clk2kAdvance.Size = New System.Drawing.Size(140, 21)
        Me.Clk2kAdvance.TabIndex = 40
        Me.Clk2kAdvance.valrevexDisableText = False
        Me.Clk2kAdvance.valrevexDpAdditionalValue = Nothing
        Me.Clk2kAdvance.valrevexDpMax = 0
        Me.Clk2kAdvance.valrevexDpMin = 0
        Me.Clk2kAdvance.valrevexDpName = "Clk2kAdvance"
        Me.Clk2kAdvance.valrevexGrpIndex = 1
        '
        'SyncType
        '
        Me.SyncType.BackColor = System.Drawing.SystemColors.Window
        Me.SyncType.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SyncType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SyncType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncType.ForeColor = System.Drawing.Color.Black
        Me.SyncType.FormatToType = valrevexComboBox.FormatType.None
        Me.SyncType.ItemHeight = 13
        Me.SyncType.Location = New System.Drawing.Point(122, 18)
        Me.SyncType.MaxDropDownItems = 10
        Me.SyncType.Name = "SyncType"
        Me.SyncType.Size = New System.Drawing.Size(140, 21)
        Me.SyncType.TabIndex = 36
        Me.SyncType.valrevexDisableText = False
        Me.SyncType.valrevexDpAdditionalValue = Nothing
        Me.SyncType.valrevexDpMax = 0
        Me.SyncType.valrevexDpMin = 0
        Me.SyncType.valrevexDpName = "SyncType"
        Me.SyncType.valrevexGrpIndex = 1
        '
        'SyncPriority
        '
        Me.SyncPriority.BackColor = System.Drawing.SystemColors.Window
        Me.SyncPriority.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SyncPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SyncPriority.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncPriority.ForeColor = System.Drawing.Color.Black
        Me.SyncPriority.FormatToType = valrevexComboBox.FormatType.None
        Me.SyncPriority.ItemHeight = 13
        Me.SyncPriority.Location = New System.Drawing.Point(122, 42)
        Me.SyncPriority.MaxDropDownItems = 10
        Me.SyncPriority.Name = "SyncPriority"
        Me.SyncPriority.Size = New System.Drawing.Size(140, 21)
        Me.SyncPriority.TabIndex = 38
        Me.SyncPriority.valrevexDisableText = False
        Me.SyncPriority.valrevexDpAdditionalValue = Nothing
        Me.SyncPriority.valrevexDpMax = 0
        Me.SyncPriority.valrevexDpMin = 0
        Me.SyncPriority.valrevexDpName = "SyncPriority"
        Me.SyncPriority.valrevexGrpIndex = 1
        '
        'lblSignalStatus
        '
        Me.lblSignalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalStatus.Location = New System.Drawing.Point(8, 66)
        Me.lblSignalStatus.Name = "lblSignalStatus"
        Me.lblSignalStatus.Size = New System.Drawing.Size(110, 21)
        Me.lblSignalStatus.TabIndex = 61
        Me.lblSignalStatus.Text = "Signal Status"
        Me.lblSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalStatus.valrevexDpName = "SignalStatus"
        Me.lblSignalStatus.valrevexGrpIndex = 1
        '
        'SignalStatus
        '
        Me.SignalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SignalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SignalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalStatus.ForeColor = System.Drawing.Color.Black
        Me.SignalStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SignalStatus.Location = New System.Drawing.Point(122, 66)
        Me.SignalStatus.Name = "SignalStatus"
        Me.SignalStatus.Size = New System.Drawing.Size(140, 21)
        Me.SignalStatus.TabIndex = 62
        Me.SignalStatus.Text = "-"
        Me.SignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SignalStatus.valrevexDisableBackColor = False
        Me.SignalStatus.valrevexDisableText = False
        Me.SignalStatus.valrevexDpName = "SignalStatus"
        Me.SignalStatus.valrevexGrpIndex = 1
        '
        'OpticRcvLevel
        '
        Me.OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
        Me.OpticRcvLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRcvLevel.ForeColor = System.Drawing.Color.Black
        Me.OpticRcvLevel.FormatToType = valrevexLabel.FormatType.Int
        Me.OpticRcvLevel.Location = New System.Drawing.Point(122, 18)
        Me.OpticRcvLevel.Name = "OpticRcvLevel"
        Me.OpticRcvLevel.Size = New System.Drawing.Size(132, 21)
        Me.OpticRcvLevel.TabIndex = 4
        Me.OpticRcvLevel.Text = "-"
        Me.OpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpticRcvLevel.valrevexDisableBackColor = True
        Me.OpticRcvLevel.valrevexDisableText = False
        Me.OpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        Me.OpticRcvLevel.valrevexGrpIndex = 1
        '
        'lblOpticRcvLevel
        '
        Me.lblOpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRcvLevel.Location = New System.Drawing.Point(8, 18)
        Me.lblOpticRcvLevel.Name = "lblOpticRcvLevel"
        Me.lblOpticRcvLevel.Size = New System.Drawing.Size(110, 21)
        Me.lblOpticRcvLevel.TabIndex = 3
        Me.lblOpticRcvLevel.Text = "Optic Receive Level"
        Me.lblOpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        Me.lblOpticRcvLevel.valrevexGrpIndex = 1
        '
        'LaserCurrent
        '
        Me.LaserCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.LaserCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LaserCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaserCurrent.ForeColor = System.Drawing.Color.Black
        Me.LaserCurrent.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LaserCurrent.Location = New System.Drawing.Point(122, 90)
        Me.LaserCurrent.Name = "LaserCurrent"
        Me.LaserCurrent.Size = New System.Drawing.Size(132, 21)
        Me.LaserCurrent.TabIndex = 10
        Me.LaserCurrent.Text = "-"
        Me.LaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LaserCurrent.valrevexDisableBackColor = False
        Me.LaserCurrent.valrevexDisableText = False
        Me.LaserCurrent.valrevexDpName = "LaserCurrent"
        Me.LaserCurrent.valrevexGrpIndex = 1
        '
        'lblLaserCurrent
        '
        Me.lblLaserCurrent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaserCurrent.Location = New System.Drawing.Point(8, 90)
        Me.lblLaserCurrent.Name = "lblLaserCurrent"
        Me.lblLaserCurrent.Size = New System.Drawing.Size(110, 21)
        Me.lblLaserCurrent.TabIndex = 9
        Me.lblLaserCurrent.Text = "Laser Current"
        Me.lblLaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLaserCurrent.valrevexDpName = "LaserCurrent"
        Me.lblLaserCurrent.valrevexGrpIndex = 1
        '
        'lblFotId
        '
        Me.lblFotId.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotId.Location = New System.Drawing.Point(8, 138)
        Me.lblFotId.Name = "lblFotId"
        Me.lblFotId.Size = New System.Drawing.Size(53, 21)
        Me.lblFotId.TabIndex = 13
        Me.lblFotId.Text = "Type"
        Me.lblFotId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotId.valrevexDpName = "FiberMode"
        Me.lblFotId.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(122, 138)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(140, 21)
        Me.UnitStatus.TabIndex = 64
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblClk2kAdvance
        '
        Me.lblClk2kAdvance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClk2kAdvance.Location = New System.Drawing.Point(8, 66)
        Me.lblClk2kAdvance.Name = "lblClk2kAdvance"
        Me.lblClk2kAdvance.Size = New System.Drawing.Size(110, 21)
        Me.lblClk2kAdvance.TabIndex = 39
        Me.lblClk2kAdvance.Text = "Sync Advance"
        Me.lblClk2kAdvance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClk2kAdvance.valrevexDpName = "Clk2kAdvance"
        Me.lblClk2kAdvance.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(122, 162)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(140, 21)
        Me.UnitTemperature.TabIndex = 68
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "TopBoardTemp"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 162)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(110, 21)
        Me.lblUnitTemperature.TabIndex = 67
        Me.lblUnitTemperature.Text = "Top Board Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "TopBoardTemp"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 138)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(110, 21)
        Me.lblUnitStatus.TabIndex = 63
        Me.lblUnitStatus.Text = "Unit Status "
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'lblOpticLevelFail
        '
        Me.lblOpticLevelFail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelFail.Location = New System.Drawing.Point(8, 66)
        Me.lblOpticLevelFail.Name = "lblOpticLevelFail"
        Me.lblOpticLevelFail.Size = New System.Drawing.Size(110, 21)
        Me.lblOpticLevelFail.TabIndex = 7
        Me.lblOpticLevelFail.Text = "Optic Level Fail @"
        Me.lblOpticLevelFail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelFail.valrevexDpName = "OpticLevelFailAt"
        Me.lblOpticLevelFail.valrevexGrpIndex = 1
        '
        'lblOpticLevelAlm
        '
        Me.lblOpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelAlm.Location = New System.Drawing.Point(8, 42)
        Me.lblOpticLevelAlm.Name = "lblOpticLevelAlm"
        Me.lblOpticLevelAlm.Size = New System.Drawing.Size(110, 21)
        Me.lblOpticLevelAlm.TabIndex = 5
        Me.lblOpticLevelAlm.Text = "Optic Level Alert @"
        Me.lblOpticLevelAlm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelAlm.valrevexDpName = "OpticLevelAlarmAt"
        Me.lblOpticLevelAlm.valrevexGrpIndex = 1
        '
        'lblSyncType
        '
        Me.lblSyncType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncType.Location = New System.Drawing.Point(8, 18)
        Me.lblSyncType.Name = "lblSyncType"
        Me.lblSyncType.Size = New System.Drawing.Size(110, 20)
        Me.lblSyncType.TabIndex = 35
        Me.lblSyncType.Text = "Node Type"
        Me.lblSyncType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncType.valrevexDpName = "SyncType"
        Me.lblSyncType.valrevexGrpIndex = 1
        '
        'lblSyncPriority
        '
        Me.lblSyncPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncPriority.Location = New System.Drawing.Point(8, 42)
        Me.lblSyncPriority.Name = "lblSyncPriority"
        Me.lblSyncPriority.Size = New System.Drawing.Size(110, 21)
        Me.lblSyncPriority.TabIndex = 37
        Me.lblSyncPriority.Text = "Sync Priority"
        Me.lblSyncPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncPriority.valrevexDpName = "SyncPriority"
        Me.lblSyncPriority.valrevexGrpIndex = 1
        '
        'lblSsmReceive
        '
        Me.lblSsmReceive.Name = "lblSsmReceive"
        Me.lblSsmReceive.Size = New System.Drawing.Size(110, 21)
        Me.lblSsmReceive.TabIndex = 56
        Me.lblSsmReceive.Text = "Receive SSM"
        Me.lblSsmReceive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmReceive.valrevexDpName = "SsmReceive"
        Me.lblSsmReceive.valrevexGrpIndex = 1
        Me.lblSsmReceive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmReceive.Location = New System.Drawing.Point(8, 89)
        Me.lblSsmReceive.Name = "lblSsmReceive"
        '
        'SsmTransmit
        '
        Me.SsmTransmit.BackColor = System.Drawing.SystemColors.Control
        Me.SsmTransmit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmTransmit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmTransmit.ForeColor = System.Drawing.Color.Black
        Me.SsmTransmit.FormatToType = valrevexLabel.FormatType.None
        Me.SsmTransmit.Location = New System.Drawing.Point(122, 65)
        Me.SsmTransmit.Name = "SsmTransmit"
        Me.SsmTransmit.Size = New System.Drawing.Size(140, 21)
        Me.SsmTransmit.TabIndex = 55
        Me.SsmTransmit.Text = "-"
        Me.SsmTransmit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SsmTransmit.valrevexDisableBackColor = False
        Me.SsmTransmit.valrevexDisableText = False
        Me.SsmTransmit.valrevexDpName = "SsmTransmit"
        Me.SsmTransmit.valrevexGrpIndex = 1
        '
        'lblSsmTransmit
        '
        Me.lblSsmTransmit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmTransmit.Location = New System.Drawing.Point(8, 65)
        Me.lblSsmTransmit.Name = "lblSsmTransmit"
        Me.lblSsmTransmit.Size = New System.Drawing.Size(110, 21)
        Me.lblSsmTransmit.TabIndex = 54
        Me.lblSsmTransmit.Text = "Transmit SSM"
        Me.lblSsmTransmit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmTransmit.valrevexDpName = "SsmTransmit"
        Me.lblSsmTransmit.valrevexGrpIndex = 1
        '
        'SsmReceive
        '
        Me.SsmReceive.BackColor = System.Drawing.SystemColors.Control
        Me.SsmReceive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmReceive.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmReceive.ForeColor = System.Drawing.Color.Black
        Me.SsmReceive.FormatToType = valrevexLabel.FormatType.None
        Me.SsmReceive.Location = New System.Drawing.Point(122, 89)
        Me.SsmReceive.Name = "SsmReceive"
        Me.SsmReceive.Size = New System.Drawing.Size(140, 21)
        Me.SsmReceive.TabIndex = 57
        Me.SsmReceive.Text = "-"
        Me.SsmReceive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SsmReceive.valrevexDisableBackColor = False
        Me.SsmReceive.valrevexDisableText = False
        Me.SsmReceive.valrevexDpName = "SsmReceive"
        Me.SsmReceive.valrevexGrpIndex = 1
        '
        'lblSsmInternal
        '
        Me.lblSsmInternal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmInternal.Location = New System.Drawing.Point(8, 41)
        Me.lblSsmInternal.Name = "lblSsmInternal"
        Me.lblSsmInternal.Size = New System.Drawing.Size(110, 21)
        Me.lblSsmInternal.TabIndex = 52
        Me.lblSsmInternal.Text = "Force Transmit SSM"
        Me.lblSsmInternal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmInternal.valrevexDpName = "SsmInternal"
        Me.lblSsmInternal.valrevexGrpIndex = 1
        '
        'TraceXmt
        '
        Me.TraceXmt.BackColor = System.Drawing.SystemColors.Control
        Me.TraceXmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TraceXmt.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceXmt.ForeColor = System.Drawing.Color.Black
        Me.TraceXmt.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TraceXmt.Location = New System.Drawing.Point(117, 44)
        Me.TraceXmt.Name = "TraceXmt"
        Me.TraceXmt.Size = New System.Drawing.Size(140, 21)
        Me.TraceXmt.TabIndex = 17
        Me.TraceXmt.Text = "-"
        Me.TraceXmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TraceXmt.valrevexDisableBackColor = False
        Me.TraceXmt.valrevexDisableText = False
        Me.TraceXmt.valrevexDpName = "TraceXmt"
        Me.TraceXmt.valrevexGrpIndex = 1
        '
        'lblTraceRcv
        '
        Me.lblTraceRcv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceRcv.Location = New System.Drawing.Point(8, 96)
        Me.lblTraceRcv.Name = "lblTraceRcv"
        Me.lblTraceRcv.Size = New System.Drawing.Size(105, 23)
        Me.lblTraceRcv.TabIndex = 20
        Me.lblTraceRcv.Text = "Received"
        Me.lblTraceRcv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceRcv.valrevexDpName = "TraceRcv"
        Me.lblTraceRcv.valrevexGrpIndex = 1
        '
        'lblTraceXmt
        '
        Me.lblTraceXmt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceXmt.Location = New System.Drawing.Point(8, 44)
        Me.lblTraceXmt.Name = "lblTraceXmt"
        Me.lblTraceXmt.Size = New System.Drawing.Size(105, 23)
        Me.lblTraceXmt.TabIndex = 16
        Me.lblTraceXmt.Text = "Transmit"
        Me.lblTraceXmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceXmt.valrevexDpName = "TraceXmt"
        Me.lblTraceXmt.valrevexGrpIndex = 1
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ColumnHeader1"
        Me.ColumnHeader1.Name = "ColumnHeader1"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ColumnHeader2"
        Me.ColumnHeader2.Name = "ColumnHeader2"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ColumnHeader3"
        Me.ColumnHeader3.Name = "ColumnHeader3"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ColumnHeader4"
        Me.ColumnHeader4.Name = "ColumnHeader4"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ColumnHeader5"
        Me.ColumnHeader5.Name = "ColumnHeader5"
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ColumnHeader6"
        Me.ColumnHeader6.Name = "ColumnHeader6"
        '
        'B1History
        '
        Me.B1History.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.B1History.Location = New System.Drawing.Point(319, 18)
        Me.B1History.Size = New System.Drawing.Size(600, 300)
        Me.B1History.Name = "B1History"
        '
        'grpB1Hist
        '
        Me.grpB1Hist.Controls.Add(Me.B1History)
        Me.grpB1Hist.Controls.Add(Me.ValrevexHistOc121)
        Me.grpB1Hist.Controls.Add(Me.B1CellPeriod)
        Me.grpB1Hist.Controls.Add(Me.lblB1CellPeriod)
        Me.grpB1Hist.Controls.Add(Me.clrHist)
        Me.grpB1Hist.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpB1Hist.Location = New System.Drawing.Point(8, 8)
        Me.grpB1Hist.Name = "grpB1Hist"
        Me.grpB1Hist.Size = New System.Drawing.Size(927, 349)
        Me.grpB1Hist.TabIndex = 1
        Me.grpB1Hist.TabStop = False
        Me.grpB1Hist.Text = "Regenerator Section Layer Code Violation History"
        '
        'grpSTS
        '
        Me.grpSTS.Controls.Add(Me.SesL)
        Me.grpSTS.Controls.Add(Me.EsL)
        Me.grpSTS.Controls.Add(Me.SesS)
        Me.grpSTS.Controls.Add(Me.EsS)
        Me.grpSTS.Controls.Add(Me.CvL)
        Me.grpSTS.Controls.Add(Me.CvS)
        Me.grpSTS.Controls.Add(Me.BerL)
        Me.grpSTS.Controls.Add(Me.BerS)
        Me.grpSTS.Controls.Add(Me.lblStatus)
        Me.grpSTS.Controls.Add(Me.lblNearEnd)
        Me.grpSTS.Controls.Add(Me.lblFCv)
        Me.grpSTS.Controls.Add(Me.lblFBer)
        Me.grpSTS.Controls.Add(Me.lblFarEnd)
        Me.grpSTS.Controls.Add(Me.lblEs)
        Me.grpSTS.Controls.Add(Me.lblSes)
        Me.grpSTS.Controls.Add(Me.lblCV)
        Me.grpSTS.Controls.Add(Me.lblBer)
        Me.grpSTS.Controls.Add(Me.BerLfeL)
        Me.grpSTS.Controls.Add(Me.CvLfeS)
        Me.grpSTS.Controls.Add(Me.BerLfeS)
        Me.grpSTS.Controls.Add(Me.CvLfeL)
        Me.grpSTS.Controls.Add(Me.lblSection)
        Me.grpSTS.Controls.Add(Me.lblLine)
        Me.grpSTS.Location = New System.Drawing.Point(8, 8)
        Me.grpSTS.Size = New System.Drawing.Size(605, 95)
        Me.grpSTS.Text = "Signal Status"
        Me.grpSTS.Name = "grpSTS"
        '
        'lblLoopbackPath
        '
        Me.lblLoopbackPath.Location = New System.Drawing.Point(8, 42)
        Me.lblLoopbackPath.Size = New System.Drawing.Size(110, 20)
        Me.lblLoopbackPath.Text = "Loopback"
        Me.lblLoopbackPath.Name = "lblLoopbackPath"
        '
        'lblB1BerThreshold
        '
        Me.lblB1BerThreshold.Location = New System.Drawing.Point(8, 186)
        Me.lblB1BerThreshold.Size = New System.Drawing.Size(110, 20)
        Me.lblB1BerThreshold.Text = "RS BER Threshold"
        Me.lblB1BerThreshold.Name = "lblB1BerThreshold"
        '
        'B1BerThreshold
        '
        Me.B1BerThreshold.Location = New System.Drawing.Point(122, 186)
        Me.B1BerThreshold.Size = New System.Drawing.Size(140, 20)
        Me.B1BerThreshold.valrevexDpName = "B1BerThreshold"
        Me.B1BerThreshold.valrevexGrpIndex = 1
        Me.B1BerThreshold.Name = "B1BerThreshold"
        '
        'lblPmDataClear
        '
        Me.lblPmDataClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPmDataClear.Location = New System.Drawing.Point(8, 234)
        Me.lblPmDataClear.Name = "lblPmDataClear"
        Me.lblPmDataClear.Size = New System.Drawing.Size(110, 24)
        Me.lblPmDataClear.TabIndex = 305
        Me.lblPmDataClear.Text = "Clear Counters"
        Me.lblPmDataClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPmDataClear.valrevexDpName = "PmDataClear"
        Me.lblPmDataClear.valrevexGrpIndex = 4
        '
        'PmDataClear
        '
        Me.PmDataClear.BackColor = System.Drawing.SystemColors.Window
        Me.PmDataClear.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PmDataClear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PmDataClear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PmDataClear.ForeColor = System.Drawing.Color.Black
        Me.PmDataClear.FormatToType = valrevexComboBox.FormatType.None
        Me.PmDataClear.ItemHeight = 13
        Me.PmDataClear.Location = New System.Drawing.Point(122, 234)
        Me.PmDataClear.Name = "PmDataClear"
        Me.PmDataClear.Size = New System.Drawing.Size(96, 21)
        Me.PmDataClear.TabIndex = 306
        Me.PmDataClear.valrevexDisableText = False
        Me.PmDataClear.valrevexDpAdditionalValue = Nothing
        Me.PmDataClear.valrevexDpMax = 0
        Me.PmDataClear.valrevexDpMin = 0
        Me.PmDataClear.valrevexDpName = "PmDataClear"
        Me.PmDataClear.valrevexGrpIndex = 4
        '
        'SesL
        '
        Me.SesL.BackColor = System.Drawing.SystemColors.Control
        Me.SesL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesL.ForeColor = System.Drawing.Color.Black
        Me.SesL.FormatToType = valrevexLabel.FormatType.Int
        Me.SesL.Location = New System.Drawing.Point(380, 69)
        Me.SesL.Name = "SesL"
        Me.SesL.Size = New System.Drawing.Size(60, 20)
        Me.SesL.TabIndex = 202
        Me.SesL.Text = "-"
        Me.SesL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesL.valrevexDisableBackColor = True
        Me.SesL.valrevexDisableText = False
        Me.SesL.valrevexDpName = "SesL"
        Me.SesL.valrevexGrpIndex = 4
        '
        'EsL
        '
        Me.EsL.BackColor = System.Drawing.SystemColors.Control
        Me.EsL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsL.ForeColor = System.Drawing.Color.Black
        Me.EsL.FormatToType = valrevexLabel.FormatType.Int
        Me.EsL.Location = New System.Drawing.Point(321, 69)
        Me.EsL.Name = "EsL"
        Me.EsL.Size = New System.Drawing.Size(58, 20)
        Me.EsL.TabIndex = 201
        Me.EsL.Text = "-"
        Me.EsL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsL.valrevexDisableBackColor = True
        Me.EsL.valrevexDisableText = False
        Me.EsL.valrevexDpName = "EsL"
        Me.EsL.valrevexGrpIndex = 4
        '
        'SesS
        '
        Me.SesS.BackColor = System.Drawing.SystemColors.Control
        Me.SesS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesS.ForeColor = System.Drawing.Color.Black
        Me.SesS.FormatToType = valrevexLabel.FormatType.Int
        Me.SesS.Location = New System.Drawing.Point(380, 50)
        Me.SesS.Name = "SesS"
        Me.SesS.Size = New System.Drawing.Size(60, 19)
        Me.SesS.TabIndex = 194
        Me.SesS.Text = "-"
        Me.SesS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesS.valrevexDisableBackColor = True
        Me.SesS.valrevexDisableText = False
        Me.SesS.valrevexDpName = "SesS"
        Me.SesS.valrevexGrpIndex = 4
        '
        'EsS
        '
        Me.EsS.BackColor = System.Drawing.SystemColors.Control
        Me.EsS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsS.ForeColor = System.Drawing.Color.Black
        Me.EsS.FormatToType = valrevexLabel.FormatType.Int
        Me.EsS.Location = New System.Drawing.Point(321, 50)
        Me.EsS.Name = "EsS"
        Me.EsS.Size = New System.Drawing.Size(58, 19)
        Me.EsS.TabIndex = 193
        Me.EsS.Text = "-"
        Me.EsS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsS.valrevexDisableBackColor = True
        Me.EsS.valrevexDisableText = False
        Me.EsS.valrevexDpName = "EsS"
        Me.EsS.valrevexGrpIndex = 4
        '
        'CvL
        '
        Me.CvL.BackColor = System.Drawing.SystemColors.Control
        Me.CvL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvL.ForeColor = System.Drawing.Color.Black
        Me.CvL.FormatToType = valrevexLabel.FormatType.Int
        Me.CvL.Location = New System.Drawing.Point(246, 69)
        Me.CvL.Name = "CvL"
        Me.CvL.Size = New System.Drawing.Size(74, 20)
        Me.CvL.TabIndex = 200
        Me.CvL.Text = "-"
        Me.CvL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvL.valrevexDisableBackColor = True
        Me.CvL.valrevexDisableText = False
        Me.CvL.valrevexDpName = "CvL"
        Me.CvL.valrevexGrpIndex = 4
        '
        'CvS
        '
        Me.CvS.BackColor = System.Drawing.SystemColors.Control
        Me.CvS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvS.ForeColor = System.Drawing.Color.Black
        Me.CvS.FormatToType = valrevexLabel.FormatType.Int
        Me.CvS.Location = New System.Drawing.Point(246, 50)
        Me.CvS.Name = "CvS"
        Me.CvS.Size = New System.Drawing.Size(74, 19)
        Me.CvS.TabIndex = 192
        Me.CvS.Text = "-"
        Me.CvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvS.valrevexDisableBackColor = True
        Me.CvS.valrevexDisableText = False
        Me.CvS.valrevexDpName = "CvS"
        Me.CvS.valrevexGrpIndex = 4
        '
        'BerL
        '
        Me.BerL.BackColor = System.Drawing.SystemColors.Control
        Me.BerL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerL.ForeColor = System.Drawing.Color.Black
        Me.BerL.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerL.Location = New System.Drawing.Point(177, 69)
        Me.BerL.Name = "BerL"
        Me.BerL.Size = New System.Drawing.Size(68, 20)
        Me.BerL.TabIndex = 199
        Me.BerL.Text = "-"
        Me.BerL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerL.valrevexDisableBackColor = True
        Me.BerL.valrevexDisableText = False
        Me.BerL.valrevexDpName = "BerL"
        Me.BerL.valrevexGrpIndex = 4
        '
        'BerS
        '
        Me.BerS.BackColor = System.Drawing.SystemColors.Control
        Me.BerS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerS.ForeColor = System.Drawing.Color.Black
        Me.BerS.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerS.Location = New System.Drawing.Point(177, 50)
        Me.BerS.Name = "BerS"
        Me.BerS.Size = New System.Drawing.Size(68, 19)
        Me.BerS.TabIndex = 191
        Me.BerS.Text = "-"
        Me.BerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerS.valrevexDisableBackColor = True
        Me.BerS.valrevexDisableText = False
        Me.BerS.valrevexDpName = "BerS"
        Me.BerS.valrevexGrpIndex = 4
        '
        'tabError
        '
        Me.tabError.Controls.Add(Me.grpSTS)
        Me.tabError.Controls.Add(Me.grpPathErrors)
        Me.tabError.BackColor = System.Drawing.Color.Transparent
        Me.tabError.Location = New System.Drawing.Point(4, 22)
        Me.tabError.Name = "tabError"
        Me.tabError.Size = New System.Drawing.Size(634, 534)
        Me.tabError.TabIndex = 1
        Me.tabError.Text = "Errors"
        Me.tabError.ToolTipText = "Performance Monitoring Information"
        Me.tabError.UseVisualStyleBackColor = True
        '
        'TabHistory
        '
        Me.TabHistory.Controls.Add(Me.grpB1Hist)
        Me.TabHistory.BackColor = System.Drawing.Color.Transparent
        Me.TabHistory.Location = New System.Drawing.Point(4, 22)
        Me.TabHistory.Name = "TabHistory"
        Me.TabHistory.Size = New System.Drawing.Size(634, 534)
        Me.TabHistory.TabIndex = 2
        Me.TabHistory.Text = "History"
        Me.TabHistory.ToolTipText = "B1 Code Violation History"
        Me.TabHistory.UseVisualStyleBackColor = True
        '
        'TabVT
        '
        Me.TabVT.Controls.Add(Me.grpVTinfo)
        Me.TabVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabVT.Location = New System.Drawing.Point(4, 21)
        Me.TabVT.Name = "TabVT"
        Me.TabVT.Size = New System.Drawing.Size(496, 375)
        Me.TabVT.TabIndex = 4
        Me.TabVT.Text = "TU Status"
        Me.TabVT.ToolTipText = "TU Information for Port-X"
        Me.TabVT.Visible = False
        '
        'B3BerThreshold
        '
        Me.B3BerThreshold.Location = New System.Drawing.Point(370, 84)
        Me.B3BerThreshold.Size = New System.Drawing.Size(140, 20)
        Me.B3BerThreshold.valrevexDpName = "B3BerThreshold"
        Me.B3BerThreshold.valrevexGrpIndex = 6
        Me.B3BerThreshold.Name = "B3BerThreshold"
        '
        'grpPathErrors
        '
        Me.grpPathErrors.Controls.Add(Me.Label2)
        Me.grpPathErrors.Controls.Add(Me.Label4)
        Me.grpPathErrors.Controls.Add(Me.B3BerThreshold)
        Me.grpPathErrors.Controls.Add(Me.Sts1)
        Me.grpPathErrors.Controls.Add(Me.StsLine)
        Me.grpPathErrors.Controls.Add(Me.StsSection)
        Me.grpPathErrors.Controls.Add(Me.CvPfe1)
        Me.grpPathErrors.Controls.Add(Me.BerPfe1)
        Me.grpPathErrors.Controls.Add(Me.CvP1)
        Me.grpPathErrors.Controls.Add(Me.BerP1)
        Me.grpPathErrors.Controls.Add(Me.SesP1)
        Me.grpPathErrors.Controls.Add(Me.EsP1)
        Me.grpPathErrors.Location = New System.Drawing.Point(8, 107)
        Me.grpPathErrors.Size = New System.Drawing.Size(605, 112)
        Me.grpPathErrors.Text = "VC-4 Path"
        Me.grpPathErrors.Name = "grpPathErrors"
        '
        'ValrevexHistOc121
        '
        Me.ValrevexHistOc121.Location = New System.Drawing.Point(8, 18)
        Me.ValrevexHistOc121.Name = "ValrevexHistOc121"
        Me.ValrevexHistOc121.Size = New System.Drawing.Size(307, 218)
        Me.ValrevexHistOc121.TabIndex = 1
        Me.ValrevexHistOc121.valrevexDpCellCurrent = "CellCurrent"
        Me.ValrevexHistOc121.valrevexDpCellLast = "CellLast"
        Me.ValrevexHistOc121.valrevexDpCellPeriod = "CellPeriod"
        Me.ValrevexHistOc121.valrevexDpCellTime = "CellTime"
        Me.ValrevexHistOc121.valrevexDpName = "CellHistory"
        Me.ValrevexHistOc121.valrevexGrpIndex = 5
        '
        'B1CellPeriod
        '
        Me.B1CellPeriod.BackColor = System.Drawing.SystemColors.Window
        Me.B1CellPeriod.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.B1CellPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.B1CellPeriod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1CellPeriod.ForeColor = System.Drawing.Color.Black
        Me.B1CellPeriod.FormatToType = valrevexComboBox.FormatType.none
        Me.B1CellPeriod.ItemHeight = 13
        Me.B1CellPeriod.Location = New System.Drawing.Point(74, 322)
        Me.B1CellPeriod.Name = "B1CellPeriod"
        Me.B1CellPeriod.Size = New System.Drawing.Size(84, 21)
        Me.B1CellPeriod.TabIndex = 208
        Me.B1CellPeriod.valrevexDisableText = False
        Me.B1CellPeriod.valrevexDpAdditionalValue = Nothing
        Me.B1CellPeriod.valrevexDpMax = 0
        Me.B1CellPeriod.valrevexDpMin = 0
        Me.B1CellPeriod.valrevexDpName = "B1CellPeriod"
        Me.B1CellPeriod.valrevexGrpIndex = 5
        '
        'lblB1CellPeriod
        '
        Me.lblB1CellPeriod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1CellPeriod.Location = New System.Drawing.Point(8, 322)
        Me.lblB1CellPeriod.Name = "lblB1CellPeriod"
        Me.lblB1CellPeriod.Size = New System.Drawing.Size(62, 21)
        Me.lblB1CellPeriod.TabIndex = 209
        Me.lblB1CellPeriod.Text = "Cell Period"
        Me.lblB1CellPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblB1CellPeriod.valrevexDpName = "B1CellPeriod"
        Me.lblB1CellPeriod.valrevexGrpIndex = 5
        '
        'TabTsi
        '
        Me.TabTsi.Controls.Add(Me.lblPortX)
        Me.TabTsi.Controls.Add(Me.lblCbwB)
        Me.TabTsi.Controls.Add(Me.lblCbwA)
        Me.TabTsi.Controls.Add(Me.CbwStatusB)
        Me.TabTsi.Controls.Add(Me.CbwStatusA)
        Me.TabTsi.Controls.Add(Me.ValrevexTsiSTM1a1)
        Me.TabTsi.Controls.Add(Me.ValrevexTsiStm1a2)
        Me.TabTsi.Controls.Add(Me.ValrevexStm4Nms1)
        Me.TabTsi.BackColor = System.Drawing.SystemColors.Control
        Me.TabTsi.Location = New System.Drawing.Point(4, 22)
        Me.TabTsi.Name = "TabTsi"
        Me.TabTsi.Size = New System.Drawing.Size(634, 534)
        Me.TabTsi.TabIndex = 6
        Me.TabTsi.Text = "Cross-Connect"
        Me.TabTsi.ToolTipText = "OC-12 Port Assignments"
        '
        'tabSTS1
        '
        Me.tabSTS1.Controls.Add(Me.grbTest)
        Me.tabSTS1.Controls.Add(Me.grbSetup)
        Me.tabSTS1.Text = "VC-4"
        Me.tabSTS1.UseVisualStyleBackColor = True
        Me.tabSTS1.Name = "TabSTS1"
        '
        'TabJifport
        '
        Me.TabJifport.Controls.Add(Me.grpJIFport)
        Me.TabJifport.Text = "TIFports"
        Me.TabJifport.UseVisualStyleBackColor = True
        Me.TabJifport.Name = "TabJifport"
        '
        'grpJIFport
        '
        Me.grpJIFport.Controls.Add(Me.ValrevexTIFport1)
        Me.grpJIFport.Controls.Add(Me.Tifport3Rate)
        Me.grpJIFport.Controls.Add(Me.Tifport2Rate)
        Me.grpJIFport.Controls.Add(Me.Tifport1Rate)
        Me.grpJIFport.Location = New System.Drawing.Point(8, 16)
        Me.grpJIFport.Size = New System.Drawing.Size(530, 285)
        Me.grpJIFport.Text = "TIFport Assignments"
        Me.grpJIFport.Name = "grpJIFport"
        '
        'LoopbackMode
        '
        Me.LoopbackMode.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackMode.ForeColor = System.Drawing.Color.Black
        Me.LoopbackMode.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LoopbackMode.ItemHeight = 13
        Me.LoopbackMode.Location = New System.Drawing.Point(122, 42)
        Me.LoopbackMode.Name = "LoopbackMode"
        Me.LoopbackMode.Size = New System.Drawing.Size(136, 21)
        Me.LoopbackMode.TabIndex = 31
        Me.LoopbackMode.valrevexDisableText = False
        Me.LoopbackMode.valrevexDpAdditionalValue = Nothing
        Me.LoopbackMode.valrevexDpMax = 0
        Me.LoopbackMode.valrevexDpMin = 0
        Me.LoopbackMode.valrevexDpName = "Loopback"
        Me.LoopbackMode.valrevexGrpIndex = 1
        '
        'lblLoopbackMode
        '
        Me.lblLoopbackMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopbackMode.Location = New System.Drawing.Point(8, 42)
        Me.lblLoopbackMode.Name = "lblLoopbackMode"
        Me.lblLoopbackMode.Size = New System.Drawing.Size(110, 21)
        Me.lblLoopbackMode.TabIndex = 30
        Me.lblLoopbackMode.Text = "Loopback"
        Me.lblLoopbackMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopbackMode.valrevexDpName = "Loopback"
        Me.lblLoopbackMode.valrevexGrpIndex = 1
        '
        'ForceAis
        '
        Me.ForceAis.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForceAis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis.ForeColor = System.Drawing.Color.Black
        Me.ForceAis.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceAis.ItemHeight = 13
        Me.ForceAis.Location = New System.Drawing.Point(122, 90)
        Me.ForceAis.Name = "ForceAis"
        Me.ForceAis.Size = New System.Drawing.Size(136, 21)
        Me.ForceAis.TabIndex = 33
        Me.ForceAis.valrevexDisableText = False
        Me.ForceAis.valrevexDpAdditionalValue = Nothing
        Me.ForceAis.valrevexDpMax = 0
        Me.ForceAis.valrevexDpMin = 0
        Me.ForceAis.valrevexDpName = "ForceAis"
        Me.ForceAis.valrevexGrpIndex = 1
        '
        'lblTimingSource
        '
        Me.lblTimingSource.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimingSource.Location = New System.Drawing.Point(8, 90)
        Me.lblTimingSource.Name = "lblTimingSource"
        Me.lblTimingSource.Size = New System.Drawing.Size(110, 21)
        Me.lblTimingSource.TabIndex = 41
        Me.lblTimingSource.Text = "Timing Source"
        Me.lblTimingSource.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTimingSource.valrevexDpName = "TimingSource"
        Me.lblTimingSource.valrevexGrpIndex = 1
        '
        'TimingSource
        '
        Me.TimingSource.BackColor = System.Drawing.SystemColors.Control
        Me.TimingSource.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TimingSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimingSource.ForeColor = System.Drawing.Color.Black
        Me.TimingSource.FormatToType = valrevexLabel.FormatType.None
        Me.TimingSource.Location = New System.Drawing.Point(122, 90)
        Me.TimingSource.Name = "TimingSource"
        Me.TimingSource.Size = New System.Drawing.Size(140, 21)
        Me.TimingSource.TabIndex = 42
        Me.TimingSource.Text = "-"
        Me.TimingSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TimingSource.valrevexDisableBackColor = False
        Me.TimingSource.valrevexDisableText = False
        Me.TimingSource.valrevexDpName = "TimingSource"
        Me.TimingSource.valrevexGrpIndex = 1
        '
        'PwmVoltage
        '
        Me.PwmVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.PwmVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PwmVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PwmVoltage.ForeColor = System.Drawing.Color.Black
        Me.PwmVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.PwmVoltage.Location = New System.Drawing.Point(122, 138)
        Me.PwmVoltage.Name = "PwmVoltage"
        Me.PwmVoltage.Size = New System.Drawing.Size(78, 21)
        Me.PwmVoltage.TabIndex = 46
        Me.PwmVoltage.Text = "-"
        Me.PwmVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PwmVoltage.valrevexDisableBackColor = False
        Me.PwmVoltage.valrevexDisableText = False
        Me.PwmVoltage.valrevexDpName = "PwmVoltage"
        Me.PwmVoltage.valrevexGrpIndex = 1
        '
        'lblPwmVoltage
        '
        Me.lblPwmVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPwmVoltage.Location = New System.Drawing.Point(8, 138)
        Me.lblPwmVoltage.Name = "lblPwmVoltage"
        Me.lblPwmVoltage.Size = New System.Drawing.Size(91, 21)
        Me.lblPwmVoltage.TabIndex = 44
        Me.lblPwmVoltage.Text = "PWM Voltage"
        Me.lblPwmVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPwmVoltage.valrevexDpName = "PwmVoltage"
        Me.lblPwmVoltage.valrevexGrpIndex = 1
        '
        'PllVoltage
        '
        Me.PllVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.PllVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PllVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PllVoltage.ForeColor = System.Drawing.Color.Black
        Me.PllVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.PllVoltage.Location = New System.Drawing.Point(122, 114)
        Me.PllVoltage.Name = "PllVoltage"
        Me.PllVoltage.Size = New System.Drawing.Size(72, 21)
        Me.PllVoltage.TabIndex = 45
        Me.PllVoltage.Text = "-"
        Me.PllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PllVoltage.valrevexDisableBackColor = False
        Me.PllVoltage.valrevexDisableText = False
        Me.PllVoltage.valrevexDpName = "PllVoltage"
        Me.PllVoltage.valrevexGrpIndex = 1
        '
        'lblPllVoltage
        '
        Me.lblPllVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPllVoltage.Location = New System.Drawing.Point(8, 114)
        Me.lblPllVoltage.Name = "lblPllVoltage"
        Me.lblPllVoltage.Size = New System.Drawing.Size(73, 21)
        Me.lblPllVoltage.TabIndex = 43
        Me.lblPllVoltage.Text = "Main PLL /"
        Me.lblPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPllVoltage.valrevexDpName = "PllVoltage"
        Me.lblPllVoltage.valrevexGrpIndex = 1
        '
        'Clk2kExtStatus
        '
        Me.Clk2kExtStatus.BackColor = System.Drawing.SystemColors.Control
        Me.Clk2kExtStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Clk2kExtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clk2kExtStatus.ForeColor = System.Drawing.Color.Black
        Me.Clk2kExtStatus.FormatToType = valrevexLabel.FormatType.None
        Me.Clk2kExtStatus.Location = New System.Drawing.Point(122, 210)
        Me.Clk2kExtStatus.Name = "Clk2kExtStatus"
        Me.Clk2kExtStatus.Size = New System.Drawing.Size(140, 21)
        Me.Clk2kExtStatus.TabIndex = 48
        Me.Clk2kExtStatus.Text = "-"
        Me.Clk2kExtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Clk2kExtStatus.valrevexDisableBackColor = False
        Me.Clk2kExtStatus.valrevexDisableText = False
        Me.Clk2kExtStatus.valrevexDpName = "Clk2kExtStatus"
        Me.Clk2kExtStatus.valrevexGrpIndex = 1
        '
        'lblClk2kExtStatus
        '
        Me.lblClk2kExtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClk2kExtStatus.Location = New System.Drawing.Point(8, 210)
        Me.lblClk2kExtStatus.Name = "lblClk2kExtStatus"
        Me.lblClk2kExtStatus.Size = New System.Drawing.Size(110, 21)
        Me.lblClk2kExtStatus.TabIndex = 47
        Me.lblClk2kExtStatus.Text = "External 2kHz"
        Me.lblClk2kExtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClk2kExtStatus.valrevexDpName = "Clk2kExtStatus"
        Me.lblClk2kExtStatus.valrevexGrpIndex = 1
        '
        'TraceFormat
        '
        Me.TraceFormat.BackColor = System.Drawing.SystemColors.Window
        Me.TraceFormat.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TraceFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TraceFormat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceFormat.ForeColor = System.Drawing.Color.Black
        Me.TraceFormat.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TraceFormat.ItemHeight = 13
        Me.TraceFormat.Location = New System.Drawing.Point(117, 18)
        Me.TraceFormat.Name = "TraceFormat"
        Me.TraceFormat.Size = New System.Drawing.Size(140, 21)
        Me.TraceFormat.TabIndex = 15
        Me.TraceFormat.valrevexDisableText = False
        Me.TraceFormat.valrevexDpAdditionalValue = Nothing
        Me.TraceFormat.valrevexDpMax = 0
        Me.TraceFormat.valrevexDpMin = 0
        Me.TraceFormat.valrevexDpName = "TraceFormat"
        Me.TraceFormat.valrevexGrpIndex = 1
        '
        'lblTraceFormat
        '
        Me.lblTraceFormat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceFormat.Location = New System.Drawing.Point(8, 18)
        Me.lblTraceFormat.Name = "lblTraceFormat"
        Me.lblTraceFormat.Size = New System.Drawing.Size(105, 23)
        Me.lblTraceFormat.TabIndex = 14
        Me.lblTraceFormat.Text = "Format"
        Me.lblTraceFormat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceFormat.valrevexDpName = "TraceFormat"
        Me.lblTraceFormat.valrevexGrpIndex = 1
        '
        'TraceWanted
        '
        Me.TraceWanted.BackColor = System.Drawing.SystemColors.Window
        Me.TraceWanted.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceWanted.ForeColor = System.Drawing.Color.Black
        Me.TraceWanted.Location = New System.Drawing.Point(117, 70)
        Me.TraceWanted.MaxLength = 15
        Me.TraceWanted.Name = "TraceWanted"
        Me.TraceWanted.Size = New System.Drawing.Size(140, 21)
        Me.TraceWanted.TabIndex = 19
        Me.TraceWanted.valrevexDisableText = False
        Me.TraceWanted.valrevexDpName = "TraceWanted"
        Me.TraceWanted.valrevexGrpIndex = 1
        '
        'lblTraceWanted
        '
        Me.lblTraceWanted.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceWanted.Location = New System.Drawing.Point(8, 70)
        Me.lblTraceWanted.Name = "lblTraceWanted"
        Me.lblTraceWanted.Size = New System.Drawing.Size(105, 23)
        Me.lblTraceWanted.TabIndex = 18
        Me.lblTraceWanted.Text = "Expected"
        Me.lblTraceWanted.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceWanted.valrevexDpName = "TraceWanted"
        Me.lblTraceWanted.valrevexGrpIndex = 1
        '
        'Sts1
        '
        Me.Sts1.Location = New System.Drawing.Point(82, 21)
        Me.Sts1.Size = New System.Drawing.Size(94, 19)
        Me.Sts1.valrevexDpName = "Sts1"
        Me.Sts1.valrevexGrpIndex = 6
        Me.Sts1.Name = "Sts1"
        '
        'StsLine
        '
        Me.StsLine.Location = New System.Drawing.Point(226, 84)
        Me.StsLine.Size = New System.Drawing.Size(140, 20)
        Me.StsLine.valrevexDpName = "StsLine"
        Me.StsLine.valrevexGrpIndex = 6
        Me.StsLine.Name = "StsLine"
        '
        'StsSection
        '
        Me.StsSection.Location = New System.Drawing.Point(82, 84)
        Me.StsSection.Size = New System.Drawing.Size(140, 19)
        Me.StsSection.valrevexDpName = "StsSection"
        Me.StsSection.valrevexGrpIndex = 6
        Me.StsSection.Name = "StsSection"
        '
        'OpticLevelFailAt
        '
        Me.OpticLevelFailAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelFailAt.Location = New System.Drawing.Point(122, 66)
        Me.OpticLevelFailAt.Name = "OpticLevelFailAt"
        Me.OpticLevelFailAt.Size = New System.Drawing.Size(132, 21)
        Me.OpticLevelFailAt.TabIndex = 8
        Me.OpticLevelFailAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelFailAt.valrevexDpName = "OpticLevelFailAt"
        Me.OpticLevelFailAt.valrevexGrpIndex = 1
        '
        'OpticLevelAlarmAt
        '
        Me.OpticLevelAlarmAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelAlarmAt.Location = New System.Drawing.Point(122, 42)
        Me.OpticLevelAlarmAt.Name = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.Size = New System.Drawing.Size(132, 21)
        Me.OpticLevelAlarmAt.TabIndex = 6
        Me.OpticLevelAlarmAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelAlarmAt.valrevexDpName = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.valrevexGrpIndex = 1
        '
        'CvPfe1
        '
        Me.CvPfe1.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe1.ForeColor = System.Drawing.Color.Black
        Me.CvPfe1.FormatToType = valrevexLabel.FormatType.Int
        Me.CvPfe1.Location = New System.Drawing.Point(521, 21)
        Me.CvPfe1.Name = "CvPfe1"
        Me.CvPfe1.Size = New System.Drawing.Size(76, 19)
        Me.CvPfe1.TabIndex = 212
        Me.CvPfe1.Text = "-"
        Me.CvPfe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe1.valrevexDisableBackColor = True
        Me.CvPfe1.valrevexDisableText = False
        Me.CvPfe1.valrevexDpArrayIndex = 0
        Me.CvPfe1.valrevexDpName = "CvPfe"
        Me.CvPfe1.valrevexGrpIndex = 4
        '
        'BerPfe1
        '
        Me.BerPfe1.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe1.ForeColor = System.Drawing.Color.Black
        Me.BerPfe1.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerPfe1.Location = New System.Drawing.Point(452, 21)
        Me.BerPfe1.Name = "BerPfe1"
        Me.BerPfe1.Size = New System.Drawing.Size(68, 19)
        Me.BerPfe1.TabIndex = 211
        Me.BerPfe1.Text = "-"
        Me.BerPfe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe1.valrevexDisableBackColor = True
        Me.BerPfe1.valrevexDisableText = False
        Me.BerPfe1.valrevexDpArrayIndex = 0
        Me.BerPfe1.valrevexDpName = "BerPfe"
        Me.BerPfe1.valrevexGrpIndex = 4
        '
        'CvP1
        '
        Me.CvP1.BackColor = System.Drawing.SystemColors.Control
        Me.CvP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP1.ForeColor = System.Drawing.Color.Black
        Me.CvP1.FormatToType = valrevexLabel.FormatType.Int
        Me.CvP1.Location = New System.Drawing.Point(246, 21)
        Me.CvP1.Name = "CvP1"
        Me.CvP1.Size = New System.Drawing.Size(74, 19)
        Me.CvP1.TabIndex = 208
        Me.CvP1.Text = "-"
        Me.CvP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP1.valrevexDisableBackColor = True
        Me.CvP1.valrevexDisableText = False
        Me.CvP1.valrevexDpArrayIndex = 0
        Me.CvP1.valrevexDpName = "CvP"
        Me.CvP1.valrevexGrpIndex = 4
        '
        'BerP1
        '
        Me.BerP1.BackColor = System.Drawing.SystemColors.Control
        Me.BerP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP1.ForeColor = System.Drawing.Color.Black
        Me.BerP1.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerP1.Location = New System.Drawing.Point(177, 21)
        Me.BerP1.Name = "BerP1"
        Me.BerP1.Size = New System.Drawing.Size(68, 19)
        Me.BerP1.TabIndex = 207
        Me.BerP1.Text = "-"
        Me.BerP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP1.valrevexDisableBackColor = True
        Me.BerP1.valrevexDisableText = False
        Me.BerP1.valrevexDpArrayIndex = 0
        Me.BerP1.valrevexDpName = "BerP"
        Me.BerP1.valrevexGrpIndex = 4
        '
        'lblSTS1
        '
        Me.lblSTS1.Location = New System.Drawing.Point(8, 18)
        Me.lblSTS1.Size = New System.Drawing.Size(140, 20)
        Me.lblSTS1.Text = "VC-4"
        Me.lblSTS1.Name = "lblSTS1"
        '
        'grbTest
        '
        Me.grbTest.Controls.Add(Me.lblLoopbackPath)
        Me.grbTest.Controls.Add(Me.Vc4Stat)
        Me.grbTest.Controls.Add(Me.lblVc4Status)
        Me.grbTest.Controls.Add(Me.Vc4Loopback)
        Me.grbTest.Controls.Add(Me.Vc4ForceAis)
        Me.grbTest.Controls.Add(Me.lblForceAisPath)
        Me.grbTest.Location = New System.Drawing.Point(314, 8)
        Me.grbTest.Size = New System.Drawing.Size(270, 96)
        Me.grbTest.Text = "Test"
        Me.grbTest.Name = "grbTest"
        '
        'grbSetup
        '
        Me.grbSetup.Controls.Add(Me.tugtype3)
        Me.grbSetup.Controls.Add(Me.lblSTS1)
        Me.grbSetup.Controls.Add(Me.lblTug1)
        Me.grbSetup.Controls.Add(Me.lblTug2)
        Me.grbSetup.Controls.Add(Me.lblTug3)
        Me.grbSetup.Controls.Add(Me.tugtype2)
        Me.grbSetup.Controls.Add(Me.tugtype1)
        Me.grbSetup.Controls.Add(Me.lblTugType)
        Me.grbSetup.Location = New System.Drawing.Point(8, 8)
        Me.grbSetup.Size = New System.Drawing.Size(300, 119)
        Me.grbSetup.Text = "Setup"
        Me.grbSetup.Name = "grbSetup"
        '
        'lblForceAis
        '
        Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceAis.Location = New System.Drawing.Point(8, 90)
        Me.lblForceAis.Name = "lblForceAis"
        Me.lblForceAis.Size = New System.Drawing.Size(110, 21)
        Me.lblForceAis.TabIndex = 32
        Me.lblForceAis.Text = "Force AIS"
        Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForceAis.valrevexDpName = "ForceAis"
        Me.lblForceAis.valrevexGrpIndex = 1
        '
        'OpMode
        '
        Me.OpMode.Location = New System.Drawing.Point(122, 18)
        Me.OpMode.Size = New System.Drawing.Size(140, 20)
        Me.OpMode.valrevexDpName = "OpMode"
        Me.OpMode.valrevexGrpIndex = 1
        Me.OpMode.Name = "OpMode"
        '
        'lblOpMode
        '
        Me.lblOpMode.Location = New System.Drawing.Point(8, 18)
        Me.lblOpMode.Size = New System.Drawing.Size(110, 20)
        Me.lblOpMode.Text = "Operation Mode"
        Me.lblOpMode.Name = "lblOpMode"
        '
        'Vc4Stat
        '
        Me.Vc4Stat.Location = New System.Drawing.Point(122, 18)
        Me.Vc4Stat.Size = New System.Drawing.Size(140, 20)
        Me.Vc4Stat.valrevexDpName = "Vc4Stat"
        Me.Vc4Stat.valrevexGrpIndex = 2
        Me.Vc4Stat.Name = "Vc4Stat"
        '
        'lblPortX
        '
        Me.lblPortX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortX.Location = New System.Drawing.Point(18, 6)
        Me.lblPortX.Name = "lblPortX"
        Me.lblPortX.Size = New System.Drawing.Size(59, 11)
        Me.lblPortX.TabIndex = 161
        Me.lblPortX.Text = "Port-X"
        Me.lblPortX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwB
        '
        Me.lblCbwB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwB.Location = New System.Drawing.Point(173, 6)
        Me.lblCbwB.Name = "lblCbwB"
        Me.lblCbwB.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwB.TabIndex = 163
        Me.lblCbwB.Text = "CBW-B"
        Me.lblCbwB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwA
        '
        Me.lblCbwA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwA.Location = New System.Drawing.Point(78, 6)
        Me.lblCbwA.Name = "lblCbwA"
        Me.lblCbwA.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwA.TabIndex = 162
        Me.lblCbwA.Text = "CBW-A"
        Me.lblCbwA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbwStatusB
        '
        Me.CbwStatusB.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusB.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusB.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusB.Location = New System.Drawing.Point(174, 21)
        Me.CbwStatusB.Name = "CbwStatusB"
        Me.CbwStatusB.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusB.TabIndex = 169
        Me.CbwStatusB.Text = "-"
        Me.CbwStatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusB.valrevexDisableBackColor = False
        Me.CbwStatusB.valrevexDisableText = False
        Me.CbwStatusB.valrevexDpName = "CbwStatusB"
        Me.CbwStatusB.valrevexGrpIndex = 6
        '
        'CbwStatusA
        '
        Me.CbwStatusA.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusA.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusA.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusA.Location = New System.Drawing.Point(79, 21)
        Me.CbwStatusA.Name = "CbwStatusA"
        Me.CbwStatusA.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusA.TabIndex = 168
        Me.CbwStatusA.Text = "-"
        Me.CbwStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusA.valrevexDisableBackColor = False
        Me.CbwStatusA.valrevexDisableText = False
        Me.CbwStatusA.valrevexDpName = "CbwStatusA"
        Me.CbwStatusA.valrevexGrpIndex = 6
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(82, 31)
        Me.lblStatus.Size = New System.Drawing.Size(94, 17)
        Me.lblStatus.Text = "STATUS"
        Me.lblStatus.Name = "lblStatus"
        '
        'lblNearEnd
        '
        Me.lblNearEnd.Location = New System.Drawing.Point(200, 12)
        Me.lblNearEnd.Size = New System.Drawing.Size(96, 17)
        Me.lblNearEnd.Text = "NEAR END"
        Me.lblNearEnd.Name = "lblNearEnd"
        '
        'lblFCv
        '
        Me.lblFCv.Location = New System.Drawing.Point(521, 31)
        Me.lblFCv.Size = New System.Drawing.Size(76, 17)
        Me.lblFCv.Text = "CV"
        Me.lblFCv.Name = "lblFCv"
        '
        'lblFBer
        '
        Me.lblFBer.Location = New System.Drawing.Point(452, 31)
        Me.lblFBer.Size = New System.Drawing.Size(68, 17)
        Me.lblFBer.Text = "BER"
        Me.lblFBer.Name = "lblFBer"
        '
        'lblFarEnd
        '
        Me.lblFarEnd.Location = New System.Drawing.Point(482, 12)
        Me.lblFarEnd.Size = New System.Drawing.Size(80, 17)
        Me.lblFarEnd.Text = "FAR END"
        Me.lblFarEnd.Name = "lblFarEnd"
        '
        'lblEs
        '
        Me.lblEs.Location = New System.Drawing.Point(321, 31)
        Me.lblEs.Size = New System.Drawing.Size(58, 17)
        Me.lblEs.Text = "ES"
        Me.lblEs.Name = "lblEs"
        '
        'lblSes
        '
        Me.lblSes.Location = New System.Drawing.Point(380, 31)
        Me.lblSes.Size = New System.Drawing.Size(60, 17)
        Me.lblSes.Text = "SES"
        Me.lblSes.Name = "lblSes"
        '
        'lblCV
        '
        Me.lblCV.Location = New System.Drawing.Point(246, 31)
        Me.lblCV.Size = New System.Drawing.Size(74, 17)
        Me.lblCV.Text = "CV"
        Me.lblCV.Name = "lblCV"
        '
        'lblBer
        '
        Me.lblBer.Location = New System.Drawing.Point(177, 31)
        Me.lblBer.Size = New System.Drawing.Size(68, 17)
        Me.lblBer.Text = "BER"
        Me.lblBer.Name = "lblBer"
        '
        'BerLfeL
        '
        Me.BerLfeL.Location = New System.Drawing.Point(452, 69)
        Me.BerLfeL.Size = New System.Drawing.Size(68, 20)
        Me.BerLfeL.valrevexDpName = "BerLfeL"
        Me.BerLfeL.valrevexGrpIndex = 6
        Me.BerLfeL.Name = "BerLfeL"
        '
        'SesP1
        '
        Me.SesP1.BackColor = System.Drawing.SystemColors.Control
        Me.SesP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP1.ForeColor = System.Drawing.Color.Black
        Me.SesP1.FormatToType = valrevexLabel.FormatType.Int
        Me.SesP1.Location = New System.Drawing.Point(380, 21)
        Me.SesP1.Name = "SesP1"
        Me.SesP1.Size = New System.Drawing.Size(60, 19)
        Me.SesP1.TabIndex = 210
        Me.SesP1.Text = "-"
        Me.SesP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP1.valrevexDisableBackColor = True
        Me.SesP1.valrevexDisableText = False
        Me.SesP1.valrevexDpArrayIndex = 0
        Me.SesP1.valrevexDpName = "SesP"
        Me.SesP1.valrevexGrpIndex = 4
        '
        'EsP1
        '
        Me.EsP1.BackColor = System.Drawing.SystemColors.Control
        Me.EsP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP1.ForeColor = System.Drawing.Color.Black
        Me.EsP1.FormatToType = valrevexLabel.FormatType.Int
        Me.EsP1.Location = New System.Drawing.Point(321, 21)
        Me.EsP1.Name = "EsP1"
        Me.EsP1.Size = New System.Drawing.Size(58, 19)
        Me.EsP1.TabIndex = 209
        Me.EsP1.Text = "-"
        Me.EsP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP1.valrevexDisableBackColor = True
        Me.EsP1.valrevexDisableText = False
        Me.EsP1.valrevexDpArrayIndex = 0
        Me.EsP1.valrevexDpName = "EsP"
        Me.EsP1.valrevexGrpIndex = 4
        '
        'CvLfeS
        '
        Me.CvLfeS.Location = New System.Drawing.Point(521, 50)
        Me.CvLfeS.Size = New System.Drawing.Size(76, 19)
        Me.CvLfeS.Text = "-"
        Me.CvLfeS.Name = "CvLfeS"
        '
        'lblB3BerThreshold
        '
        Me.lblB3BerThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB3BerThreshold.Location = New System.Drawing.Point(8, 258)
        Me.lblB3BerThreshold.Name = "lblB3BerThreshold"
        Me.lblB3BerThreshold.Size = New System.Drawing.Size(110, 21)
        Me.lblB3BerThreshold.TabIndex = 309
        Me.lblB3BerThreshold.Text = "VC-4 Path BER Threshold"
        Me.lblB3BerThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblB3BerThreshold.valrevexDpName = "B3BerThreshold"
        Me.lblB3BerThreshold.valrevexGrpIndex = 1
        '
        'BerLfeS
        '
        Me.BerLfeS.Location = New System.Drawing.Point(452, 50)
        Me.BerLfeS.Size = New System.Drawing.Size(68, 19)
        Me.BerLfeS.Text = "-"
        Me.BerLfeS.Name = "BerLfeS"
        '
        'clrHist
        '
        Me.clrHist.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrHist.BackColor = System.Drawing.SystemColors.Control
        Me.clrHist.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrHist.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrHist.ForeColor = System.Drawing.Color.Black
        Me.clrHist.Location = New System.Drawing.Point(162, 322)
        Me.clrHist.Name = "clrHist"
        Me.clrHist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrHist.Size = New System.Drawing.Size(82, 21)
        Me.clrHist.TabIndex = 326
        Me.clrHist.Text = "Clear History"
        Me.clrHist.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrHist.UseVisualStyleBackColor = False
        Me.clrHist.valrevexDisableBackColor = False
        Me.clrHist.valrevexDisableText = False
        Me.clrHist.valrevexDpName = "ClrB1History"
        Me.clrHist.valrevexGrpIndex = 5
        '
        'CvLfeL
        '
        Me.CvLfeL.Location = New System.Drawing.Point(521, 69)
        Me.CvLfeL.Size = New System.Drawing.Size(76, 20)
        Me.CvLfeL.valrevexDpName = "CvLfeL"
        Me.CvLfeL.valrevexGrpIndex = 6
        Me.CvLfeL.Name = "CvLfeL"
        '
        'ValrevexTsiSTM1a1
        '
        Me.ValrevexTsiSTM1a1.Location = New System.Drawing.Point(19, 43)
        Me.ValrevexTsiSTM1a1.Size = New System.Drawing.Size(381, 232)
        Me.ValrevexTsiSTM1a1.Name = "ValrevexTsiSTM1a1"
        Me.ValrevexTsiSTM1a1.valrevexDpName = "PortX"
        Me.ValrevexTsiSTM1a1.valrevexGrpIndex = 3
        '
        'lblXmtLvl
        '
        Me.lblXmtLvl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtLvl.Location = New System.Drawing.Point(8, 114)
        Me.lblXmtLvl.Name = "lblXmtLvl"
        Me.lblXmtLvl.Size = New System.Drawing.Size(110, 21)
        Me.lblXmtLvl.TabIndex = 11
        Me.lblXmtLvl.Text = "Optic Xmt Level"
        Me.lblXmtLvl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLvl.valrevexDpName = "XmtPower"
        Me.lblXmtLvl.valrevexGrpIndex = 1
        '
        'FiberRate
        '
        Me.FiberRate.BackColor = System.Drawing.SystemColors.Control
        Me.FiberRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberRate.ForeColor = System.Drawing.Color.Black
        Me.FiberRate.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FiberRate.Location = New System.Drawing.Point(65, 138)
        Me.FiberRate.Name = "FiberRate"
        Me.FiberRate.Size = New System.Drawing.Size(60, 21)
        Me.FiberRate.TabIndex = 14
        Me.FiberRate.Text = "-"
        Me.FiberRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberRate.valrevexDisableBackColor = False
        Me.FiberRate.valrevexDisableText = False
        Me.FiberRate.valrevexDpName = "FiberRate"
        Me.FiberRate.valrevexGrpIndex = 1
        '
        'FiberMode
        '
        Me.FiberMode.BackColor = System.Drawing.SystemColors.Control
        Me.FiberMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberMode.ForeColor = System.Drawing.Color.Black
        Me.FiberMode.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FiberMode.Location = New System.Drawing.Point(129, 138)
        Me.FiberMode.Name = "FiberMode"
        Me.FiberMode.Size = New System.Drawing.Size(56, 21)
        Me.FiberMode.TabIndex = 15
        Me.FiberMode.Text = "-"
        Me.FiberMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberMode.valrevexDisableBackColor = False
        Me.FiberMode.valrevexDisableText = False
        Me.FiberMode.valrevexDpName = "FiberMode"
        Me.FiberMode.valrevexGrpIndex = 1
        '
        'Wavelength
        '
        Me.Wavelength.BackColor = System.Drawing.SystemColors.Control
        Me.Wavelength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Wavelength.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wavelength.ForeColor = System.Drawing.Color.Black
        Me.Wavelength.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Wavelength.Location = New System.Drawing.Point(189, 138)
        Me.Wavelength.Name = "Wavelength"
        Me.Wavelength.Size = New System.Drawing.Size(70, 21)
        Me.Wavelength.TabIndex = 16
        Me.Wavelength.Text = "-"
        Me.Wavelength.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Wavelength.valrevexDisableBackColor = False
        Me.Wavelength.valrevexDisableText = False
        Me.Wavelength.valrevexDpName = "FiberLambda"
        Me.Wavelength.valrevexGrpIndex = 1
        '
        'SfpDistance
        '
        Me.SfpDistance.BackColor = System.Drawing.SystemColors.Control
        Me.SfpDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpDistance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpDistance.ForeColor = System.Drawing.Color.Black
        Me.SfpDistance.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SfpDistance.Location = New System.Drawing.Point(263, 138)
        Me.SfpDistance.Name = "SfpDistance"
        Me.SfpDistance.Size = New System.Drawing.Size(33, 21)
        Me.SfpDistance.TabIndex = 17
        Me.SfpDistance.Text = "-"
        Me.SfpDistance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpDistance.valrevexDisableBackColor = False
        Me.SfpDistance.valrevexDisableText = False
        Me.SfpDistance.valrevexDpName = "LinkMode"
        Me.SfpDistance.valrevexGrpIndex = 1
        '
        'XmtLevel
        '
        Me.XmtLevel.BackColor = System.Drawing.SystemColors.Control
        Me.XmtLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtLevel.Location = New System.Drawing.Point(122, 114)
        Me.XmtLevel.Name = "XmtLevel"
        Me.XmtLevel.Size = New System.Drawing.Size(132, 21)
        Me.XmtLevel.TabIndex = 12
        Me.XmtLevel.Text = "-"
        Me.XmtLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtLevel.valrevexDisableBackColor = True
        Me.XmtLevel.valrevexDisableText = False
        Me.XmtLevel.valrevexDpName = "XmtPower"
        Me.XmtLevel.valrevexGrpIndex = 1
        '
        'lblLineOffset
        '
        Me.lblLineOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineOffset.Location = New System.Drawing.Point(8, 162)
        Me.lblLineOffset.Name = "lblLineOffset"
        Me.lblLineOffset.Size = New System.Drawing.Size(41, 21)
        Me.lblLineOffset.TabIndex = 436
        Me.lblLineOffset.Text = "Line /"
        Me.lblLineOffset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineOffset.valrevexDpName = "PPM offset"
        Me.lblLineOffset.valrevexGrpIndex = 1
        '
        'LineOffset
        '
        Me.LineOffset.BackColor = System.Drawing.SystemColors.Control
        Me.LineOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LineOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineOffset.ForeColor = System.Drawing.Color.Black
        Me.LineOffset.FormatToType = valrevexLabel.FormatType.None
        Me.LineOffset.Location = New System.Drawing.Point(122, 162)
        Me.LineOffset.Name = "LineOffset"
        Me.LineOffset.Size = New System.Drawing.Size(72, 21)
        Me.LineOffset.TabIndex = 65
        Me.LineOffset.Text = "-"
        Me.LineOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LineOffset.valrevexDisableBackColor = True
        Me.LineOffset.valrevexDisableText = False
        Me.LineOffset.valrevexDpName = "PPM offset"
        Me.LineOffset.valrevexGrpIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 11)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "Port-X"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexTsiStm1a2
        '
        Me.ValrevexTsiStm1a2.Location = New System.Drawing.Point(410, 43)
        Me.ValrevexTsiStm1a2.Size = New System.Drawing.Size(381, 232)
        Me.ValrevexTsiStm1a2.Name = "ValrevexTsiStm1a2"
        Me.ValrevexTsiStm1a2.Visible = False
        '
        'lblTug1
        '
        Me.lblTug1.Location = New System.Drawing.Point(8, 41)
        Me.lblTug1.Size = New System.Drawing.Size(140, 20)
        Me.lblTug1.Text = "TUG-3 #1"
        Me.lblTug1.Name = "lblTug1"
        '
        'lblTug2
        '
        Me.lblTug2.Location = New System.Drawing.Point(8, 66)
        Me.lblTug2.Size = New System.Drawing.Size(140, 20)
        Me.lblTug2.Text = "TUG-3 #2"
        Me.lblTug2.Name = "lblTug2"
        '
        'lblTug3
        '
        Me.lblTug3.Location = New System.Drawing.Point(8, 91)
        Me.lblTug3.Size = New System.Drawing.Size(140, 20)
        Me.lblTug3.Text = "TUG-3 #3"
        Me.lblTug3.Name = "lblTug3"
        '
        'ValrevexStm4Nms1
        '
        Me.ValrevexStm4Nms1.Location = New System.Drawing.Point(19, 280)
        Me.ValrevexStm4Nms1.Size = New System.Drawing.Size(266, 55)
        Me.ValrevexStm4Nms1.Name = "ValrevexStm4Nms1"
        Me.ValrevexStm4Nms1.valrevexDpName = "NmsMode"
        Me.ValrevexStm4Nms1.valrevexGrpIndex = 2
        Me.ValrevexStm4Nms1.valrevexUnitType = valrevexStm4Nms.NmsUnitType.STM1
        '
        'ValrevexTIFport1
        '
        Me.ValrevexTIFport1.Location = New System.Drawing.Point(8, 18)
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
        'Tifport3Rate
        '
        Me.Tifport3Rate.Location = New System.Drawing.Point(374, 70)
        Me.Tifport3Rate.Size = New System.Drawing.Size(140, 20)
        Me.Tifport3Rate.valrevexDpName = "TifRate"
        Me.Tifport3Rate.valrevexDpArrayIndex = 2
        Me.Tifport3Rate.valrevexGrpIndex = 4
        Me.Tifport3Rate.Name = "Tifport3Rate"
        '
        'Tifport2Rate
        '
        Me.Tifport2Rate.Location = New System.Drawing.Point(374, 44)
        Me.Tifport2Rate.Size = New System.Drawing.Size(140, 20)
        Me.Tifport2Rate.valrevexDpName = "TifRate"
        Me.Tifport2Rate.valrevexDpArrayIndex = 1
        Me.Tifport2Rate.valrevexGrpIndex = 4
        Me.Tifport2Rate.Name = "Tifport2Rate"
        '
        'Tifport1Rate
        '
        Me.Tifport1Rate.Location = New System.Drawing.Point(374, 18)
        Me.Tifport1Rate.Size = New System.Drawing.Size(140, 20)
        Me.Tifport1Rate.valrevexDpName = "TifRate"
        Me.Tifport1Rate.valrevexGrpIndex = 4
        Me.Tifport1Rate.Name = "Tifport1Rate"
        '
        'tugtype2
        '
        Me.tugtype2.Location = New System.Drawing.Point(152, 66)
        Me.tugtype2.Size = New System.Drawing.Size(140, 20)
        Me.tugtype2.valrevexDpName = "TugType"
        Me.tugtype2.valrevexDpArrayIndex = 1
        Me.tugtype2.valrevexGrpIndex = 2
        Me.tugtype2.Name = "tugtype2"
        '
        'tugtype1
        '
        Me.tugtype1.Location = New System.Drawing.Point(152, 41)
        Me.tugtype1.Size = New System.Drawing.Size(140, 20)
        Me.tugtype1.valrevexDpName = "TugType"
        Me.tugtype1.valrevexGrpIndex = 2
        Me.tugtype1.Name = "tugtype1"
        '
        'lblTugType
        '
        Me.lblTugType.Location = New System.Drawing.Point(152, 18)
        Me.lblTugType.Size = New System.Drawing.Size(140, 20)
        Me.lblTugType.Text = "Type"
        Me.lblTugType.Name = "lblTugType"
        '
        'lblVc4Status
        '
        Me.lblVc4Status.Location = New System.Drawing.Point(8, 18)
        Me.lblVc4Status.Size = New System.Drawing.Size(110, 20)
        Me.lblVc4Status.Text = "Status"
        Me.lblVc4Status.Name = "lblVc4Status"
        '
        'Vc4Loopback
        '
        Me.Vc4Loopback.Location = New System.Drawing.Point(122, 42)
        Me.Vc4Loopback.Size = New System.Drawing.Size(140, 20)
        Me.Vc4Loopback.valrevexDpName = "Vc4Loopback"
        Me.Vc4Loopback.valrevexGrpIndex = 2
        Me.Vc4Loopback.Name = "Vc4Loopback"
        '
        'Vc4ForceAis
        '
        Me.Vc4ForceAis.Location = New System.Drawing.Point(122, 66)
        Me.Vc4ForceAis.Size = New System.Drawing.Size(140, 20)
        Me.Vc4ForceAis.valrevexDpName = "Vc4ForceAis"
        Me.Vc4ForceAis.valrevexGrpIndex = 2
        Me.Vc4ForceAis.Name = "Vc4ForceAis"
        '
        'lblForceAisPath
        '
        Me.lblForceAisPath.Location = New System.Drawing.Point(8, 66)
        Me.lblForceAisPath.Size = New System.Drawing.Size(110, 20)
        Me.lblForceAisPath.Text = "Force VC-4 AIS"
        Me.lblForceAisPath.Name = "lblForceAisPath"
        '
        'lblBackplaneMode
        '
        Me.lblBackplaneMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackplaneMode.Location = New System.Drawing.Point(8, 42)
        Me.lblBackplaneMode.Name = "lblBackplaneMode"
        Me.lblBackplaneMode.Size = New System.Drawing.Size(110, 21)
        Me.lblBackplaneMode.TabIndex = 61
        Me.lblBackplaneMode.Text = "Backplane Mode"
        Me.lblBackplaneMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBackplaneMode.valrevexDpName = "BackplaneMode"
        Me.lblBackplaneMode.valrevexGrpIndex = 1
        '
        'BackplaneMode
        '
        Me.BackplaneMode.BackColor = System.Drawing.SystemColors.Window
        Me.BackplaneMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.BackplaneMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BackplaneMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackplaneMode.ForeColor = System.Drawing.Color.Black
        Me.BackplaneMode.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.BackplaneMode.ItemHeight = 13
        Me.BackplaneMode.Location = New System.Drawing.Point(122, 42)
        Me.BackplaneMode.MaxDropDownItems = 13
        Me.BackplaneMode.Name = "BackplaneMode"
        Me.BackplaneMode.Size = New System.Drawing.Size(136, 21)
        Me.BackplaneMode.TabIndex = 62
        Me.BackplaneMode.valrevexDisableText = False
        Me.BackplaneMode.valrevexDpAdditionalValue = Nothing
        Me.BackplaneMode.valrevexDpMax = 0
        Me.BackplaneMode.valrevexDpMin = 0
        Me.BackplaneMode.valrevexDpName = "BackplaneMode"
        Me.BackplaneMode.valrevexGrpIndex = 1
        '
        'lblCompSsm
        '
        Me.lblCompSsm.Location = New System.Drawing.Point(8, 18)
        Me.lblCompSsm.Size = New System.Drawing.Size(110, 20)
        Me.lblCompSsm.Text = "Companion SSM"
        Me.lblCompSsm.Name = "lblCompSsm"
        '
        'CompSsm
        '
        Me.CompSsm.Location = New System.Drawing.Point(122, 18)
        Me.CompSsm.Size = New System.Drawing.Size(140, 20)
        Me.CompSsm.Text = "-"
        Me.CompSsm.Name = "CompSSm"
        '
        'lblSection
        '
        Me.lblSection.Location = New System.Drawing.Point(10, 50)
        Me.lblSection.Size = New System.Drawing.Size(71, 19)
        Me.lblSection.Text = "RS"
        Me.lblSection.Name = "lblSection"
        '
        'lblLine
        '
        Me.lblLine.Location = New System.Drawing.Point(10, 69)
        Me.lblLine.Size = New System.Drawing.Size(70, 20)
        Me.lblLine.Text = "MS"
        Me.lblLine.Name = "lblLine"
        '
        'lblCompOffset
        '
        Me.lblCompOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompOffset.Location = New System.Drawing.Point(8, 186)
        Me.lblCompOffset.Name = "lblCompOffset"
        Me.lblCompOffset.Size = New System.Drawing.Size(110, 21)
        Me.lblCompOffset.TabIndex = 439
        Me.lblCompOffset.Text = "Comp.Freq.Offset"
        Me.lblCompOffset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompOffset.valrevexDpName = "CompanionOffset"
        Me.lblCompOffset.valrevexGrpIndex = 1
        '
        'CompOffset
        '
        Me.CompOffset.BackColor = System.Drawing.SystemColors.Control
        Me.CompOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompOffset.ForeColor = System.Drawing.Color.Black
        Me.CompOffset.FormatToType = valrevexLabel.FormatType.None
        Me.CompOffset.Location = New System.Drawing.Point(122, 186)
        Me.CompOffset.Name = "CompOffset"
        Me.CompOffset.Size = New System.Drawing.Size(78, 21)
        Me.CompOffset.TabIndex = 66
        Me.CompOffset.Text = "-"
        Me.CompOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CompOffset.valrevexDisableBackColor = True
        Me.CompOffset.valrevexDisableText = False
        Me.CompOffset.valrevexDpName = "CompanionOffset"
        Me.CompOffset.valrevexGrpIndex = 1
        '
        'RestoreTime
        '
        Me.RestoreTime.BackColor = System.Drawing.SystemColors.Window
        Me.RestoreTime.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RestoreTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RestoreTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreTime.ForeColor = System.Drawing.Color.Black
        Me.RestoreTime.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.RestoreTime.ItemHeight = 13
        Me.RestoreTime.Location = New System.Drawing.Point(122, 18)
        Me.RestoreTime.Name = "RestoreTime"
        Me.RestoreTime.Size = New System.Drawing.Size(136, 21)
        Me.RestoreTime.TabIndex = 30
        Me.RestoreTime.valrevexDisableText = False
        Me.RestoreTime.valrevexDpAdditionalValue = Nothing
        Me.RestoreTime.valrevexDpMax = 0
        Me.RestoreTime.valrevexDpMin = 0
        Me.RestoreTime.valrevexDpName = "RestoreTime"
        Me.RestoreTime.valrevexGrpIndex = 1
        '
        'lblRestoreTime
        '
        Me.lblRestoreTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRestoreTime.Location = New System.Drawing.Point(8, 18)
        Me.lblRestoreTime.Name = "lblRestoreTime"
        Me.lblRestoreTime.Size = New System.Drawing.Size(110, 21)
        Me.lblRestoreTime.TabIndex = 29
        Me.lblRestoreTime.Text = "Restore Time"
        Me.lblRestoreTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRestoreTime.valrevexDpName = "RestoreTime"
        Me.lblRestoreTime.valrevexGrpIndex = 1
        '
        'grpVTinfo
        '
        Me.grpVTinfo.Controls.Add(Me.EnumColumn2)
        Me.grpVTinfo.Controls.Add(Me.ValrevexComboBox3)
        Me.grpVTinfo.Controls.Add(Me.EnumColumn1)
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
        Me.grpVTinfo.Location = New System.Drawing.Point(70, 27)
        Me.grpVTinfo.Name = "grpVTinfo"
        Me.grpVTinfo.Size = New System.Drawing.Size(501, 370)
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
        Me.TuTifPort.Size = New System.Drawing.Size(40, 316)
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
        Me.TuType.Size = New System.Drawing.Size(70, 316)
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
        Me.TuTest.Size = New System.Drawing.Size(48, 316)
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
        Me.TuRdi.Size = New System.Drawing.Size(27, 316)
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
        Me.TuOnline.Size = New System.Drawing.Size(70, 316)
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
        Me.TuStatus.Size = New System.Drawing.Size(77, 316)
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
        Me.lblTuTifPort.Size = New System.Drawing.Size(40, 16)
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
        Me.lblTu.Size = New System.Drawing.Size(24, 16)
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
        Me.lblTuType.Size = New System.Drawing.Size(70, 16)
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
        Me.lblTuTest.Size = New System.Drawing.Size(48, 16)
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
        Me.lblTuRdi.Size = New System.Drawing.Size(27, 16)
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
        Me.lblTuOnline.Size = New System.Drawing.Size(68, 16)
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
        Me.lblTuStatus.Size = New System.Drawing.Size(80, 16)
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
        Me.lblTuTifPortSlot.Size = New System.Drawing.Size(42, 16)
        Me.lblTuTifPortSlot.TabIndex = 642
        Me.lblTuTifPortSlot.Text = "Slot"
        Me.lblTuTifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTifPortSlot.valrevexDpName = "TuTifPortSlot"
        Me.lblTuTifPortSlot.valrevexGrpIndex = 4
        '
        'SsmCbwRcv
        '
        Me.SsmCbwRcv.BackColor = System.Drawing.SystemColors.Control
        Me.SsmCbwRcv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmCbwRcv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmCbwRcv.ForeColor = System.Drawing.Color.Black
        Me.SsmCbwRcv.Location = New System.Drawing.Point(158, 113)
        Me.SsmCbwRcv.Name = "SsmCbwRcv"
        Me.SsmCbwRcv.Size = New System.Drawing.Size(168, 21)
        Me.SsmCbwRcv.TabIndex = 59
        Me.SsmCbwRcv.Text = "-"
        Me.SsmCbwRcv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSsmCbwRcv
        '
        Me.lblSsmCbwRcv.Enabled = False
        Me.lblSsmCbwRcv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmCbwRcv.Location = New System.Drawing.Point(8, 113)
        Me.lblSsmCbwRcv.Name = "lblSsmCbwRcv"
        Me.lblSsmCbwRcv.Size = New System.Drawing.Size(146, 21)
        Me.lblSsmCbwRcv.TabIndex = 85
        Me.lblSsmCbwRcv.Text = "CBW Receive SSM"
        Me.lblSsmCbwRcv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmCbwRcv.valrevexDpName = "SsmCbwRcv"
        Me.lblSsmCbwRcv.valrevexGrpIndex = 1
        '
        'TabConfig
        '
        Me.TabConfig.Controls.Add(Me.BackupTabs)
        Me.TabConfig.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabConfig.Location = New System.Drawing.Point(4, 22)
        Me.TabConfig.Name = "TabConfig"
        Me.TabConfig.Size = New System.Drawing.Size(634, 534)
        Me.TabConfig.TabIndex = 8
        Me.TabConfig.Text = "Config"
        Me.TabConfig.UseVisualStyleBackColor = True
        '
        'BackupTabs
        '
        Me.BackupTabs.Controls.Add(Me.tabSTS1Backup)
        Me.BackupTabs.Controls.Add(Me.TabTsiBackup)
        Me.BackupTabs.Controls.Add(Me.TabJifportBackup)
        Me.BackupTabs.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.BackupTabs.Location = New System.Drawing.Point(0, 0)
        Me.BackupTabs.Multiline = True
        Me.BackupTabs.Name = "BackupTabs"
        Me.BackupTabs.SelectedIndex = 0
        Me.BackupTabs.Size = New System.Drawing.Size(600, 534)
        Me.BackupTabs.TabIndex = 0
        '
        'STM1cbw
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Name = "STM1cbw"
        Me.Size = New System.Drawing.Size(800, 560)
        Me.BackupTabs.ResumeLayout(False)
        Me.TabConfig.ResumeLayout(False)
        Me.grpVTinfo.ResumeLayout(False)
        Me.grbSetup.ResumeLayout(False)
        Me.grbTest.ResumeLayout(False)
        Me.grpJIFport.ResumeLayout(False)
        Me.TabJifport.ResumeLayout(False)
        Me.tabSTS1.ResumeLayout(False)
        Me.TabTsi.ResumeLayout(False)
        Me.grpPathErrors.ResumeLayout(False)
        Me.TabVT.ResumeLayout(False)
        Me.TabHistory.ResumeLayout(False)
        Me.tabError.ResumeLayout(False)
        Me.grpSTS.ResumeLayout(False)
        Me.grpB1Hist.ResumeLayout(False)
        Me.grbSSM.ResumeLayout(False)
        Me.grbTrace.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.grbOptics.ResumeLayout(False)
        Me.grbSonet.ResumeLayout(False)
        Me.grbSync.ResumeLayout(False)
        Me.tabUnit.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabJifportBackup.ResumeLayout(False)
        Me.TabTsiBackup.ResumeLayout(False)
        Me.tabSTS1Backup.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
