' OC3cbw's InitializeComponent, which no file held.
Partial Class OC3cbw

    ' Laid out for OC3cbw in the style of its nearest sibling, Stm16 (controls of the same name take
    ' Stm16's settings, else OC3's or STM1's); the controls no sibling has are placed in the group their
    ' name belongs to, bound to the datapoint of their name.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ColumnChNums = New EnumColumn()
        Me.CompOffset = New valrevexLabel()
        Me.lblCompOffset = New valrevexHeader()
        Me.RestoreTime = New valrevexComboBox()
        Me.lblRestoreTime = New valrevexHeader()
        Me.grpVTinfo = New System.Windows.Forms.GroupBox()
        Me.EnumColumn1 = New EnumColumn()
        Me.lblvt = New System.Windows.Forms.Label()
        Me.VtJifPort = New Global.VALREVEX.valrevexGridColumn()
        Me.VtJifPortSlot = New Global.VALREVEX.valrevexGridColumn()
        Me.VtType = New Global.VALREVEX.valrevexGridColumn()
        Me.VtTest = New Global.VALREVEX.valrevexGridColumn()
        Me.VtRdi = New Global.VALREVEX.valrevexGridColumn()
        Me.VtOnline = New Global.VALREVEX.valrevexGridColumn()
        Me.VtStatus = New Global.VALREVEX.valrevexGridColumn()
        Me.lblVtType = New valrevexHeader()
        Me.lblVtTest = New valrevexHeader()
        Me.lblVtRdi = New valrevexHeader()
        Me.lblVtOnline = New valrevexHeader()
        Me.lblVtStatus = New valrevexHeader()
        Me.lblVtJifPortSlot = New valrevexHeader()
        Me.lblVtJifPort = New valrevexHeader()
        Me.TabConfig = New System.Windows.Forms.TabPage()
        Me.BackupTabs = New System.Windows.Forms.TabControl()
        Me.tabSTS1Backup = New System.Windows.Forms.TabPage()
        Me.TabTsiBackup = New System.Windows.Forms.TabPage()
        Me.TabJifportBackup = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ValrevexJIFport1 = New valrevexJIFport()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ValrevexHeader1 = New valrevexHeader()
        Me.ValrevexComboBox1 = New valrevexComboBox()
        Me.ValrevexComboBox2 = New valrevexComboBox()
        Me.ValrevexComboBox3 = New valrevexComboBox()
        Me.EnumColumn2 = New EnumColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ValrevexTsiOC3a2 = New valrevexTsiOC3a()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabMain = New System.Windows.Forms.TabPage()
        Me.TabSTS1 = New System.Windows.Forms.TabPage()
        Me.TabError = New System.Windows.Forms.TabPage()
        Me.ActiveConfig = New valrevexComboBox()
        Me.lblActiveConfig = New valrevexHeader()
        Me.AllowConfigTwo = New valrevexCheckBox()
        Me.ActiveConfigR = New valrevexLabel()
        Me.SsmCompanion = New valrevexLabel()
        Me.lblSsmCompanion = New valrevexHeader()
        Me.lblSFP_OEM = New System.Windows.Forms.Label()
        Me.LoopbackModePoh = New valrevexLabel()
        Me.grpJIFport = New System.Windows.Forms.GroupBox()
        Me.ValrevexJIFport = New valrevexJIFport()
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
        Me.lblSsmMode = New valrevexHeader()
        Me.SsmMode = New valrevexComboBox()
        Me.TraceWanted = New valrevexTextBox()
        Me.lblTraceWanted = New valrevexHeader()
        Me.Sts3 = New valrevexLabel()
        Me.Sts2 = New valrevexLabel()
        Me.Sts1 = New valrevexLabel()
        Me.StsLine = New valrevexLabel()
        Me.StsSection = New valrevexLabel()
        Me.OpticLevelFailAt = New valrevexSpinBoxText()
        Me.OpticLevelAlarmAt = New valrevexSpinBoxText()
        Me.CvPfe3 = New valrevexLabel()
        Me.BerPfe3 = New valrevexLabel()
        Me.CvP3 = New valrevexLabel()
        Me.BerP3 = New valrevexLabel()
        Me.CvPfe2 = New valrevexLabel()
        Me.BerPfe2 = New valrevexLabel()
        Me.CvP2 = New valrevexLabel()
        Me.BerP2 = New valrevexLabel()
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
        Me.Sts3Stat = New valrevexLabel()
        Me.Sts2Stat = New valrevexLabel()
        Me.Sts1Stat = New valrevexLabel()
        Me.Sts3ForceAis = New valrevexComboBox()
        Me.Sts3Loopback = New valrevexComboBox()
        Me.Sts2ForceAis = New valrevexComboBox()
        Me.Sts2Loopback = New valrevexComboBox()
        Me.Sts1ForceAis = New valrevexComboBox()
        Me.Sts1Loopback = New valrevexComboBox()
        Me.lblPortX = New System.Windows.Forms.Label()
        Me.lblCbwB = New System.Windows.Forms.Label()
        Me.lblCbwA = New System.Windows.Forms.Label()
        Me.CbwStatusB = New valrevexLabel()
        Me.CbwStatusA = New valrevexLabel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblNearEnd = New System.Windows.Forms.Label()
        Me.lblFCv = New System.Windows.Forms.Label()
        Me.lblFBer = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.lblSection = New System.Windows.Forms.Label()
        Me.lblFarEnd = New System.Windows.Forms.Label()
        Me.lblEs = New System.Windows.Forms.Label()
        Me.lblSes = New System.Windows.Forms.Label()
        Me.lblCV = New System.Windows.Forms.Label()
        Me.lblBer = New System.Windows.Forms.Label()
        Me.lblSts3 = New System.Windows.Forms.Label()
        Me.lblSts2 = New System.Windows.Forms.Label()
        Me.BerLfeL = New valrevexLabel()
        Me.SesP3 = New valrevexLabel()
        Me.EsP3 = New valrevexLabel()
        Me.SesP2 = New valrevexLabel()
        Me.EsP2 = New valrevexLabel()
        Me.SesP1 = New valrevexLabel()
        Me.EsP1 = New valrevexLabel()
        Me.CvLfeS = New System.Windows.Forms.Label()
        Me.lblB3BerThreshold = New valrevexHeader()
        Me.BerLfeS = New System.Windows.Forms.Label()
        Me.clrHist = New valrevexCheckBox()
        Me.CvLfeL = New valrevexLabel()
        Me.ValrevexTsiOC3a1 = New valrevexTsiOC3a()
        Me.lblXmtLvl = New valrevexHeader()
        Me.FiberRate = New valrevexLabel()
        Me.FiberMode = New valrevexLabel()
        Me.Wavelength = New valrevexLabel()
        Me.SfpDistance = New valrevexLabel()
        Me.XmtLevel = New valrevexLabel()
        Me.lblLineOffset = New valrevexHeader()
        Me.LineOffset = New valrevexLabel()
        Me.Label1 = New Label()
        Me.CbwASsm = New valrevexLabel()
        Me.CbwBSsm = New valrevexLabel()
        Me.CompSSm = New Label()
        Me.lblRcvASsm = New valrevexHeader()
        Me.lblRcvBSsm = New valrevexHeader()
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
        Me.ValrevexHeader6 = New valrevexHeader()
        Me.ValrevexHeader4 = New valrevexHeader()
        Me.ValrevexHeader5 = New valrevexHeader()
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
        Me.TabHistory = New System.Windows.Forms.TabPage()
        Me.TabVT = New System.Windows.Forms.TabPage()
        Me.B3BerThreshold = New valrevexComboBox()
        Me.grpPathErrors = New System.Windows.Forms.GroupBox()
        Me.ValrevexHistOc121 = New valrevexHistOc12()
        Me.B1CellPeriod = New valrevexComboBox()
        Me.lblB1CellPeriod = New valrevexHeader()
        Me.TabTsi = New System.Windows.Forms.TabPage()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ststype3 = New valrevexComboBox()
        Me.ststype2 = New valrevexComboBox()
        Me.ststype1 = New valrevexComboBox()
        Me.NmsMode = New valrevexComboBox()
        Me.lblNmsMode = New valrevexHeader()
        Me.TabJifport = New System.Windows.Forms.TabPage()
        Me.grpVTinfo.SuspendLayout()
        Me.TabConfig.SuspendLayout()
        Me.BackupTabs.SuspendLayout()
        Me.TabTsiBackup.SuspendLayout()
        Me.TabJifportBackup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabMain.SuspendLayout()
        Me.TabSTS1.SuspendLayout()
        Me.TabError.SuspendLayout()
        Me.grpJIFport.SuspendLayout()
        Me.grbTest.SuspendLayout()
        Me.grbSetup.SuspendLayout()
        Me.grbSync.SuspendLayout()
        Me.grbSonet.SuspendLayout()
        Me.grbOptics.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.grbTrace.SuspendLayout()
        Me.grbSSM.SuspendLayout()
        Me.grpB1Hist.SuspendLayout()
        Me.grpSTS.SuspendLayout()
        Me.TabHistory.SuspendLayout()
        Me.TabVT.SuspendLayout()
        Me.grpPathErrors.SuspendLayout()
        Me.TabTsi.SuspendLayout()
        Me.TabJifport.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnChNums
        '
        Me.ColumnChNums.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnChNums.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnChNums.ItemHeight = 12
        Me.ColumnChNums.Location = New System.Drawing.Point(19, 30)
        Me.ColumnChNums.Name = "ColumnChNums"
        Me.ColumnChNums.NumberOfRows = 28
        Me.ColumnChNums.Prefix = ""
        Me.ColumnChNums.Size = New System.Drawing.Size(24, 337)
        Me.ColumnChNums.TabIndex = 628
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
        Me.grpVTinfo.Controls.Add(Me.ColumnChNums)
        Me.grpVTinfo.Controls.Add(Me.EnumColumn1)
        Me.grpVTinfo.Controls.Add(Me.lblvt)
        Me.grpVTinfo.Controls.Add(Me.VtJifPort)
        Me.grpVTinfo.Controls.Add(Me.VtJifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.VtType)
        Me.grpVTinfo.Controls.Add(Me.VtTest)
        Me.grpVTinfo.Controls.Add(Me.VtRdi)
        Me.grpVTinfo.Controls.Add(Me.VtOnline)
        Me.grpVTinfo.Controls.Add(Me.VtStatus)
        Me.grpVTinfo.Controls.Add(Me.lblVtType)
        Me.grpVTinfo.Controls.Add(Me.lblVtTest)
        Me.grpVTinfo.Controls.Add(Me.lblVtRdi)
        Me.grpVTinfo.Controls.Add(Me.lblVtOnline)
        Me.grpVTinfo.Controls.Add(Me.lblVtStatus)
        Me.grpVTinfo.Controls.Add(Me.lblVtJifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.lblVtJifPort)
        Me.grpVTinfo.Controls.Add(Me.ValrevexComboBox3)
        Me.grpVTinfo.Controls.Add(Me.EnumColumn2)
        Me.grpVTinfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVTinfo.Location = New System.Drawing.Point(70, 27)
        Me.grpVTinfo.Name = "grpVTinfo"
        Me.grpVTinfo.Size = New System.Drawing.Size(501, 378)
        Me.grpVTinfo.TabIndex = 3
        Me.grpVTinfo.TabStop = False
        Me.grpVTinfo.Text = "VT Information for Port-X "
        '
        'EnumColumn1
        '
        Me.EnumColumn1.Location = New System.Drawing.Point(266, 372)
        Me.EnumColumn1.Size = New System.Drawing.Size(121, 20)
        Me.EnumColumn1.Name = "EnumColumn1"
        Me.EnumColumn1.Visible = False
        '
        'lblvt
        '
        Me.lblvt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt.Location = New System.Drawing.Point(18, 14)
        Me.lblvt.Name = "lblvt"
        Me.lblvt.Size = New System.Drawing.Size(23, 16)
        Me.lblvt.TabIndex = 301
        Me.lblvt.Text = "VT"
        Me.lblvt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtJifPort
        '
        Me.VtJifPort.BlockMode = False
        Me.VtJifPort.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtJifPort.ColumnHeight = 0
        Me.VtJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtJifPort.ItemHeight = 12
        Me.VtJifPort.Location = New System.Drawing.Point(353, 30)
        Me.VtJifPort.Name = "VtJifPort"
        Me.VtJifPort.NumberOfRows = 28
        Me.VtJifPort.ParentInfo = Nothing
        Me.VtJifPort.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtJifPort.Size = New System.Drawing.Size(40, 337)
        Me.VtJifPort.TabIndex = 185
        Me.VtJifPort.valrevexAppendRowNum = True
        Me.VtJifPort.valrevexDpName = "VtJifPort"
        Me.VtJifPort.valrevexGrpIndex = 5
        Me.VtJifPort.valrevexPortIndex = 0
        Me.VtJifPort.valrevexRowNumPrefix = "VT#"
        '
        'VtJifPortSlot
        '
        Me.VtJifPortSlot.BlockMode = False
        Me.VtJifPortSlot.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtJifPortSlot.ColumnHeight = 0
        Me.VtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtJifPortSlot.ItemHeight = 12
        Me.VtJifPortSlot.Location = New System.Drawing.Point(394, 30)
        Me.VtJifPortSlot.Name = "VtJifPortSlot"
        Me.VtJifPortSlot.NumberOfRows = 28
        Me.VtJifPortSlot.ParentInfo = Nothing
        Me.VtJifPortSlot.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtJifPortSlot.Size = New System.Drawing.Size(42, 337)
        Me.VtJifPortSlot.TabIndex = 184
        Me.VtJifPortSlot.valrevexAppendRowNum = True
        Me.VtJifPortSlot.valrevexDpName = "VtJifPortSlot"
        Me.VtJifPortSlot.valrevexGrpIndex = 5
        Me.VtJifPortSlot.valrevexPortIndex = 0
        Me.VtJifPortSlot.valrevexRowNumPrefix = "VT#"
        '
        'VtType
        '
        Me.VtType.BlockMode = False
        Me.VtType.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtType.ColumnHeight = 0
        Me.VtType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtType.ItemHeight = 12
        Me.VtType.Location = New System.Drawing.Point(276, 30)
        Me.VtType.Name = "VtType"
        Me.VtType.NumberOfRows = 28
        Me.VtType.ParentInfo = Nothing
        Me.VtType.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtType.Size = New System.Drawing.Size(76, 337)
        Me.VtType.TabIndex = 183
        Me.VtType.valrevexAppendRowNum = True
        Me.VtType.valrevexDpName = "VtType"
        Me.VtType.valrevexGrpIndex = 5
        Me.VtType.valrevexPortIndex = 0
        Me.VtType.valrevexRowNumPrefix = "VT#"
        '
        'VtTest
        '
        Me.VtTest.BlockMode = False
        Me.VtTest.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtTest.ColumnHeight = 0
        Me.VtTest.EnableCustomColors = True
        Me.VtTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTest.ItemHeight = 12
        Me.VtTest.Location = New System.Drawing.Point(227, 30)
        Me.VtTest.Name = "VtTest"
        Me.VtTest.NumberOfRows = 28
        Me.VtTest.ParentInfo = Nothing
        Me.VtTest.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtTest.Size = New System.Drawing.Size(48, 337)
        Me.VtTest.TabIndex = 182
        Me.VtTest.valrevexAppendRowNum = True
        Me.VtTest.valrevexDpName = "VtTest"
        Me.VtTest.valrevexGrpIndex = 5
        Me.VtTest.valrevexPortIndex = 0
        Me.VtTest.valrevexRowNumPrefix = "VT#"
        '
        'VtRdi
        '
        Me.VtRdi.BlockMode = False
        Me.VtRdi.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtRdi.ColumnHeight = 0
        Me.VtRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtRdi.ItemHeight = 12
        Me.VtRdi.Location = New System.Drawing.Point(199, 30)
        Me.VtRdi.Name = "VtRdi"
        Me.VtRdi.NumberOfRows = 28
        Me.VtRdi.ParentInfo = Nothing
        Me.VtRdi.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtRdi.Size = New System.Drawing.Size(27, 337)
        Me.VtRdi.TabIndex = 181
        Me.VtRdi.valrevexAppendRowNum = True
        Me.VtRdi.valrevexDpName = "VtRdi"
        Me.VtRdi.valrevexGrpIndex = 5
        Me.VtRdi.valrevexPortIndex = 0
        Me.VtRdi.valrevexRowNumPrefix = "VT#"
        '
        'VtOnline
        '
        Me.VtOnline.BlockMode = False
        Me.VtOnline.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtOnline.ColumnHeight = 0
        Me.VtOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtOnline.ItemHeight = 12
        Me.VtOnline.Location = New System.Drawing.Point(128, 30)
        Me.VtOnline.Name = "VtOnline"
        Me.VtOnline.NumberOfRows = 28
        Me.VtOnline.ParentInfo = Nothing
        Me.VtOnline.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtOnline.Size = New System.Drawing.Size(70, 337)
        Me.VtOnline.TabIndex = 180
        Me.VtOnline.valrevexAppendRowNum = True
        Me.VtOnline.valrevexDpName = "VtOnline"
        Me.VtOnline.valrevexGrpIndex = 5
        Me.VtOnline.valrevexPortIndex = 0
        Me.VtOnline.valrevexRowNumPrefix = "VT#"
        '
        'VtStatus
        '
        Me.VtStatus.BlockMode = False
        Me.VtStatus.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtStatus.ColumnHeight = 0
        Me.VtStatus.EnableCustomColors = True
        Me.VtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus.ItemHeight = 12
        Me.VtStatus.Location = New System.Drawing.Point(44, 30)
        Me.VtStatus.Name = "VtStatus"
        Me.VtStatus.NumberOfRows = 28
        Me.VtStatus.ParentInfo = Nothing
        Me.VtStatus.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtStatus.Size = New System.Drawing.Size(83, 337)
        Me.VtStatus.TabIndex = 179
        Me.VtStatus.valrevexAppendRowNum = True
        Me.VtStatus.valrevexDpName = "VtStatus"
        Me.VtStatus.valrevexGrpIndex = 5
        Me.VtStatus.valrevexPortIndex = 0
        Me.VtStatus.valrevexRowNumPrefix = "VT#"
        '
        'lblVtType
        '
        Me.lblVtType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtType.Location = New System.Drawing.Point(276, 14)
        Me.lblVtType.Name = "lblVtType"
        Me.lblVtType.Size = New System.Drawing.Size(76, 16)
        Me.lblVtType.TabIndex = 190
        Me.lblVtType.Text = "Unit"
        Me.lblVtType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtType.valrevexDpName = "VtType"
        Me.lblVtType.valrevexGrpIndex = 5
        '
        'lblVtTest
        '
        Me.lblVtTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtTest.Location = New System.Drawing.Point(227, 14)
        Me.lblVtTest.Name = "lblVtTest"
        Me.lblVtTest.Size = New System.Drawing.Size(48, 16)
        Me.lblVtTest.TabIndex = 189
        Me.lblVtTest.Text = "Test"
        Me.lblVtTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtTest.valrevexDpName = "VtTest"
        Me.lblVtTest.valrevexGrpIndex = 5
        '
        'lblVtRdi
        '
        Me.lblVtRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtRdi.Location = New System.Drawing.Point(199, 14)
        Me.lblVtRdi.Name = "lblVtRdi"
        Me.lblVtRdi.Size = New System.Drawing.Size(27, 16)
        Me.lblVtRdi.TabIndex = 188
        Me.lblVtRdi.Text = "RDI"
        Me.lblVtRdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtRdi.valrevexDpName = "VtRdi"
        Me.lblVtRdi.valrevexGrpIndex = 5
        '
        'lblVtOnline
        '
        Me.lblVtOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtOnline.Location = New System.Drawing.Point(130, 14)
        Me.lblVtOnline.Name = "lblVtOnline"
        Me.lblVtOnline.Size = New System.Drawing.Size(68, 16)
        Me.lblVtOnline.TabIndex = 187
        Me.lblVtOnline.Text = "On-Line"
        Me.lblVtOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtOnline.valrevexDpName = "VtOnline"
        Me.lblVtOnline.valrevexGrpIndex = 5
        '
        'lblVtStatus
        '
        Me.lblVtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtStatus.Location = New System.Drawing.Point(42, 14)
        Me.lblVtStatus.Name = "lblVtStatus"
        Me.lblVtStatus.Size = New System.Drawing.Size(86, 16)
        Me.lblVtStatus.TabIndex = 186
        Me.lblVtStatus.Text = "Status"
        Me.lblVtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtStatus.valrevexDpName = "VtStatus"
        Me.lblVtStatus.valrevexGrpIndex = 5
        '
        'lblVtJifPortSlot
        '
        Me.lblVtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPortSlot.Location = New System.Drawing.Point(394, 14)
        Me.lblVtJifPortSlot.Name = "lblVtJifPortSlot"
        Me.lblVtJifPortSlot.Size = New System.Drawing.Size(42, 16)
        Me.lblVtJifPortSlot.TabIndex = 192
        Me.lblVtJifPortSlot.Text = "Slot"
        Me.lblVtJifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPortSlot.valrevexDpName = "VtJifPortSlot"
        Me.lblVtJifPortSlot.valrevexGrpIndex = 5
        '
        'lblVtJifPort
        '
        Me.lblVtJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPort.Location = New System.Drawing.Point(353, 14)
        Me.lblVtJifPort.Name = "lblVtJifPort"
        Me.lblVtJifPort.Size = New System.Drawing.Size(40, 16)
        Me.lblVtJifPort.TabIndex = 191
        Me.lblVtJifPort.Text = "JIFport"
        Me.lblVtJifPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPort.valrevexDpName = "VtJifPort"
        Me.lblVtJifPort.valrevexGrpIndex = 5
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
        'tabSTS1Backup
        '
        Me.tabSTS1Backup.Text = "STS1Backup"
        Me.tabSTS1Backup.UseVisualStyleBackColor = True
        Me.tabSTS1Backup.Name = "tabSTS1Backup"
        '
        'TabTsiBackup
        '
        Me.TabTsiBackup.Controls.Add(Me.Label5)
        Me.TabTsiBackup.Controls.Add(Me.ValrevexTsiOC3a2)
        Me.TabTsiBackup.Controls.Add(Me.Label6)
        Me.TabTsiBackup.Controls.Add(Me.Label7)
        Me.TabTsiBackup.Controls.Add(Me.Label8)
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
        Me.TabJifportBackup.Controls.Add(Me.GroupBox4)
        Me.GroupBox4.Controls.Add(Me.ValrevexJIFport1)
        Me.TabJifportBackup.Text = "JifportBackup"
        Me.TabJifportBackup.UseVisualStyleBackColor = True
        Me.TabJifportBackup.Name = "TabJifportBackup"
        '
        'GroupBox4
        '
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(74, 44)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(517, 279)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "JIFport"
        '
        'ValrevexJIFport1
        '
        Me.ValrevexJIFport1.Location = New System.Drawing.Point(8, 16)
        Me.ValrevexJIFport1.Size = New System.Drawing.Size(501, 255)
        Me.ValrevexJIFport1.Name = "ValrevexJIFport1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RestoreTime)
        Me.GroupBox1.Controls.Add(Me.lblRestoreTime)
        Me.GroupBox1.Controls.Add(Me.ActiveConfig)
        Me.GroupBox1.Controls.Add(Me.lblActiveConfig)
        Me.GroupBox1.Controls.Add(Me.AllowConfigTwo)
        Me.GroupBox1.Controls.Add(Me.ActiveConfigR)
        Me.GroupBox1.Controls.Add(Me.ValrevexHeader5)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 327)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(293, 118)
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
        Me.Label2.Text = "STS-1 # 1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 19)
        Me.Label3.TabIndex = 330
        Me.Label3.Text = "STS-1 # 2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 19)
        Me.Label4.TabIndex = 338
        Me.Label4.Text = "STS-1 # 3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'ValrevexComboBox1
        '
        Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox1.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox1.ItemHeight = 13
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(122, 282)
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
        'ValrevexComboBox3
        '
        Me.ValrevexComboBox3.Location = New System.Drawing.Point(271, 395)
        Me.ValrevexComboBox3.Size = New System.Drawing.Size(119, 21)
        Me.ValrevexComboBox3.valrevexDpName = "ValrevexComboBox3"
        Me.ValrevexComboBox3.valrevexGrpIndex = 5
        Me.ValrevexComboBox3.Name = "ValrevexComboBox3"
        Me.ValrevexComboBox3.Visible = False
        '
        'EnumColumn2
        '
        Me.EnumColumn2.Location = New System.Drawing.Point(8, 395)
        Me.EnumColumn2.Size = New System.Drawing.Size(119, 20)
        Me.EnumColumn2.Name = "EnumColumn2"
        Me.EnumColumn2.Visible = False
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
        'ValrevexTsiOC3a2
        '
        Me.ValrevexTsiOC3a2.Location = New System.Drawing.Point(19, 43)
        Me.ValrevexTsiOC3a2.Size = New System.Drawing.Size(538, 368)
        Me.ValrevexTsiOC3a2.Name = "ValrevexTsiOC3a2"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(362, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 11)
        Me.Label6.TabIndex = 171
        Me.Label6.Text = "CBW-D"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(268, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 11)
        Me.Label7.TabIndex = 170
        Me.Label7.Text = "CBW-C"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(173, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 11)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "CBW-B"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabMain
        '
        Me.TabMain.Controls.Add(Me.GroupBox1)
        Me.TabMain.Controls.Add(Me.grbSync)
        Me.TabMain.Controls.Add(Me.grbSonet)
        Me.TabMain.Controls.Add(Me.grbOptics)
        Me.TabMain.Controls.Add(Me.grbTrace)
        Me.TabMain.Controls.Add(Me.grbSSM)
        Me.TabMain.Text = "Main"
        Me.TabMain.UseVisualStyleBackColor = True
        Me.TabMain.Name = "TabMain"
        '
        'TabSTS1
        '
        Me.TabSTS1.Controls.Add(Me.grbTest)
        Me.TabSTS1.Controls.Add(Me.grbSetup)
        Me.TabSTS1.Text = "STS1"
        Me.TabSTS1.UseVisualStyleBackColor = True
        Me.TabSTS1.Name = "TabSTS1"
        '
        'TabError
        '
        Me.TabError.Controls.Add(Me.grpSTS)
        Me.TabError.Controls.Add(Me.grpPathErrors)
        Me.TabError.BackColor = System.Drawing.Color.Transparent
        Me.TabError.Location = New System.Drawing.Point(4, 22)
        Me.TabError.Name = "tabError"
        Me.TabError.Size = New System.Drawing.Size(634, 534)
        Me.TabError.TabIndex = 1
        Me.TabError.Text = "Errors"
        Me.TabError.ToolTipText = "Performance Monitoring Information"
        Me.TabError.UseVisualStyleBackColor = True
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
        'SsmCompanion
        '
        Me.SsmCompanion.BackColor = System.Drawing.SystemColors.Control
        Me.SsmCompanion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmCompanion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmCompanion.ForeColor = System.Drawing.Color.Black
        Me.SsmCompanion.FormatToType = valrevexLabel.FormatType.None
        Me.SsmCompanion.Location = New System.Drawing.Point(122, 114)
        Me.SsmCompanion.Name = "SsmCompanion"
        Me.SsmCompanion.Size = New System.Drawing.Size(140, 21)
        Me.SsmCompanion.TabIndex = 59
        Me.SsmCompanion.Text = "-"
        Me.SsmCompanion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SsmCompanion.valrevexDisableBackColor = False
        Me.SsmCompanion.valrevexDisableText = False
        Me.SsmCompanion.valrevexDpName = "SsmCompanion"
        Me.SsmCompanion.valrevexGrpIndex = 1
        '
        'lblSsmCompanion
        '
        Me.lblSsmCompanion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmCompanion.Location = New System.Drawing.Point(8, 114)
        Me.lblSsmCompanion.Name = "lblSsmCompanion"
        Me.lblSsmCompanion.Size = New System.Drawing.Size(110, 21)
        Me.lblSsmCompanion.TabIndex = 58
        Me.lblSsmCompanion.Text = "Companion SSM"
        Me.lblSsmCompanion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmCompanion.valrevexDpName = "SsmCompanion"
        Me.lblSsmCompanion.valrevexGrpIndex = 1
        '
        'lblSFP_OEM
        '
        Me.lblSFP_OEM.Location = New System.Drawing.Point(8, 162)
        Me.lblSFP_OEM.Size = New System.Drawing.Size(140, 20)
        Me.lblSFP_OEM.Text = "SFP_OEM"
        Me.lblSFP_OEM.Name = "lblSFP_OEM"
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
        'grpJIFport
        '
        Me.grpJIFport.Controls.Add(Me.ValrevexJIFport)
        Me.grpJIFport.Location = New System.Drawing.Point(8, 16)
        Me.grpJIFport.Size = New System.Drawing.Size(517, 279)
        Me.grpJIFport.Text = "JIFport"
        Me.grpJIFport.Name = "grpJIFport"
        '
        'ValrevexJIFport
        '
        Me.ValrevexJIFport.Location = New System.Drawing.Point(8, 16)
        Me.ValrevexJIFport.Size = New System.Drawing.Size(501, 255)
        Me.ValrevexJIFport.Name = "ValrevexJIFport"
        Me.ValrevexJIFport.valrevexDpName = "VtAssign"
        Me.ValrevexJIFport.valrevexGrpIndex = 1
        Me.ValrevexJIFport.valrevexUnitType = valrevexJIFport.UnitType.OC3cbw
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
        'lblSsmMode
        '
        Me.lblSsmMode.Location = New System.Drawing.Point(8, 18)
        Me.lblSsmMode.Size = New System.Drawing.Size(110, 20)
        Me.lblSsmMode.Text = "SSM Mode"
        Me.lblSsmMode.Name = "lblSsmMode"
        '
        'SsmMode
        '
        Me.SsmMode.Location = New System.Drawing.Point(122, 18)
        Me.SsmMode.Size = New System.Drawing.Size(140, 20)
        Me.SsmMode.valrevexDpName = "SsmMode"
        Me.SsmMode.valrevexGrpIndex = 1
        Me.SsmMode.Name = "SsmMode"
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
        'Sts3
        '
        '
        'Sts2
        '
        '
        'Sts1
        '
        '
        'StsLine
        '
        '
        'StsSection
        '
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
        'CvPfe3
        '
        Me.CvPfe3.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe3.ForeColor = System.Drawing.Color.Black
        Me.CvPfe3.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe3.Location = New System.Drawing.Point(521, 59)
        Me.CvPfe3.Name = "CvPfe3"
        Me.CvPfe3.Size = New System.Drawing.Size(76, 19)
        Me.CvPfe3.TabIndex = 228
        Me.CvPfe3.Text = "-"
        Me.CvPfe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe3.valrevexDisableBackColor = True
        Me.CvPfe3.valrevexDisableText = False
        Me.CvPfe3.valrevexDpArrayIndex = 2
        Me.CvPfe3.valrevexDpName = "CvPfe"
        Me.CvPfe3.valrevexGrpIndex = 4
        '
        'BerPfe3
        '
        Me.BerPfe3.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe3.ForeColor = System.Drawing.Color.Black
        Me.BerPfe3.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe3.Location = New System.Drawing.Point(452, 59)
        Me.BerPfe3.Name = "BerPfe3"
        Me.BerPfe3.Size = New System.Drawing.Size(68, 19)
        Me.BerPfe3.TabIndex = 227
        Me.BerPfe3.Text = "-"
        Me.BerPfe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe3.valrevexDisableBackColor = True
        Me.BerPfe3.valrevexDisableText = False
        Me.BerPfe3.valrevexDpArrayIndex = 2
        Me.BerPfe3.valrevexDpName = "BerPfe"
        Me.BerPfe3.valrevexGrpIndex = 4
        '
        'CvP3
        '
        Me.CvP3.BackColor = System.Drawing.SystemColors.Control
        Me.CvP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP3.ForeColor = System.Drawing.Color.Black
        Me.CvP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP3.Location = New System.Drawing.Point(246, 59)
        Me.CvP3.Name = "CvP3"
        Me.CvP3.Size = New System.Drawing.Size(74, 19)
        Me.CvP3.TabIndex = 224
        Me.CvP3.Text = "-"
        Me.CvP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP3.valrevexDisableBackColor = True
        Me.CvP3.valrevexDisableText = False
        Me.CvP3.valrevexDpArrayIndex = 2
        Me.CvP3.valrevexDpName = "CvP"
        Me.CvP3.valrevexGrpIndex = 4
        '
        'BerP3
        '
        Me.BerP3.BackColor = System.Drawing.SystemColors.Control
        Me.BerP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP3.ForeColor = System.Drawing.Color.Black
        Me.BerP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP3.Location = New System.Drawing.Point(177, 59)
        Me.BerP3.Name = "BerP3"
        Me.BerP3.Size = New System.Drawing.Size(68, 19)
        Me.BerP3.TabIndex = 223
        Me.BerP3.Text = "-"
        Me.BerP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP3.valrevexDisableBackColor = True
        Me.BerP3.valrevexDisableText = False
        Me.BerP3.valrevexDpArrayIndex = 2
        Me.BerP3.valrevexDpName = "BerP"
        Me.BerP3.valrevexGrpIndex = 4
        '
        'CvPfe2
        '
        Me.CvPfe2.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe2.ForeColor = System.Drawing.Color.Black
        Me.CvPfe2.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe2.Location = New System.Drawing.Point(521, 40)
        Me.CvPfe2.Name = "CvPfe2"
        Me.CvPfe2.Size = New System.Drawing.Size(76, 19)
        Me.CvPfe2.TabIndex = 220
        Me.CvPfe2.Text = "-"
        Me.CvPfe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe2.valrevexDisableBackColor = True
        Me.CvPfe2.valrevexDisableText = False
        Me.CvPfe2.valrevexDpArrayIndex = 1
        Me.CvPfe2.valrevexDpName = "CvPfe"
        Me.CvPfe2.valrevexGrpIndex = 4
        '
        'BerPfe2
        '
        Me.BerPfe2.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe2.ForeColor = System.Drawing.Color.Black
        Me.BerPfe2.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerPfe2.Location = New System.Drawing.Point(452, 40)
        Me.BerPfe2.Name = "BerPfe2"
        Me.BerPfe2.Size = New System.Drawing.Size(68, 19)
        Me.BerPfe2.TabIndex = 219
        Me.BerPfe2.Text = "-"
        Me.BerPfe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe2.valrevexDisableBackColor = True
        Me.BerPfe2.valrevexDisableText = False
        Me.BerPfe2.valrevexDpArrayIndex = 1
        Me.BerPfe2.valrevexDpName = "BerPfe"
        Me.BerPfe2.valrevexGrpIndex = 4
        '
        'CvP2
        '
        Me.CvP2.BackColor = System.Drawing.SystemColors.Control
        Me.CvP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP2.ForeColor = System.Drawing.Color.Black
        Me.CvP2.FormatToType = valrevexLabel.FormatType.Int
        Me.CvP2.Location = New System.Drawing.Point(246, 40)
        Me.CvP2.Name = "CvP2"
        Me.CvP2.Size = New System.Drawing.Size(74, 19)
        Me.CvP2.TabIndex = 216
        Me.CvP2.Text = "-"
        Me.CvP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP2.valrevexDisableBackColor = True
        Me.CvP2.valrevexDisableText = False
        Me.CvP2.valrevexDpArrayIndex = 1
        Me.CvP2.valrevexDpName = "CvP"
        Me.CvP2.valrevexGrpIndex = 4
        '
        'BerP2
        '
        Me.BerP2.BackColor = System.Drawing.SystemColors.Control
        Me.BerP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP2.ForeColor = System.Drawing.Color.Black
        Me.BerP2.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerP2.Location = New System.Drawing.Point(177, 40)
        Me.BerP2.Name = "BerP2"
        Me.BerP2.Size = New System.Drawing.Size(68, 19)
        Me.BerP2.TabIndex = 215
        Me.BerP2.Text = "-"
        Me.BerP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP2.valrevexDisableBackColor = True
        Me.BerP2.valrevexDisableText = False
        Me.BerP2.valrevexDpArrayIndex = 1
        Me.BerP2.valrevexDpName = "BerP"
        Me.BerP2.valrevexGrpIndex = 4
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
        Me.lblSTS1.Text = "STS-1 # 1"
        Me.lblSTS1.Name = "lblSTS1"
        '
        'grbTest
        '
        Me.grbTest.Controls.Add(Me.lblLoopbackPath)
        Me.grbTest.Controls.Add(Me.Label38)
        Me.grbTest.Controls.Add(Me.Label37)
        Me.grbTest.Controls.Add(Me.Label36)
        Me.grbTest.Controls.Add(Me.Sts3Stat)
        Me.grbTest.Controls.Add(Me.Sts2Stat)
        Me.grbTest.Controls.Add(Me.Sts1Stat)
        Me.grbTest.Controls.Add(Me.Sts3ForceAis)
        Me.grbTest.Controls.Add(Me.Sts3Loopback)
        Me.grbTest.Controls.Add(Me.Sts2ForceAis)
        Me.grbTest.Controls.Add(Me.Sts2Loopback)
        Me.grbTest.Controls.Add(Me.Sts1ForceAis)
        Me.grbTest.Controls.Add(Me.Sts1Loopback)
        Me.grbTest.Location = New System.Drawing.Point(8, 133)
        Me.grbTest.Size = New System.Drawing.Size(444, 112)
        Me.grbTest.Text = "Test"
        Me.grbTest.Name = "grbTest"
        '
        'grbSetup
        '
        Me.grbSetup.Controls.Add(Me.lblSTS1)
        Me.grbSetup.Controls.Add(Me.lblSts3)
        Me.grbSetup.Controls.Add(Me.lblSts2)
        Me.grbSetup.Controls.Add(Me.ststype3)
        Me.grbSetup.Controls.Add(Me.ststype2)
        Me.grbSetup.Controls.Add(Me.ststype1)
        Me.grbSetup.Controls.Add(Me.NmsMode)
        Me.grbSetup.Controls.Add(Me.lblNmsMode)
        Me.grbSetup.Location = New System.Drawing.Point(8, 8)
        Me.grbSetup.Size = New System.Drawing.Size(444, 121)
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
        'Sts3Stat
        '
        Me.Sts3Stat.Location = New System.Drawing.Point(112, 82)
        Me.Sts3Stat.Size = New System.Drawing.Size(80, 20)
        Me.Sts3Stat.valrevexDpName = "StsStat"
        Me.Sts3Stat.valrevexDpArrayIndex = 2
        Me.Sts3Stat.valrevexGrpIndex = 2
        Me.Sts3Stat.Name = "Sts3Stat"
        '
        'Sts2Stat
        '
        Me.Sts2Stat.Location = New System.Drawing.Point(112, 58)
        Me.Sts2Stat.Size = New System.Drawing.Size(80, 20)
        Me.Sts2Stat.valrevexDpName = "StsStat"
        Me.Sts2Stat.valrevexDpArrayIndex = 1
        Me.Sts2Stat.valrevexGrpIndex = 2
        Me.Sts2Stat.Name = "Sts2Stat"
        '
        'Sts1Stat
        '
        Me.Sts1Stat.Location = New System.Drawing.Point(112, 34)
        Me.Sts1Stat.Size = New System.Drawing.Size(80, 20)
        Me.Sts1Stat.valrevexDpName = "StsStat"
        Me.Sts1Stat.valrevexGrpIndex = 2
        Me.Sts1Stat.Name = "Sts1Stat"
        '
        'Sts3ForceAis
        '
        Me.Sts3ForceAis.Location = New System.Drawing.Point(200, 82)
        Me.Sts3ForceAis.Size = New System.Drawing.Size(110, 22)
        Me.Sts3ForceAis.valrevexDpName = "StsForceAis"
        Me.Sts3ForceAis.valrevexDpArrayIndex = 2
        Me.Sts3ForceAis.valrevexGrpIndex = 2
        Me.Sts3ForceAis.Name = "Sts3ForceAis"
        '
        'Sts3Loopback
        '
        Me.Sts3Loopback.Location = New System.Drawing.Point(318, 82)
        Me.Sts3Loopback.Size = New System.Drawing.Size(110, 22)
        Me.Sts3Loopback.valrevexDpName = "StsLoopback"
        Me.Sts3Loopback.valrevexDpArrayIndex = 2
        Me.Sts3Loopback.valrevexGrpIndex = 2
        Me.Sts3Loopback.Name = "Sts3Loopback"
        '
        'Sts2ForceAis
        '
        Me.Sts2ForceAis.Location = New System.Drawing.Point(200, 58)
        Me.Sts2ForceAis.Size = New System.Drawing.Size(110, 22)
        Me.Sts2ForceAis.valrevexDpName = "StsForceAis"
        Me.Sts2ForceAis.valrevexDpArrayIndex = 1
        Me.Sts2ForceAis.valrevexGrpIndex = 2
        Me.Sts2ForceAis.Name = "Sts2ForceAis"
        '
        'Sts2Loopback
        '
        Me.Sts2Loopback.Location = New System.Drawing.Point(318, 58)
        Me.Sts2Loopback.Size = New System.Drawing.Size(110, 22)
        Me.Sts2Loopback.valrevexDpName = "StsLoopback"
        Me.Sts2Loopback.valrevexDpArrayIndex = 1
        Me.Sts2Loopback.valrevexGrpIndex = 2
        Me.Sts2Loopback.Name = "Sts2Loopback"
        '
        'Sts1ForceAis
        '
        Me.Sts1ForceAis.Location = New System.Drawing.Point(200, 34)
        Me.Sts1ForceAis.Size = New System.Drawing.Size(110, 22)
        Me.Sts1ForceAis.valrevexDpName = "StsForceAis"
        Me.Sts1ForceAis.valrevexGrpIndex = 2
        Me.Sts1ForceAis.Name = "Sts1ForceAis"
        '
        'Sts1Loopback
        '
        Me.Sts1Loopback.Location = New System.Drawing.Point(318, 34)
        Me.Sts1Loopback.Size = New System.Drawing.Size(110, 22)
        Me.Sts1Loopback.valrevexDpName = "StsLoopback"
        Me.Sts1Loopback.valrevexGrpIndex = 2
        Me.Sts1Loopback.Name = "Sts1Loopback"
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
        'lblLine
        '
        Me.lblLine.Location = New System.Drawing.Point(10, 69)
        Me.lblLine.Size = New System.Drawing.Size(70, 20)
        Me.lblLine.Text = "Line"
        Me.lblLine.Name = "lblLine"
        '
        'lblSection
        '
        Me.lblSection.Location = New System.Drawing.Point(10, 50)
        Me.lblSection.Size = New System.Drawing.Size(71, 19)
        Me.lblSection.Text = "Section"
        Me.lblSection.Name = "lblSection"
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
        'lblSts3
        '
        Me.lblSts3.Location = New System.Drawing.Point(8, 68)
        Me.lblSts3.Size = New System.Drawing.Size(140, 20)
        Me.lblSts3.Text = "STS-1 # 3"
        Me.lblSts3.Name = "lblSts3"
        '
        'lblSts2
        '
        Me.lblSts2.Location = New System.Drawing.Point(8, 43)
        Me.lblSts2.Size = New System.Drawing.Size(140, 20)
        Me.lblSts2.Text = "STS-1 # 2"
        Me.lblSts2.Name = "lblSts2"
        '
        'BerLfeL
        '
        Me.BerLfeL.Location = New System.Drawing.Point(452, 69)
        Me.BerLfeL.Size = New System.Drawing.Size(68, 20)
        Me.BerLfeL.valrevexDpName = "BerLfeL"
        Me.BerLfeL.valrevexGrpIndex = 6
        Me.BerLfeL.Name = "BerLfeL"
        '
        'SesP3
        '
        Me.SesP3.BackColor = System.Drawing.SystemColors.Control
        Me.SesP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP3.ForeColor = System.Drawing.Color.Black
        Me.SesP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP3.Location = New System.Drawing.Point(380, 59)
        Me.SesP3.Name = "SesP3"
        Me.SesP3.Size = New System.Drawing.Size(60, 19)
        Me.SesP3.TabIndex = 226
        Me.SesP3.Text = "-"
        Me.SesP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP3.valrevexDisableBackColor = True
        Me.SesP3.valrevexDisableText = False
        Me.SesP3.valrevexDpArrayIndex = 2
        Me.SesP3.valrevexDpName = "SesP"
        Me.SesP3.valrevexGrpIndex = 4
        '
        'EsP3
        '
        Me.EsP3.BackColor = System.Drawing.SystemColors.Control
        Me.EsP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP3.ForeColor = System.Drawing.Color.Black
        Me.EsP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP3.Location = New System.Drawing.Point(321, 59)
        Me.EsP3.Name = "EsP3"
        Me.EsP3.Size = New System.Drawing.Size(58, 19)
        Me.EsP3.TabIndex = 225
        Me.EsP3.Text = "-"
        Me.EsP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP3.valrevexDisableBackColor = True
        Me.EsP3.valrevexDisableText = False
        Me.EsP3.valrevexDpArrayIndex = 2
        Me.EsP3.valrevexDpName = "EsP"
        Me.EsP3.valrevexGrpIndex = 4
        '
        'SesP2
        '
        Me.SesP2.BackColor = System.Drawing.SystemColors.Control
        Me.SesP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP2.ForeColor = System.Drawing.Color.Black
        Me.SesP2.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP2.Location = New System.Drawing.Point(380, 40)
        Me.SesP2.Name = "SesP2"
        Me.SesP2.Size = New System.Drawing.Size(60, 19)
        Me.SesP2.TabIndex = 218
        Me.SesP2.Text = "-"
        Me.SesP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP2.valrevexDisableBackColor = True
        Me.SesP2.valrevexDisableText = False
        Me.SesP2.valrevexDpArrayIndex = 1
        Me.SesP2.valrevexDpName = "SesP"
        Me.SesP2.valrevexGrpIndex = 4
        '
        'EsP2
        '
        Me.EsP2.BackColor = System.Drawing.SystemColors.Control
        Me.EsP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP2.ForeColor = System.Drawing.Color.Black
        Me.EsP2.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP2.Location = New System.Drawing.Point(321, 40)
        Me.EsP2.Name = "EsP2"
        Me.EsP2.Size = New System.Drawing.Size(58, 19)
        Me.EsP2.TabIndex = 217
        Me.EsP2.Text = "-"
        Me.EsP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP2.valrevexDisableBackColor = True
        Me.EsP2.valrevexDisableText = False
        Me.EsP2.valrevexDpArrayIndex = 1
        Me.EsP2.valrevexDpName = "EsP"
        Me.EsP2.valrevexGrpIndex = 4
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
        Me.lblB3BerThreshold.Location = New System.Drawing.Point(8, 282)
        Me.lblB3BerThreshold.Name = "lblB3BerThreshold"
        Me.lblB3BerThreshold.Size = New System.Drawing.Size(110, 21)
        Me.lblB3BerThreshold.TabIndex = 309
        Me.lblB3BerThreshold.Text = "STS-1 Path BER Threshold"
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
        'ValrevexTsiOC3a1
        '
        Me.ValrevexTsiOC3a1.Location = New System.Drawing.Point(19, 43)
        Me.ValrevexTsiOC3a1.Size = New System.Drawing.Size(538, 368)
        Me.ValrevexTsiOC3a1.Name = "ValrevexTsiOC3a1"
        Me.ValrevexTsiOC3a1.valrevexDpName = "PortX"
        Me.ValrevexTsiOC3a1.valrevexGrpIndex = 3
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
        'CbwASsm
        '
        Me.CbwASsm.Location = New System.Drawing.Point(122, 137)
        Me.CbwASsm.Size = New System.Drawing.Size(140, 20)
        Me.CbwASsm.valrevexDpName = "CbwASsm"
        Me.CbwASsm.valrevexGrpIndex = 1
        Me.CbwASsm.Name = "CbwASsm"
        '
        'CbwBSsm
        '
        Me.CbwBSsm.Location = New System.Drawing.Point(122, 137)
        Me.CbwBSsm.Size = New System.Drawing.Size(140, 20)
        Me.CbwBSsm.valrevexDpName = "CbwBSsm"
        Me.CbwBSsm.valrevexGrpIndex = 1
        Me.CbwBSsm.Name = "CbwBSsm"
        '
        'CompSSm
        '
        Me.CompSSm.Location = New System.Drawing.Point(122, 137)
        Me.CompSSm.Size = New System.Drawing.Size(140, 20)
        Me.CompSSm.Text = "-"
        Me.CompSSm.Name = "CompSSm"
        '
        'lblRcvASsm
        '
        Me.lblRcvASsm.Location = New System.Drawing.Point(8, 137)
        Me.lblRcvASsm.Size = New System.Drawing.Size(110, 20)
        Me.lblRcvASsm.Text = "CBW-A Rcv SSM"
        Me.lblRcvASsm.Name = "lblRcvASsm"
        '
        'lblRcvBSsm
        '
        Me.lblRcvBSsm.Location = New System.Drawing.Point(8, 137)
        Me.lblRcvBSsm.Size = New System.Drawing.Size(110, 20)
        Me.lblRcvBSsm.Text = "CBW-B Rcv SSM"
        Me.lblRcvBSsm.Name = "lblRcvBSsm"
        '
        'grbSync
        '
        Me.grbSync.Controls.Add(Me.CompOffset)
        Me.grbSync.Controls.Add(Me.lblCompOffset)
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
        Me.grbSync.Controls.Add(Me.Clk2kAdvance)
        Me.grbSync.Controls.Add(Me.SyncType)
        Me.grbSync.Controls.Add(Me.SyncPriority)
        Me.grbSync.Controls.Add(Me.lblClk2kAdvance)
        Me.grbSync.Controls.Add(Me.lblSyncType)
        Me.grbSync.Controls.Add(Me.lblSyncPriority)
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
        Me.grbSonet.Controls.Add(Me.ValrevexComboBox2)
        Me.grbSonet.Controls.Add(Me.ValrevexComboBox1)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader1)
        Me.grbSonet.Controls.Add(Me.LoopbackModePoh)
        Me.grbSonet.Controls.Add(Me.LoopbackMode)
        Me.grbSonet.Controls.Add(Me.lblLoopbackMode)
        Me.grbSonet.Controls.Add(Me.ForceAis)
        Me.grbSonet.Controls.Add(Me.lblForceAis)
        Me.grbSonet.Controls.Add(Me.OpMode)
        Me.grbSonet.Controls.Add(Me.lblOpMode)
        Me.grbSonet.Controls.Add(Me.lblB3BerThreshold)
        Me.grbSonet.Controls.Add(Me.lblSignalStatus)
        Me.grbSonet.Controls.Add(Me.SignalStatus)
        Me.grbSonet.Controls.Add(Me.UnitStatus)
        Me.grbSonet.Controls.Add(Me.UnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitStatus)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader6)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader4)
        Me.grbSonet.Controls.Add(Me.lblB1BerThreshold)
        Me.grbSonet.Controls.Add(Me.B1BerThreshold)
        Me.grbSonet.Controls.Add(Me.lblPmDataClear)
        Me.grbSonet.Controls.Add(Me.PmDataClear)
        Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSonet.Location = New System.Drawing.Point(592, 4)
        Me.grbSonet.Name = "grbSonet"
        Me.grbSonet.Size = New System.Drawing.Size(270, 313)
        Me.grbSonet.TabIndex = 60
        Me.grbSonet.TabStop = False
        Me.grbSonet.Text = " Monitor"
        '
        'grbOptics
        '
        Me.grbOptics.Controls.Add(Me.lblSFP_OEM)
        Me.grbOptics.Controls.Add(Me.OpticLevelFailAt)
        Me.grbOptics.Controls.Add(Me.OpticLevelAlarmAt)
        Me.grbOptics.Controls.Add(Me.lblXmtLvl)
        Me.grbOptics.Controls.Add(Me.FiberRate)
        Me.grbOptics.Controls.Add(Me.FiberMode)
        Me.grbOptics.Controls.Add(Me.Wavelength)
        Me.grbOptics.Controls.Add(Me.SfpDistance)
        Me.grbOptics.Controls.Add(Me.XmtLevel)
        Me.grbOptics.Controls.Add(Me.OpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblOpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.LaserCurrent)
        Me.grbOptics.Controls.Add(Me.lblLaserCurrent)
        Me.grbOptics.Controls.Add(Me.lblFotId)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelFail)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelAlm)
        Me.grbOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOptics.Location = New System.Drawing.Point(6, 4)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(304, 189)
        Me.grbOptics.TabIndex = 440
        Me.grbOptics.TabStop = False
        Me.grbOptics.Text = " Fibre-Optic Transceiver"
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabMain)
        Me.MainTabControl.Controls.Add(Me.TabSTS1)
        Me.MainTabControl.Controls.Add(Me.TabTsi)
        Me.MainTabControl.Controls.Add(Me.TabJifport)
        Me.MainTabControl.Controls.Add(Me.TabVT)
        Me.MainTabControl.Controls.Add(Me.TabError)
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
        Me.grbTrace.Controls.Add(Me.TraceFormat)
        Me.grbTrace.Controls.Add(Me.lblTraceFormat)
        Me.grbTrace.Controls.Add(Me.TraceWanted)
        Me.grbTrace.Controls.Add(Me.lblTraceWanted)
        Me.grbTrace.Controls.Add(Me.TraceRcv)
        Me.grbTrace.Controls.Add(Me.TraceXmt)
        Me.grbTrace.Controls.Add(Me.lblTraceRcv)
        Me.grbTrace.Controls.Add(Me.lblTraceXmt)
        Me.grbTrace.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTrace.Location = New System.Drawing.Point(6, 197)
        Me.grbTrace.Name = "grbTrace"
        Me.grbTrace.Size = New System.Drawing.Size(293, 126)
        Me.grbTrace.TabIndex = 13
        Me.grbTrace.TabStop = False
        Me.grbTrace.Text = " Section Trace "
        '
        'grbSSM
        '
        Me.grbSSM.Controls.Add(Me.SsmCompanion)
        Me.grbSSM.Controls.Add(Me.lblSsmCompanion)
        Me.grbSSM.Controls.Add(Me.lblSsmMode)
        Me.grbSSM.Controls.Add(Me.SsmMode)
        Me.grbSSM.Controls.Add(Me.CbwASsm)
        Me.grbSSM.Controls.Add(Me.CbwBSsm)
        Me.grbSSM.Controls.Add(Me.CompSSm)
        Me.grbSSM.Controls.Add(Me.lblRcvASsm)
        Me.grbSSM.Controls.Add(Me.lblRcvBSsm)
        Me.grbSSM.Controls.Add(Me.SsmInternal)
        Me.grbSSM.Controls.Add(Me.lblSsmReceive)
        Me.grbSSM.Controls.Add(Me.SsmTransmit)
        Me.grbSSM.Controls.Add(Me.lblSsmTransmit)
        Me.grbSSM.Controls.Add(Me.SsmReceive)
        Me.grbSSM.Controls.Add(Me.lblSsmInternal)
        Me.grbSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSSM.Location = New System.Drawing.Point(316, 246)
        Me.grbSSM.Name = "grbSSM"
        Me.grbSSM.Size = New System.Drawing.Size(270, 166)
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
        Me.SsmInternal.Location = New System.Drawing.Point(122, 42)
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
        Me.lblSsmReceive.Location = New System.Drawing.Point(8, 90)
        Me.lblSsmReceive.Name = "lblSsmReceive"
        '
        'SsmTransmit
        '
        Me.SsmTransmit.BackColor = System.Drawing.SystemColors.Control
        Me.SsmTransmit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmTransmit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmTransmit.ForeColor = System.Drawing.Color.Black
        Me.SsmTransmit.FormatToType = valrevexLabel.FormatType.None
        Me.SsmTransmit.Location = New System.Drawing.Point(122, 66)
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
        Me.lblSsmTransmit.Location = New System.Drawing.Point(8, 66)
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
        Me.SsmReceive.Location = New System.Drawing.Point(122, 90)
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
        Me.lblSsmInternal.Location = New System.Drawing.Point(8, 42)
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
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ColumnHeader2"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ColumnHeader3"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ColumnHeader4"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ColumnHeader5"
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ColumnHeader6"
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
        Me.grpB1Hist.Controls.Add(Me.clrHist)
        Me.grpB1Hist.Controls.Add(Me.B1History)
        Me.grpB1Hist.Controls.Add(Me.ValrevexHistOc121)
        Me.grpB1Hist.Controls.Add(Me.B1CellPeriod)
        Me.grpB1Hist.Controls.Add(Me.lblB1CellPeriod)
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
        Me.grpSTS.Controls.Add(Me.lblStatus)
        Me.grpSTS.Controls.Add(Me.lblNearEnd)
        Me.grpSTS.Controls.Add(Me.lblFCv)
        Me.grpSTS.Controls.Add(Me.lblFBer)
        Me.grpSTS.Controls.Add(Me.lblLine)
        Me.grpSTS.Controls.Add(Me.lblSection)
        Me.grpSTS.Controls.Add(Me.lblFarEnd)
        Me.grpSTS.Controls.Add(Me.lblEs)
        Me.grpSTS.Controls.Add(Me.lblSes)
        Me.grpSTS.Controls.Add(Me.lblCV)
        Me.grpSTS.Controls.Add(Me.lblBer)
        Me.grpSTS.Controls.Add(Me.BerLfeL)
        Me.grpSTS.Controls.Add(Me.CvLfeS)
        Me.grpSTS.Controls.Add(Me.BerLfeS)
        Me.grpSTS.Controls.Add(Me.CvLfeL)
        Me.grpSTS.Controls.Add(Me.SesL)
        Me.grpSTS.Controls.Add(Me.EsL)
        Me.grpSTS.Controls.Add(Me.SesS)
        Me.grpSTS.Controls.Add(Me.EsS)
        Me.grpSTS.Controls.Add(Me.CvL)
        Me.grpSTS.Controls.Add(Me.CvS)
        Me.grpSTS.Controls.Add(Me.BerL)
        Me.grpSTS.Controls.Add(Me.BerS)
        Me.grpSTS.Location = New System.Drawing.Point(8, 8)
        Me.grpSTS.Size = New System.Drawing.Size(605, 95)
        Me.grpSTS.Text = "STS"
        Me.grpSTS.Name = "grpSTS"
        '
        'ValrevexHeader6
        '
        Me.ValrevexHeader6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader6.Location = New System.Drawing.Point(8, 234)
        Me.ValrevexHeader6.Name = "ValrevexHeader6"
        Me.ValrevexHeader6.Size = New System.Drawing.Size(136, 21)
        Me.ValrevexHeader6.TabIndex = 49
        Me.ValrevexHeader6.Text = "External 2kHz Clock"
        Me.ValrevexHeader6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader6.valrevexDpName = "Status2k"
        Me.ValrevexHeader6.valrevexGrpIndex = 1
        '
        'ValrevexHeader4
        '
        Me.ValrevexHeader4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader4.Location = New System.Drawing.Point(8, 210)
        Me.ValrevexHeader4.Name = "ValrevexHeader4"
        Me.ValrevexHeader4.Size = New System.Drawing.Size(110, 21)
        Me.ValrevexHeader4.TabIndex = 314
        Me.ValrevexHeader4.Text = "Line BER Threshold"
        Me.ValrevexHeader4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader4.valrevexDpName = "B2BerThreshold"
        Me.ValrevexHeader4.valrevexGrpIndex = 1
        '
        'ValrevexHeader5
        '
        Me.ValrevexHeader5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader5.Location = New System.Drawing.Point(8, 42)
        Me.ValrevexHeader5.Name = "ValrevexHeader5"
        Me.ValrevexHeader5.Size = New System.Drawing.Size(118, 21)
        Me.ValrevexHeader5.TabIndex = 62
        Me.ValrevexHeader5.Text = "Companion Rcv SSM"
        Me.ValrevexHeader5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader5.valrevexDpName = "CompSsm"
        Me.ValrevexHeader5.valrevexGrpIndex = 1
        '
        'lblLoopbackPath
        '
        Me.lblLoopbackPath.Location = New System.Drawing.Point(318, 14)
        Me.lblLoopbackPath.Size = New System.Drawing.Size(110, 18)
        Me.lblLoopbackPath.Text = "Loopback"
        Me.lblLoopbackPath.Name = "lblLoopbackPath"
        '
        'lblB1BerThreshold
        '
        Me.lblB1BerThreshold.Location = New System.Drawing.Point(8, 186)
        Me.lblB1BerThreshold.Size = New System.Drawing.Size(110, 20)
        Me.lblB1BerThreshold.Text = "Section BER Threshold"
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
        Me.lblPmDataClear.Location = New System.Drawing.Point(8, 258)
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
        Me.PmDataClear.Location = New System.Drawing.Point(122, 258)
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
        Me.TabVT.Text = "VT Status"
        Me.TabVT.ToolTipText = "VT Information for Port-X"
        Me.TabVT.Visible = False
        '
        'B3BerThreshold
        '
        Me.B3BerThreshold.Location = New System.Drawing.Point(370, 84)
        Me.B3BerThreshold.Size = New System.Drawing.Size(140, 20)
        Me.B3BerThreshold.valrevexDpName = "B3BerThreshold"
        Me.B3BerThreshold.valrevexGrpIndex = 1
        Me.B3BerThreshold.Name = "B3BerThreshold"
        '
        'StsLine
        '
        Me.StsLine.Location = New System.Drawing.Point(226, 84)
        Me.StsLine.Size = New System.Drawing.Size(140, 20)
        Me.StsLine.valrevexDpName = "LineStatus"
        Me.StsLine.valrevexGrpIndex = 1
        Me.StsLine.Name = "StsLine"
        '
        'StsSection
        '
        Me.StsSection.Location = New System.Drawing.Point(82, 84)
        Me.StsSection.Size = New System.Drawing.Size(140, 19)
        Me.StsSection.valrevexDpName = "SectionStatus"
        Me.StsSection.valrevexGrpIndex = 1
        Me.StsSection.Name = "StsSection"
        '
        'Sts1
        '
        Me.Sts1.Location = New System.Drawing.Point(82, 21)
        Me.Sts1.Size = New System.Drawing.Size(94, 19)
        Me.Sts1.valrevexDpName = "StsStatus"
        Me.Sts1.valrevexGrpIndex = 1
        Me.Sts1.Name = "Sts1"
        '
        'Sts2
        '
        Me.Sts2.Location = New System.Drawing.Point(82, 40)
        Me.Sts2.Size = New System.Drawing.Size(94, 19)
        Me.Sts2.valrevexDpName = "StsStatus"
        Me.Sts2.valrevexDpArrayIndex = 1
        Me.Sts2.valrevexGrpIndex = 1
        Me.Sts2.Name = "Sts2"
        '
        'Sts3
        '
        Me.Sts3.Location = New System.Drawing.Point(82, 59)
        Me.Sts3.Size = New System.Drawing.Size(94, 19)
        Me.Sts3.valrevexDpName = "StsStatus"
        Me.Sts3.valrevexDpArrayIndex = 2
        Me.Sts3.valrevexGrpIndex = 1
        Me.Sts3.Name = "Sts3"
        '
        'grpPathErrors
        '
        Me.grpPathErrors.Controls.Add(Me.Label4)
        Me.grpPathErrors.Controls.Add(Me.Label3)
        Me.grpPathErrors.Controls.Add(Me.Label2)
        Me.grpPathErrors.Controls.Add(Me.Sts3)
        Me.grpPathErrors.Controls.Add(Me.Sts2)
        Me.grpPathErrors.Controls.Add(Me.Sts1)
        Me.grpPathErrors.Controls.Add(Me.StsLine)
        Me.grpPathErrors.Controls.Add(Me.StsSection)
        Me.grpPathErrors.Controls.Add(Me.CvPfe3)
        Me.grpPathErrors.Controls.Add(Me.BerPfe3)
        Me.grpPathErrors.Controls.Add(Me.CvP3)
        Me.grpPathErrors.Controls.Add(Me.BerP3)
        Me.grpPathErrors.Controls.Add(Me.CvPfe2)
        Me.grpPathErrors.Controls.Add(Me.BerPfe2)
        Me.grpPathErrors.Controls.Add(Me.CvP2)
        Me.grpPathErrors.Controls.Add(Me.BerP2)
        Me.grpPathErrors.Controls.Add(Me.CvPfe1)
        Me.grpPathErrors.Controls.Add(Me.BerPfe1)
        Me.grpPathErrors.Controls.Add(Me.CvP1)
        Me.grpPathErrors.Controls.Add(Me.BerP1)
        Me.grpPathErrors.Controls.Add(Me.SesP3)
        Me.grpPathErrors.Controls.Add(Me.EsP3)
        Me.grpPathErrors.Controls.Add(Me.SesP2)
        Me.grpPathErrors.Controls.Add(Me.EsP2)
        Me.grpPathErrors.Controls.Add(Me.SesP1)
        Me.grpPathErrors.Controls.Add(Me.EsP1)
        Me.grpPathErrors.Controls.Add(Me.B3BerThreshold)
        Me.grpPathErrors.Location = New System.Drawing.Point(8, 107)
        Me.grpPathErrors.Size = New System.Drawing.Size(605, 112)
        Me.grpPathErrors.Text = "STS-1 Path"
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
        Me.TabTsi.Controls.Add(Me.ValrevexTsiOC3a1)
        Me.TabTsi.BackColor = System.Drawing.SystemColors.Control
        Me.TabTsi.Location = New System.Drawing.Point(4, 22)
        Me.TabTsi.Name = "TabTsi"
        Me.TabTsi.Size = New System.Drawing.Size(634, 534)
        Me.TabTsi.TabIndex = 6
        Me.TabTsi.Text = "Cross-Connect"
        Me.TabTsi.ToolTipText = "OC-12 Port Assignments"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 34)
        Me.Label36.Size = New System.Drawing.Size(100, 20)
        Me.Label36.Text = "STS-1 # 1"
        Me.Label36.Name = "Label36"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 58)
        Me.Label37.Size = New System.Drawing.Size(100, 20)
        Me.Label37.Text = "STS-1 # 2"
        Me.Label37.Name = "Label37"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 82)
        Me.Label38.Size = New System.Drawing.Size(100, 20)
        Me.Label38.Text = "STS-1 # 3"
        Me.Label38.Name = "Label38"
        '
        'ststype3
        '
        Me.ststype3.Location = New System.Drawing.Point(152, 68)
        Me.ststype3.Size = New System.Drawing.Size(140, 20)
        Me.ststype3.valrevexDpName = "StsType"
        Me.ststype3.valrevexDpArrayIndex = 2
        Me.ststype3.valrevexGrpIndex = 2
        Me.ststype3.Name = "ststype3"
        '
        'ststype2
        '
        Me.ststype2.Location = New System.Drawing.Point(152, 43)
        Me.ststype2.Size = New System.Drawing.Size(140, 20)
        Me.ststype2.valrevexDpName = "StsType"
        Me.ststype2.valrevexDpArrayIndex = 1
        Me.ststype2.valrevexGrpIndex = 2
        Me.ststype2.Name = "ststype2"
        '
        'ststype1
        '
        Me.ststype1.Location = New System.Drawing.Point(152, 18)
        Me.ststype1.Size = New System.Drawing.Size(140, 20)
        Me.ststype1.valrevexDpName = "StsType"
        Me.ststype1.valrevexGrpIndex = 2
        Me.ststype1.Name = "ststype1"
        '
        'NmsMode
        '
        Me.NmsMode.Location = New System.Drawing.Point(152, 93)
        Me.NmsMode.Size = New System.Drawing.Size(140, 20)
        Me.NmsMode.valrevexDpName = "NmsMode"
        Me.NmsMode.valrevexGrpIndex = 2
        Me.NmsMode.Name = "NmsMode"
        '
        'lblNmsMode
        '
        Me.lblNmsMode.Location = New System.Drawing.Point(8, 93)
        Me.lblNmsMode.Size = New System.Drawing.Size(140, 20)
        Me.lblNmsMode.Text = "NMS Mode"
        Me.lblNmsMode.Name = "lblNmsMode"
        '
        'TabJifport
        '
        Me.TabJifport.Controls.Add(Me.grpJIFport)
        Me.TabJifport.Text = "JIFports"
        Me.TabJifport.UseVisualStyleBackColor = True
        Me.TabJifport.Name = "TabJifport"
        '
        'OC3cbw
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Name = "OC3cbw"
        Me.Size = New System.Drawing.Size(800, 560)
        Me.TabJifport.ResumeLayout(False)
        Me.TabTsi.ResumeLayout(False)
        Me.grpPathErrors.ResumeLayout(False)
        Me.TabVT.ResumeLayout(False)
        Me.TabHistory.ResumeLayout(False)
        Me.grpSTS.ResumeLayout(False)
        Me.grpB1Hist.ResumeLayout(False)
        Me.grbSSM.ResumeLayout(False)
        Me.grbTrace.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.grbOptics.ResumeLayout(False)
        Me.grbSonet.ResumeLayout(False)
        Me.grbSync.ResumeLayout(False)
        Me.grbSetup.ResumeLayout(False)
        Me.grbTest.ResumeLayout(False)
        Me.grpJIFport.ResumeLayout(False)
        Me.TabError.ResumeLayout(False)
        Me.TabSTS1.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabJifportBackup.ResumeLayout(False)
        Me.TabTsiBackup.ResumeLayout(False)
        Me.BackupTabs.ResumeLayout(False)
        Me.TabConfig.ResumeLayout(False)
        Me.grpVTinfo.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
