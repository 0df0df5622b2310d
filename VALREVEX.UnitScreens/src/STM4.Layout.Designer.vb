' STM4's InitializeComponent, which no file held.
Partial Class STM4

    ' Laid out for STM4 in the style of its nearest sibling, Stm16 (controls of the same name take
    ' Stm16's settings, else OC3's or STM1's); the controls no sibling has are placed in the group their
    ' name belongs to, bound to the datapoint of their name.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.nmsVc43 = New System.Windows.Forms.MenuItem()
        Me.nmsVc44 = New System.Windows.Forms.MenuItem()
        Me.nmsTu12Vc41 = New System.Windows.Forms.MenuItem()
        Me.nmsTu12Vc42 = New System.Windows.Forms.MenuItem()
        Me.nmsTu12Vc43 = New System.Windows.Forms.MenuItem()
        Me.nmsTu12Vc44 = New System.Windows.Forms.MenuItem()
        Me.nmsVc1Tug1 = New System.Windows.Forms.MenuItem()
        Me.nmsVc1Tug2 = New System.Windows.Forms.MenuItem()
        Me.nmsVc1Tug3 = New System.Windows.Forms.MenuItem()
        Me.nmsVc2Tug1 = New System.Windows.Forms.MenuItem()
        Me.nmsVc2Tug2 = New System.Windows.Forms.MenuItem()
        Me.nmsVc2Tug3 = New System.Windows.Forms.MenuItem()
        Me.nmsVc3Tug1 = New System.Windows.Forms.MenuItem()
        Me.nmsVc3Tug2 = New System.Windows.Forms.MenuItem()
        Me.nmsVc3Tug3 = New System.Windows.Forms.MenuItem()
        Me.nmsVc4Tug1 = New System.Windows.Forms.MenuItem()
        Me.nmsVc4Tug2 = New System.Windows.Forms.MenuItem()
        Me.nmsVc4Tug3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.nmsVc4Assigned = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.nmsVc3Assigned = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.nmsVc1Assigned = New System.Windows.Forms.MenuItem()
        Me.nmsVc2Assigned = New System.Windows.Forms.MenuItem()
        Me.lblLineOffset = New valrevexHeader()
        Me.FiberRate = New valrevexLabel()
        Me.FiberMode = New valrevexLabel()
        Me.Wavelength = New valrevexLabel()
        Me.SsmInternal = New valrevexComboBox()
        Me.lblSsmInternal = New valrevexHeader()
        Me.lblVc4Type = New valrevexHeader()
        Me.lblVc4Status = New valrevexHeader()
        Me.lblVc4Force = New valrevexHeader()
        Me.LineOffset = New valrevexLabel()
        Me.Vc4Type3 = New valrevexComboBox()
        Me.Vc4Type2 = New valrevexComboBox()
        Me.Vc3Type3 = New valrevexComboBox()
        Me.Vc3Type2 = New valrevexComboBox()
        Me.Vc2Type3 = New valrevexComboBox()
        Me.Vc2Type2 = New valrevexComboBox()
        Me.Vc1Type3 = New valrevexComboBox()
        Me.Vc1Type2 = New valrevexComboBox()
        Me.Vc4Type1 = New valrevexComboBox()
        Me.Vc3Type1 = New valrevexComboBox()
        Me.Vc2Type1 = New valrevexComboBox()
        Me.Vc1Type1 = New valrevexComboBox()
        Me.Vc4Bypass1 = New valrevexComboBox()
        Me.Vc4Bypass2 = New valrevexComboBox()
        Me.Vc4Bypass3 = New valrevexComboBox()
        Me.Vc4Bypass4 = New valrevexComboBox()
        Me.lblVc4Tug1 = New System.Windows.Forms.Label()
        Me.lblVc3Tug1 = New System.Windows.Forms.Label()
        Me.lblVc2Tug1 = New System.Windows.Forms.Label()
        Me.lblVc1Tug1 = New System.Windows.Forms.Label()
        Me.lblVc4Tug3 = New System.Windows.Forms.Label()
        Me.lblVc4Tug2 = New System.Windows.Forms.Label()
        Me.lblVc3Tug3 = New System.Windows.Forms.Label()
        Me.lblVc3Tug2 = New System.Windows.Forms.Label()
        Me.lblVc2Tug3 = New System.Windows.Forms.Label()
        Me.lblVc2Tug2 = New System.Windows.Forms.Label()
        Me.lblVc1Tug3 = New System.Windows.Forms.Label()
        Me.lblVc1Tug2 = New System.Windows.Forms.Label()
        Me.lblSts4Stat = New System.Windows.Forms.Label()
        Me.lblSts3Stat = New System.Windows.Forms.Label()
        Me.lblSts2Stat = New System.Windows.Forms.Label()
        Me.lblSts1Stat = New System.Windows.Forms.Label()
        Me.XmtLevel = New valrevexLabel()
        Me.BypassBerThreshold = New valrevexComboBox()
        Me.lblBypassBerThreshold = New valrevexHeader()
        Me.CbwStatusE = New valrevexLabel()
        Me.CbwStatusD = New valrevexLabel()
        Me.CbwStatusC = New valrevexLabel()
        Me.lblBkplaneMode = New valrevexHeader()
        Me.BackplaneMode = New valrevexComboBox()
        Me.lblCompSsm = New valrevexHeader()
        Me.CompSsm = New valrevexLabel()
        Me.BackplaneMode2 = New valrevexLabel()
        Me.CompOffset = New valrevexLabel()
        Me.lblCompOffset = New valrevexHeader()
        Me.RestoreTime = New valrevexComboBox()
        Me.lblRestoreTime = New valrevexHeader()
        Me.ColumnTus = New EnumColumn()
        Me.lblTu = New System.Windows.Forms.Label()
        Me.TuType = New Global.VALREVEX.valrevexGridColumn()
        Me.TuTest = New Global.VALREVEX.valrevexGridColumn()
        Me.TuRdi = New Global.VALREVEX.valrevexGridColumn()
        Me.TuOnline = New Global.VALREVEX.valrevexGridColumn()
        Me.TuStatus = New Global.VALREVEX.valrevexGridColumn()
        Me.lblTuType = New valrevexHeader()
        Me.lblTuTest = New valrevexHeader()
        Me.lblTuRdi = New valrevexHeader()
        Me.lblTuOnline = New valrevexHeader()
        Me.lblTuStatus = New valrevexHeader()
        Me.TuTifPort = New Global.VALREVEX.valrevexGridColumn()
        Me.TuTifPortSlot = New Global.VALREVEX.valrevexGridColumn()
        Me.lblTuTifPortSlot = New valrevexHeader()
        Me.lblTuTifPort = New valrevexHeader()
        Me.SsmCbwRcv = New System.Windows.Forms.Label()
        Me.lblSsmCbwRcv = New ValrevexControls.valrevexHeader()
        Me.tabConfig = New System.Windows.Forms.TabPage()
        Me.BackupTabs = New System.Windows.Forms.TabControl()
        Me.tabSTS1Backup = New System.Windows.Forms.TabPage()
        Me.TabTsiBackup = New System.Windows.Forms.TabPage()
        Me.TabJifportBackup = New System.Windows.Forms.TabPage()
        Me.ActiveConfig = New ValrevexControls.valrevexComboBox()
        Me.lblActiveConfig = New ValrevexControls.valrevexHeader()
        Me.AllowConfigTwo = New ValrevexControls.valrevexCheckBox()
        Me.ActiveConfigR = New ValrevexControls.valrevexLabel()
        Me.SfpDistance = New ValrevexControls.valrevexLabel()
        Me.Vc4TypeB3 = New ValrevexControls.valrevexComboBox()
        Me.Vc4TypeB2 = New ValrevexControls.valrevexComboBox()
        Me.Vc3TypeB3 = New ValrevexControls.valrevexComboBox()
        Me.Vc3TypeB2 = New ValrevexControls.valrevexComboBox()
        Me.Vc2TypeB3 = New ValrevexControls.valrevexComboBox()
        Me.Vc2TypeB2 = New ValrevexControls.valrevexComboBox()
        Me.Vc1TypeB3 = New ValrevexControls.valrevexComboBox()
        Me.Vc1TypeB2 = New ValrevexControls.valrevexComboBox()
        Me.Vc4TypeB1 = New ValrevexControls.valrevexComboBox()
        Me.Vc3TypeB1 = New ValrevexControls.valrevexComboBox()
        Me.Vc2TypeB1 = New ValrevexControls.valrevexComboBox()
        Me.Vc1TypeB1 = New ValrevexControls.valrevexComboBox()
        Me.Vc4BypassB1 = New ValrevexControls.valrevexComboBox()
        Me.Vc4BypassB2 = New ValrevexControls.valrevexComboBox()
        Me.Vc4BypassB3 = New ValrevexControls.valrevexComboBox()
        Me.Vc4BypassB4 = New ValrevexControls.valrevexComboBox()
        Me.bar3 = New System.Windows.Forms.Label()
        Me.bar2 = New System.Windows.Forms.Label()
        Me.bar1 = New System.Windows.Forms.Label()
        Me.NMSMain = New Defs.valrevexStm4Nms()
        Me.TsiMain = New Defs.valrevexTsiStm4()
        Me.TifportRate3 = New ValrevexControls.valrevexComboBox()
        Me.TifportRate2 = New ValrevexControls.valrevexComboBox()
        Me.TifportRate1 = New ValrevexControls.valrevexComboBox()
        Me.TIFportMain = New Defs.valrevexTIFport()
        Me.grpSTSB = New System.Windows.Forms.GroupBox()
        Me.bar6 = New System.Windows.Forms.Label()
        Me.bar5 = New System.Windows.Forms.Label()
        Me.bar4 = New System.Windows.Forms.Label()
        Me.lblVc4TugB3 = New System.Windows.Forms.Label()
        Me.lblVc4TugB2 = New System.Windows.Forms.Label()
        Me.lblVc3TugB3 = New System.Windows.Forms.Label()
        Me.lblVc3TugB2 = New System.Windows.Forms.Label()
        Me.lblVc2TugB3 = New System.Windows.Forms.Label()
        Me.lblVc2TugB2 = New System.Windows.Forms.Label()
        Me.lblVc1TugB3 = New System.Windows.Forms.Label()
        Me.lblVc1TugB2 = New System.Windows.Forms.Label()
        Me.lblSts4StatB = New System.Windows.Forms.Label()
        Me.lblSts3StatB = New System.Windows.Forms.Label()
        Me.lblSts2StatB = New System.Windows.Forms.Label()
        Me.lblSts1StatB = New System.Windows.Forms.Label()
        Me.lblVc4TypeB = New ValrevexControls.valrevexHeader()
        Me.lblVc1TugB1 = New System.Windows.Forms.Label()
        Me.lblVc2TugB1 = New System.Windows.Forms.Label()
        Me.lblVc3TugB1 = New System.Windows.Forms.Label()
        Me.lblVc4TugB1 = New System.Windows.Forms.Label()
        Me.lblCbwEB = New System.Windows.Forms.Label()
        Me.lblCbwDB = New System.Windows.Forms.Label()
        Me.lblCbwCB = New System.Windows.Forms.Label()
        Me.TsiBackup = New Defs.valrevexTsiStm4()
        Me.lblPortXB = New System.Windows.Forms.Label()
        Me.lblCbwBB = New System.Windows.Forms.Label()
        Me.lblCbwAB = New System.Windows.Forms.Label()
        Me.grpJIFportB = New System.Windows.Forms.GroupBox()
        Me.TifportRateB3 = New ValrevexControls.valrevexComboBox()
        Me.TifportRateB2 = New ValrevexControls.valrevexComboBox()
        Me.TifportRateB1 = New ValrevexControls.valrevexComboBox()
        Me.TIFportBackup = New Defs.valrevexTIFport()
        Me.LoopbackModePoh = New ValrevexControls.valrevexLabel()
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
        Me.lblXmtLvl = New valrevexHeader()
        Me.BerPt = New valrevexLabel()
        Me.StsBypass = New valrevexLabel()
        Me.lblStsBypass = New System.Windows.Forms.Label()
        Me.CvPt = New valrevexLabel()
        Me.Sts4 = New valrevexLabel()
        Me.SesP4 = New valrevexLabel()
        Me.EsP4 = New valrevexLabel()
        Me.CvPfe4 = New valrevexLabel()
        Me.BerPfe4 = New valrevexLabel()
        Me.CvP4 = New valrevexLabel()
        Me.BerP4 = New valrevexLabel()
        Me.lblSts4 = New System.Windows.Forms.Label()
        Me.Sts4Stat = New valrevexLabel()
        Me.Sts4ForceAis = New valrevexComboBox()
        Me.Sts4Loopback = New valrevexComboBox()
        Me.lblPortX = New System.Windows.Forms.Label()
        Me.lblCbwB = New System.Windows.Forms.Label()
        Me.lblCbwA = New System.Windows.Forms.Label()
        Me.CbwStatusB = New valrevexLabel()
        Me.CbwStatusA = New valrevexLabel()
        Me.TabTsi = New System.Windows.Forms.TabPage()
        Me.lblCbwC = New Label()
        Me.lblCbwD = New Label()
        Me.lblCbwE = New Label()
        Me.BypassStatus = New valrevexComboBox()
        Me.lblBypassStatus = New valrevexHeader()
        Me.TopTemp = New valrevexLabel()
        Me.lblTopTemp = New valrevexHeader()
        Me.cmNms = New ContextMenu()
        Me.nmsSoh = New MenuItem()
        Me.nmsVc4 = New MenuItem()
        Me.nmsTu12 = New MenuItem()
        Me.nmsVc41 = New MenuItem()
        Me.nmsVc42 = New MenuItem()
        Me.tabUnit = New System.Windows.Forms.TabPage()
        Me.grbSync = New System.Windows.Forms.GroupBox()
        Me.grbSonet = New System.Windows.Forms.GroupBox()
        Me.grbOptics = New System.Windows.Forms.GroupBox()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.grbTrace = New System.Windows.Forms.GroupBox()
        Me.grbSSM = New System.Windows.Forms.GroupBox()
        Me.TraceRcv = New valrevexTextBox()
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
        Me.tabSTS1 = New System.Windows.Forms.TabPage()
        Me.TabJifport = New System.Windows.Forms.TabPage()
        Me.grpJIFport = New System.Windows.Forms.GroupBox()
        Me.grpVTinfo = New System.Windows.Forms.GroupBox()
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
        Me.tabConfig.SuspendLayout()
        Me.BackupTabs.SuspendLayout()
        Me.tabSTS1Backup.SuspendLayout()
        Me.TabTsiBackup.SuspendLayout()
        Me.TabJifportBackup.SuspendLayout()
        Me.grpSTSB.SuspendLayout()
        Me.grpJIFportB.SuspendLayout()
        Me.grbTest.SuspendLayout()
        Me.grbSetup.SuspendLayout()
        Me.TabTsi.SuspendLayout()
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
        Me.tabSTS1.SuspendLayout()
        Me.TabJifport.SuspendLayout()
        Me.grpJIFport.SuspendLayout()
        Me.grpVTinfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmNms
        '
        Me.cmNms.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.nmsSoh, Me.nmsVc4, Me.nmsTu12})
        Me.nmsSoh.Index = 0
        Me.nmsSoh.Text = "SOH"
        Me.nmsVc4.Index = 1
        Me.nmsVc4.Text = "VC-4"
        Me.nmsTu12.Index = 2
        Me.nmsTu12.Text = "TU-12"
        '
        'nmsVc4
        '
        Me.nmsVc4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.nmsVc41, Me.nmsVc42, Me.nmsVc43, Me.nmsVc44})
        Me.nmsVc41.Index = 0
        Me.nmsVc41.Text = "VC-4#1"
        Me.nmsVc42.Index = 1
        Me.nmsVc42.Text = "VC-4#2"
        Me.nmsVc43.Index = 2
        Me.nmsVc43.Text = "VC-4#3"
        Me.nmsVc44.Index = 3
        Me.nmsVc44.Text = "VC-4#4"
        '
        'nmsTu12
        '
        Me.nmsTu12.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.nmsTu12Vc41, Me.nmsTu12Vc42, Me.nmsTu12Vc43, Me.nmsTu12Vc44})
        Me.nmsTu12Vc41.Index = 0
        Me.nmsTu12Vc41.Text = "VC-4#1"
        Me.nmsTu12Vc42.Index = 1
        Me.nmsTu12Vc42.Text = "VC-4#2"
        Me.nmsTu12Vc43.Index = 2
        Me.nmsTu12Vc43.Text = "VC-4#3"
        Me.nmsTu12Vc44.Index = 3
        Me.nmsTu12Vc44.Text = "VC-4#4"
        '
        'nmsTu12Vc41
        '
        Me.nmsTu12Vc41.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.nmsVc1Tug1, Me.nmsVc1Tug2, Me.nmsVc1Tug3, Me.MenuItem5, Me.nmsVc1Assigned})
        Me.nmsVc1Tug1.Index = 0
        Me.nmsVc1Tug1.Text = "TUG-3#1"
        Me.nmsVc1Tug2.Index = 1
        Me.nmsVc1Tug2.Text = "TUG-3#2"
        Me.nmsVc1Tug3.Index = 2
        Me.nmsVc1Tug3.Text = "TUG-3#3"
        Me.MenuItem5.Index = 3
        Me.MenuItem5.Text = "-"
        Me.nmsVc1Assigned.Index = 4
        Me.nmsVc1Assigned.Text = "Assigned"
        '
        'nmsTu12Vc42
        '
        Me.nmsTu12Vc42.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.nmsVc2Tug1, Me.nmsVc2Tug2, Me.nmsVc2Tug3, Me.MenuItem6, Me.nmsVc2Assigned})
        Me.nmsVc2Tug1.Index = 0
        Me.nmsVc2Tug1.Text = "TUG-3#1"
        Me.nmsVc2Tug2.Index = 1
        Me.nmsVc2Tug2.Text = "TUG-3#2"
        Me.nmsVc2Tug3.Index = 2
        Me.nmsVc2Tug3.Text = "TUG-3#3"
        Me.MenuItem6.Index = 3
        Me.MenuItem6.Text = "-"
        Me.nmsVc2Assigned.Index = 4
        Me.nmsVc2Assigned.Text = "Assigned"
        '
        'nmsTu12Vc43
        '
        Me.nmsTu12Vc43.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.nmsVc3Tug1, Me.nmsVc3Tug2, Me.nmsVc3Tug3, Me.MenuItem3, Me.nmsVc3Assigned})
        Me.nmsVc3Tug1.Index = 0
        Me.nmsVc3Tug1.Text = "TUG-3#1"
        Me.nmsVc3Tug2.Index = 1
        Me.nmsVc3Tug2.Text = "TUG-3#2"
        Me.nmsVc3Tug3.Index = 2
        Me.nmsVc3Tug3.Text = "TUG-3#3"
        Me.MenuItem3.Index = 3
        Me.MenuItem3.Text = "-"
        Me.nmsVc3Assigned.Index = 4
        Me.nmsVc3Assigned.Text = "Assigned"
        '
        'nmsTu12Vc44
        '
        Me.nmsTu12Vc44.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.nmsVc4Tug1, Me.nmsVc4Tug2, Me.nmsVc4Tug3, Me.MenuItem1, Me.nmsVc4Assigned})
        Me.nmsVc4Tug1.Index = 0
        Me.nmsVc4Tug1.Text = "TUG-3#1"
        Me.nmsVc4Tug2.Index = 1
        Me.nmsVc4Tug2.Text = "TUG-3#2"
        Me.nmsVc4Tug3.Index = 2
        Me.nmsVc4Tug3.Text = "TUG-3#3"
        Me.MenuItem1.Index = 3
        Me.MenuItem1.Text = "-"
        Me.nmsVc4Assigned.Index = 4
        Me.nmsVc4Assigned.Text = "Assigned"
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
        'SsmInternal
        '
        Me.SsmInternal.BackColor = System.Drawing.SystemColors.Window
        Me.SsmInternal.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SsmInternal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SsmInternal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmInternal.ForeColor = System.Drawing.Color.Black
        Me.SsmInternal.FormatToType = valrevexComboBox.FormatType.None
        Me.SsmInternal.ItemHeight = 13
        Me.SsmInternal.Location = New System.Drawing.Point(122, 18)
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
        'lblSsmInternal
        '
        Me.lblSsmInternal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmInternal.Location = New System.Drawing.Point(8, 18)
        Me.lblSsmInternal.Name = "lblSsmInternal"
        Me.lblSsmInternal.Size = New System.Drawing.Size(110, 21)
        Me.lblSsmInternal.TabIndex = 52
        Me.lblSsmInternal.Text = "Force Transmit SSM"
        Me.lblSsmInternal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmInternal.valrevexDpName = "SsmInternal"
        Me.lblSsmInternal.valrevexGrpIndex = 1
        '
        'lblVc4Type
        '
        Me.lblVc4Type.Location = New System.Drawing.Point(154, 18)
        Me.lblVc4Type.Size = New System.Drawing.Size(232, 16)
        Me.lblVc4Type.Text = "TUG-3 Type"
        Me.lblVc4Type.Name = "lblVc4Type"
        '
        'lblVc4Status
        '
        Me.lblVc4Status.Location = New System.Drawing.Point(72, 18)
        Me.lblVc4Status.Size = New System.Drawing.Size(80, 16)
        Me.lblVc4Status.Text = "Status"
        Me.lblVc4Status.Name = "lblVc4Status"
        '
        'lblVc4Force
        '
        Me.lblVc4Force.Location = New System.Drawing.Point(466, 18)
        Me.lblVc4Force.Size = New System.Drawing.Size(72, 16)
        Me.lblVc4Force.Text = "Force AIS"
        Me.lblVc4Force.Name = "lblVc4Force"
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
        'Vc4Type3
        '
        Me.Vc4Type3.Location = New System.Drawing.Point(310, 190)
        Me.Vc4Type3.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Type3.valrevexDpName = "Tug3Type"
        Me.Vc4Type3.valrevexDpArrayIndex = 11
        Me.Vc4Type3.valrevexGrpIndex = 2
        Me.Vc4Type3.Name = "Vc4Type3"
        '
        'Vc4Type2
        '
        Me.Vc4Type2.Location = New System.Drawing.Point(232, 190)
        Me.Vc4Type2.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Type2.valrevexDpName = "Tug3Type"
        Me.Vc4Type2.valrevexDpArrayIndex = 10
        Me.Vc4Type2.valrevexGrpIndex = 2
        Me.Vc4Type2.Name = "Vc4Type2"
        '
        'Vc3Type3
        '
        Me.Vc3Type3.Location = New System.Drawing.Point(310, 144)
        Me.Vc3Type3.Size = New System.Drawing.Size(76, 21)
        Me.Vc3Type3.valrevexDpName = "Tug3Type"
        Me.Vc3Type3.valrevexDpArrayIndex = 8
        Me.Vc3Type3.valrevexGrpIndex = 2
        Me.Vc3Type3.Name = "Vc3Type3"
        '
        'Vc3Type2
        '
        Me.Vc3Type2.Location = New System.Drawing.Point(232, 144)
        Me.Vc3Type2.Size = New System.Drawing.Size(76, 21)
        Me.Vc3Type2.valrevexDpName = "Tug3Type"
        Me.Vc3Type2.valrevexDpArrayIndex = 7
        Me.Vc3Type2.valrevexGrpIndex = 2
        Me.Vc3Type2.Name = "Vc3Type2"
        '
        'Vc2Type3
        '
        Me.Vc2Type3.Location = New System.Drawing.Point(310, 98)
        Me.Vc2Type3.Size = New System.Drawing.Size(76, 21)
        Me.Vc2Type3.valrevexDpName = "Tug3Type"
        Me.Vc2Type3.valrevexDpArrayIndex = 5
        Me.Vc2Type3.valrevexGrpIndex = 2
        Me.Vc2Type3.Name = "Vc2Type3"
        '
        'Vc2Type2
        '
        Me.Vc2Type2.Location = New System.Drawing.Point(232, 98)
        Me.Vc2Type2.Size = New System.Drawing.Size(76, 21)
        Me.Vc2Type2.valrevexDpName = "Tug3Type"
        Me.Vc2Type2.valrevexDpArrayIndex = 4
        Me.Vc2Type2.valrevexGrpIndex = 2
        Me.Vc2Type2.Name = "Vc2Type2"
        '
        'Vc1Type3
        '
        Me.Vc1Type3.Location = New System.Drawing.Point(310, 52)
        Me.Vc1Type3.Size = New System.Drawing.Size(76, 21)
        Me.Vc1Type3.valrevexDpName = "Tug3Type"
        Me.Vc1Type3.valrevexDpArrayIndex = 2
        Me.Vc1Type3.valrevexGrpIndex = 2
        Me.Vc1Type3.Name = "Vc1Type3"
        '
        'Vc1Type2
        '
        Me.Vc1Type2.Location = New System.Drawing.Point(232, 52)
        Me.Vc1Type2.Size = New System.Drawing.Size(76, 21)
        Me.Vc1Type2.valrevexDpName = "Tug3Type"
        Me.Vc1Type2.valrevexDpArrayIndex = 1
        Me.Vc1Type2.valrevexGrpIndex = 2
        Me.Vc1Type2.Name = "Vc1Type2"
        '
        'Vc4Type1
        '
        Me.Vc4Type1.Location = New System.Drawing.Point(154, 190)
        Me.Vc4Type1.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Type1.valrevexDpName = "Tug3Type"
        Me.Vc4Type1.valrevexDpArrayIndex = 9
        Me.Vc4Type1.valrevexGrpIndex = 2
        Me.Vc4Type1.Name = "Vc4Type1"
        '
        'Vc3Type1
        '
        Me.Vc3Type1.Location = New System.Drawing.Point(154, 144)
        Me.Vc3Type1.Size = New System.Drawing.Size(76, 21)
        Me.Vc3Type1.valrevexDpName = "Tug3Type"
        Me.Vc3Type1.valrevexDpArrayIndex = 6
        Me.Vc3Type1.valrevexGrpIndex = 2
        Me.Vc3Type1.Name = "Vc3Type1"
        '
        'Vc2Type1
        '
        Me.Vc2Type1.Location = New System.Drawing.Point(154, 98)
        Me.Vc2Type1.Size = New System.Drawing.Size(76, 21)
        Me.Vc2Type1.valrevexDpName = "Tug3Type"
        Me.Vc2Type1.valrevexDpArrayIndex = 3
        Me.Vc2Type1.valrevexGrpIndex = 2
        Me.Vc2Type1.Name = "Vc2Type1"
        '
        'Vc1Type1
        '
        Me.Vc1Type1.Location = New System.Drawing.Point(154, 52)
        Me.Vc1Type1.Size = New System.Drawing.Size(76, 21)
        Me.Vc1Type1.valrevexDpName = "Tug3Type"
        Me.Vc1Type1.valrevexGrpIndex = 2
        Me.Vc1Type1.Name = "Vc1Type1"
        '
        'Vc4Bypass1
        '
        Me.Vc4Bypass1.Location = New System.Drawing.Point(388, 52)
        Me.Vc4Bypass1.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Bypass1.valrevexDpName = "VC4Bypass"
        Me.Vc4Bypass1.valrevexGrpIndex = 2
        Me.Vc4Bypass1.Name = "Vc4Bypass1"
        '
        'Vc4Bypass2
        '
        Me.Vc4Bypass2.Location = New System.Drawing.Point(388, 98)
        Me.Vc4Bypass2.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Bypass2.valrevexDpName = "VC4Bypass"
        Me.Vc4Bypass2.valrevexDpArrayIndex = 1
        Me.Vc4Bypass2.valrevexGrpIndex = 2
        Me.Vc4Bypass2.Name = "Vc4Bypass2"
        '
        'Vc4Bypass3
        '
        Me.Vc4Bypass3.Location = New System.Drawing.Point(388, 144)
        Me.Vc4Bypass3.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Bypass3.valrevexDpName = "VC4Bypass"
        Me.Vc4Bypass3.valrevexDpArrayIndex = 2
        Me.Vc4Bypass3.valrevexGrpIndex = 2
        Me.Vc4Bypass3.Name = "Vc4Bypass3"
        '
        'Vc4Bypass4
        '
        Me.Vc4Bypass4.Location = New System.Drawing.Point(388, 190)
        Me.Vc4Bypass4.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Bypass4.valrevexDpName = "VC4Bypass"
        Me.Vc4Bypass4.valrevexDpArrayIndex = 3
        Me.Vc4Bypass4.valrevexGrpIndex = 2
        Me.Vc4Bypass4.Name = "Vc4Bypass4"
        '
        'lblVc4Tug1
        '
        Me.lblVc4Tug1.Location = New System.Drawing.Point(154, 176)
        Me.lblVc4Tug1.Size = New System.Drawing.Size(76, 14)
        Me.lblVc4Tug1.Text = "TUG-3 #1"
        Me.lblVc4Tug1.Name = "lblVc4Tug1"
        '
        'lblVc3Tug1
        '
        Me.lblVc3Tug1.Location = New System.Drawing.Point(154, 130)
        Me.lblVc3Tug1.Size = New System.Drawing.Size(76, 14)
        Me.lblVc3Tug1.Text = "TUG-3 #1"
        Me.lblVc3Tug1.Name = "lblVc3Tug1"
        '
        'lblVc2Tug1
        '
        Me.lblVc2Tug1.Location = New System.Drawing.Point(154, 84)
        Me.lblVc2Tug1.Size = New System.Drawing.Size(76, 14)
        Me.lblVc2Tug1.Text = "TUG-3 #1"
        Me.lblVc2Tug1.Name = "lblVc2Tug1"
        '
        'lblVc1Tug1
        '
        Me.lblVc1Tug1.Location = New System.Drawing.Point(154, 38)
        Me.lblVc1Tug1.Size = New System.Drawing.Size(76, 14)
        Me.lblVc1Tug1.Text = "TUG-3 #1"
        Me.lblVc1Tug1.Name = "lblVc1Tug1"
        '
        'lblVc4Tug3
        '
        Me.lblVc4Tug3.Location = New System.Drawing.Point(310, 176)
        Me.lblVc4Tug3.Size = New System.Drawing.Size(76, 14)
        Me.lblVc4Tug3.Text = "TUG-3 #3"
        Me.lblVc4Tug3.Name = "lblVc4Tug3"
        '
        'lblVc4Tug2
        '
        Me.lblVc4Tug2.Location = New System.Drawing.Point(232, 176)
        Me.lblVc4Tug2.Size = New System.Drawing.Size(76, 14)
        Me.lblVc4Tug2.Text = "TUG-3 #2"
        Me.lblVc4Tug2.Name = "lblVc4Tug2"
        '
        'lblVc3Tug3
        '
        Me.lblVc3Tug3.Location = New System.Drawing.Point(310, 130)
        Me.lblVc3Tug3.Size = New System.Drawing.Size(76, 14)
        Me.lblVc3Tug3.Text = "TUG-3 #3"
        Me.lblVc3Tug3.Name = "lblVc3Tug3"
        '
        'lblVc3Tug2
        '
        Me.lblVc3Tug2.Location = New System.Drawing.Point(232, 130)
        Me.lblVc3Tug2.Size = New System.Drawing.Size(76, 14)
        Me.lblVc3Tug2.Text = "TUG-3 #2"
        Me.lblVc3Tug2.Name = "lblVc3Tug2"
        '
        'lblVc2Tug3
        '
        Me.lblVc2Tug3.Location = New System.Drawing.Point(310, 84)
        Me.lblVc2Tug3.Size = New System.Drawing.Size(76, 14)
        Me.lblVc2Tug3.Text = "TUG-3 #3"
        Me.lblVc2Tug3.Name = "lblVc2Tug3"
        '
        'lblVc2Tug2
        '
        Me.lblVc2Tug2.Location = New System.Drawing.Point(232, 84)
        Me.lblVc2Tug2.Size = New System.Drawing.Size(76, 14)
        Me.lblVc2Tug2.Text = "TUG-3 #2"
        Me.lblVc2Tug2.Name = "lblVc2Tug2"
        '
        'lblVc1Tug3
        '
        Me.lblVc1Tug3.Location = New System.Drawing.Point(310, 38)
        Me.lblVc1Tug3.Size = New System.Drawing.Size(76, 14)
        Me.lblVc1Tug3.Text = "TUG-3 #3"
        Me.lblVc1Tug3.Name = "lblVc1Tug3"
        '
        'lblVc1Tug2
        '
        Me.lblVc1Tug2.Location = New System.Drawing.Point(232, 38)
        Me.lblVc1Tug2.Size = New System.Drawing.Size(76, 14)
        Me.lblVc1Tug2.Text = "TUG-3 #2"
        Me.lblVc1Tug2.Name = "lblVc1Tug2"
        '
        'lblSts4Stat
        '
        Me.lblSts4Stat.Location = New System.Drawing.Point(8, 190)
        Me.lblSts4Stat.Size = New System.Drawing.Size(62, 20)
        Me.lblSts4Stat.Text = "VC-4 #4"
        Me.lblSts4Stat.Name = "lblSts4Stat"
        '
        'lblSts3Stat
        '
        Me.lblSts3Stat.Location = New System.Drawing.Point(8, 144)
        Me.lblSts3Stat.Size = New System.Drawing.Size(62, 20)
        Me.lblSts3Stat.Text = "VC-4 #3"
        Me.lblSts3Stat.Name = "lblSts3Stat"
        '
        'lblSts2Stat
        '
        Me.lblSts2Stat.Location = New System.Drawing.Point(8, 98)
        Me.lblSts2Stat.Size = New System.Drawing.Size(62, 20)
        Me.lblSts2Stat.Text = "VC-4 #2"
        Me.lblSts2Stat.Name = "lblSts2Stat"
        '
        'lblSts1Stat
        '
        Me.lblSts1Stat.Location = New System.Drawing.Point(8, 52)
        Me.lblSts1Stat.Size = New System.Drawing.Size(62, 20)
        Me.lblSts1Stat.Text = "VC-4 #1"
        Me.lblSts1Stat.Name = "lblSts1Stat"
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
        'BypassBerThreshold
        '
        Me.BypassBerThreshold.BackColor = System.Drawing.SystemColors.Window
        Me.BypassBerThreshold.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.BypassBerThreshold.Location = New System.Drawing.Point(152, 471)
        Me.BypassBerThreshold.Size = New System.Drawing.Size(96, 21)
        Me.BypassBerThreshold.TabIndex = 312
        Me.BypassBerThreshold.valrevexDpName = "BypassBerThreshold"
        Me.BypassBerThreshold.valrevexGrpIndex = 4
        '
        'lblBypassBerThreshold
        '
        Me.lblBypassBerThreshold.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.lblBypassBerThreshold.Location = New System.Drawing.Point(10, 471)
        Me.lblBypassBerThreshold.Size = New System.Drawing.Size(141, 24)
        Me.lblBypassBerThreshold.TabIndex = 311
        Me.lblBypassBerThreshold.Text = "Bypass BER Threshold"
        '
        'CbwStatusE
        '
        Me.CbwStatusE.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusE.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusE.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusE.Location = New System.Drawing.Point(459, 21)
        Me.CbwStatusE.Name = "CbwStatusE"
        Me.CbwStatusE.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusE.TabIndex = 172
        Me.CbwStatusE.Text = "-"
        Me.CbwStatusE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusE.valrevexDisableBackColor = False
        Me.CbwStatusE.valrevexDisableText = False
        Me.CbwStatusE.valrevexDpName = "CbwStatusE"
        Me.CbwStatusE.valrevexGrpIndex = 6
        '
        'CbwStatusD
        '
        Me.CbwStatusD.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusD.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusD.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusD.Location = New System.Drawing.Point(364, 21)
        Me.CbwStatusD.Name = "CbwStatusD"
        Me.CbwStatusD.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusD.TabIndex = 171
        Me.CbwStatusD.Text = "-"
        Me.CbwStatusD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusD.valrevexDisableBackColor = False
        Me.CbwStatusD.valrevexDisableText = False
        Me.CbwStatusD.valrevexDpName = "CbwStatusD"
        Me.CbwStatusD.valrevexGrpIndex = 6
        '
        'CbwStatusC
        '
        Me.CbwStatusC.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusC.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusC.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusC.Location = New System.Drawing.Point(269, 21)
        Me.CbwStatusC.Name = "CbwStatusC"
        Me.CbwStatusC.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusC.TabIndex = 170
        Me.CbwStatusC.Text = "-"
        Me.CbwStatusC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusC.valrevexDisableBackColor = False
        Me.CbwStatusC.valrevexDisableText = False
        Me.CbwStatusC.valrevexDpName = "CbwStatusC"
        Me.CbwStatusC.valrevexGrpIndex = 6
        '
        'lblBkplaneMode
        '
        Me.lblBkplaneMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkplaneMode.Location = New System.Drawing.Point(8, 66)
        Me.lblBkplaneMode.Size = New System.Drawing.Size(110, 21)
        Me.lblBkplaneMode.TabIndex = 61
        Me.lblBkplaneMode.Text = "Backplane Mode"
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
        Me.BackplaneMode.Location = New System.Drawing.Point(122, 66)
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
        Me.lblCompSsm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompSsm.Location = New System.Drawing.Point(8, 90)
        Me.lblCompSsm.Size = New System.Drawing.Size(110, 21)
        Me.lblCompSsm.TabIndex = 58
        Me.lblCompSsm.Text = "Companion SSM"
        '
        'CompSsm
        '
        Me.CompSsm.BackColor = System.Drawing.SystemColors.Control
        Me.CompSsm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompSsm.Location = New System.Drawing.Point(122, 90)
        Me.CompSsm.Size = New System.Drawing.Size(140, 21)
        Me.CompSsm.TabIndex = 59
        Me.CompSsm.Text = "-"
        Me.CompSsm.valrevexDpName = "CompSsm"
        Me.CompSsm.valrevexGrpIndex = 1
        '
        'BackplaneMode2
        '
        Me.BackplaneMode2.Location = New System.Drawing.Point(8, 186)
        Me.BackplaneMode2.Size = New System.Drawing.Size(136, 21)
        Me.BackplaneMode2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BackplaneMode2.Text = "-"
        Me.BackplaneMode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BackplaneMode2.valrevexDpName = "BackplaneMode"
        Me.BackplaneMode2.valrevexGrpIndex = 1
        Me.BackplaneMode2.Name = "BackplaneMode2"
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
        Me.RestoreTime.Location = New System.Drawing.Point(122, 42)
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
        Me.lblRestoreTime.Location = New System.Drawing.Point(8, 42)
        Me.lblRestoreTime.Name = "lblRestoreTime"
        Me.lblRestoreTime.Size = New System.Drawing.Size(110, 21)
        Me.lblRestoreTime.TabIndex = 29
        Me.lblRestoreTime.Text = "Restore Time"
        Me.lblRestoreTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRestoreTime.valrevexDpName = "RestoreTime"
        Me.lblRestoreTime.valrevexGrpIndex = 1
        '
        'ColumnTus
        '
        Me.ColumnTus.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnTus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnTus.ItemHeight = 15
        Me.ColumnTus.Location = New System.Drawing.Point(14, 44)
        Me.ColumnTus.Name = "ColumnTus"
        Me.ColumnTus.NumberOfRows = 21
        Me.ColumnTus.Prefix = ""
        Me.ColumnTus.Size = New System.Drawing.Size(24, 316)
        Me.ColumnTus.TabIndex = 644
        '
        'lblTu
        '
        Me.lblTu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTu.Location = New System.Drawing.Point(12, 28)
        Me.lblTu.Name = "lblTu"
        Me.lblTu.Size = New System.Drawing.Size(24, 16)
        Me.lblTu.TabIndex = 643
        Me.lblTu.Text = "TU-1"
        Me.lblTu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TuType
        '
        Me.TuType.BlockMode = False
        Me.TuType.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuType.ColumnHeight = 0
        Me.TuType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuType.ItemHeight = 15
        Me.TuType.Location = New System.Drawing.Point(295, 44)
        Me.TuType.Name = "TuType"
        Me.TuType.NumberOfRows = 21
        Me.TuType.ParentInfo = Nothing
        Me.TuType.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuType.Size = New System.Drawing.Size(90, 316)
        Me.TuType.TabIndex = 633
        Me.TuType.valrevexAppendRowNum = True
        Me.TuType.valrevexDpName = "TuType"
        Me.TuType.valrevexGrpIndex = 3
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
        Me.TuTest.Location = New System.Drawing.Point(246, 44)
        Me.TuTest.Name = "TuTest"
        Me.TuTest.NumberOfRows = 21
        Me.TuTest.ParentInfo = Nothing
        Me.TuTest.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuTest.Size = New System.Drawing.Size(48, 316)
        Me.TuTest.TabIndex = 632
        Me.TuTest.valrevexAppendRowNum = True
        Me.TuTest.valrevexDpName = "TuTest"
        Me.TuTest.valrevexGrpIndex = 3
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
        Me.TuRdi.Location = New System.Drawing.Point(209, 44)
        Me.TuRdi.Name = "TuRdi"
        Me.TuRdi.NumberOfRows = 21
        Me.TuRdi.ParentInfo = Nothing
        Me.TuRdi.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuRdi.Size = New System.Drawing.Size(36, 316)
        Me.TuRdi.TabIndex = 631
        Me.TuRdi.valrevexAppendRowNum = True
        Me.TuRdi.valrevexDpName = "TuRdi"
        Me.TuRdi.valrevexGrpIndex = 3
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
        Me.TuOnline.Location = New System.Drawing.Point(138, 44)
        Me.TuOnline.Name = "TuOnline"
        Me.TuOnline.NumberOfRows = 21
        Me.TuOnline.ParentInfo = Nothing
        Me.TuOnline.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuOnline.Size = New System.Drawing.Size(70, 316)
        Me.TuOnline.TabIndex = 630
        Me.TuOnline.valrevexAppendRowNum = True
        Me.TuOnline.valrevexDpName = "TuOnline"
        Me.TuOnline.valrevexGrpIndex = 3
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
        Me.TuStatus.Size = New System.Drawing.Size(98, 316)
        Me.TuStatus.TabIndex = 629
        Me.TuStatus.valrevexAppendRowNum = True
        Me.TuStatus.valrevexDpName = "TuStatus"
        Me.TuStatus.valrevexGrpIndex = 3
        Me.TuStatus.valrevexPortIndex = 0
        Me.TuStatus.valrevexRowNumPrefix = "TU#"
        '
        'lblTuType
        '
        Me.lblTuType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuType.Location = New System.Drawing.Point(295, 28)
        Me.lblTuType.Name = "lblTuType"
        Me.lblTuType.Size = New System.Drawing.Size(89, 16)
        Me.lblTuType.TabIndex = 640
        Me.lblTuType.Text = "Unit"
        Me.lblTuType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuType.valrevexDpName = "TuType"
        Me.lblTuType.valrevexGrpIndex = 3
        '
        'lblTuTest
        '
        Me.lblTuTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuTest.Location = New System.Drawing.Point(246, 28)
        Me.lblTuTest.Name = "lblTuTest"
        Me.lblTuTest.Size = New System.Drawing.Size(48, 16)
        Me.lblTuTest.TabIndex = 639
        Me.lblTuTest.Text = "Test"
        Me.lblTuTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTest.valrevexDpName = "TuTest"
        Me.lblTuTest.valrevexGrpIndex = 3
        '
        'lblTuRdi
        '
        Me.lblTuRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuRdi.Location = New System.Drawing.Point(209, 28)
        Me.lblTuRdi.Name = "lblTuRdi"
        Me.lblTuRdi.Size = New System.Drawing.Size(36, 16)
        Me.lblTuRdi.TabIndex = 638
        Me.lblTuRdi.Text = "RDI"
        Me.lblTuRdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuRdi.valrevexDpName = "TuRdi"
        Me.lblTuRdi.valrevexGrpIndex = 3
        '
        'lblTuOnline
        '
        Me.lblTuOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuOnline.Location = New System.Drawing.Point(138, 28)
        Me.lblTuOnline.Name = "lblTuOnline"
        Me.lblTuOnline.Size = New System.Drawing.Size(70, 16)
        Me.lblTuOnline.TabIndex = 637
        Me.lblTuOnline.Text = "On-Line"
        Me.lblTuOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuOnline.valrevexDpName = "TuOnline"
        Me.lblTuOnline.valrevexGrpIndex = 3
        '
        'lblTuStatus
        '
        Me.lblTuStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuStatus.Location = New System.Drawing.Point(37, 28)
        Me.lblTuStatus.Name = "lblTuStatus"
        Me.lblTuStatus.Size = New System.Drawing.Size(100, 16)
        Me.lblTuStatus.TabIndex = 636
        Me.lblTuStatus.Text = "Status"
        Me.lblTuStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuStatus.valrevexDpName = "TuStatus"
        Me.lblTuStatus.valrevexGrpIndex = 3
        '
        'TuTifPort
        '
        Me.TuTifPort.BlockMode = False
        Me.TuTifPort.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuTifPort.ColumnHeight = 0
        Me.TuTifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTifPort.ItemHeight = 15
        Me.TuTifPort.Location = New System.Drawing.Point(386, 44)
        Me.TuTifPort.Name = "TuTifPort"
        Me.TuTifPort.NumberOfRows = 21
        Me.TuTifPort.ParentInfo = Nothing
        Me.TuTifPort.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuTifPort.Size = New System.Drawing.Size(47, 316)
        Me.TuTifPort.TabIndex = 635
        Me.TuTifPort.valrevexAppendRowNum = True
        Me.TuTifPort.valrevexDpName = "TuTifPort"
        Me.TuTifPort.valrevexGrpIndex = 3
        Me.TuTifPort.valrevexPortIndex = 0
        Me.TuTifPort.valrevexRowNumPrefix = "TU#"
        '
        'TuTifPortSlot
        '
        Me.TuTifPortSlot.BlockMode = False
        Me.TuTifPortSlot.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuTifPortSlot.ColumnHeight = 0
        Me.TuTifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTifPortSlot.ItemHeight = 15
        Me.TuTifPortSlot.Location = New System.Drawing.Point(434, 44)
        Me.TuTifPortSlot.Name = "TuTifPortSlot"
        Me.TuTifPortSlot.NumberOfRows = 21
        Me.TuTifPortSlot.ParentInfo = Nothing
        Me.TuTifPortSlot.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuTifPortSlot.Size = New System.Drawing.Size(49, 316)
        Me.TuTifPortSlot.TabIndex = 634
        Me.TuTifPortSlot.valrevexAppendRowNum = True
        Me.TuTifPortSlot.valrevexDpName = "TuTifPortSlot"
        Me.TuTifPortSlot.valrevexGrpIndex = 3
        Me.TuTifPortSlot.valrevexPortIndex = 0
        Me.TuTifPortSlot.valrevexRowNumPrefix = "TU#"
        '
        'lblTuTifPortSlot
        '
        Me.lblTuTifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuTifPortSlot.Location = New System.Drawing.Point(434, 28)
        Me.lblTuTifPortSlot.Name = "lblTuTifPortSlot"
        Me.lblTuTifPortSlot.Size = New System.Drawing.Size(49, 16)
        Me.lblTuTifPortSlot.TabIndex = 642
        Me.lblTuTifPortSlot.Text = "Slot"
        Me.lblTuTifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTifPortSlot.valrevexDpName = "TuTifPortSlot"
        Me.lblTuTifPortSlot.valrevexGrpIndex = 3
        '
        'lblTuTifPort
        '
        Me.lblTuTifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuTifPort.Location = New System.Drawing.Point(385, 28)
        Me.lblTuTifPort.Name = "lblTuTifPort"
        Me.lblTuTifPort.Size = New System.Drawing.Size(48, 16)
        Me.lblTuTifPort.TabIndex = 641
        Me.lblTuTifPort.Text = "TIFport"
        Me.lblTuTifPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTifPort.valrevexDpName = "TuTifPort"
        Me.lblTuTifPort.valrevexGrpIndex = 3
        '
        'SsmCbwRcv
        '
        Me.SsmCbwRcv.BackColor = System.Drawing.SystemColors.Control
        Me.SsmCbwRcv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmCbwRcv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmCbwRcv.ForeColor = System.Drawing.Color.Black
        Me.SsmCbwRcv.Location = New System.Drawing.Point(158, 114)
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
        Me.lblSsmCbwRcv.Location = New System.Drawing.Point(8, 114)
        Me.lblSsmCbwRcv.Name = "lblSsmCbwRcv"
        Me.lblSsmCbwRcv.Size = New System.Drawing.Size(146, 21)
        Me.lblSsmCbwRcv.TabIndex = 85
        Me.lblSsmCbwRcv.Text = "CBW Receive SSM"
        Me.lblSsmCbwRcv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmCbwRcv.valrevexDpName = "SsmCbwRcv"
        Me.lblSsmCbwRcv.valrevexGrpIndex = 1
        '
        'tabConfig
        '
        Me.tabConfig.Controls.Add(Me.BackupTabs)
        Me.tabConfig.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tabConfig.Location = New System.Drawing.Point(4, 22)
        Me.tabConfig.Name = "tabConfig"
        Me.tabConfig.Size = New System.Drawing.Size(634, 534)
        Me.tabConfig.TabIndex = 8
        Me.tabConfig.Text = "Config"
        Me.tabConfig.UseVisualStyleBackColor = True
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
        Me.tabSTS1Backup.Controls.Add(Me.grpSTSB)
        Me.tabSTS1Backup.BackColor = System.Drawing.Color.Thistle
        Me.tabSTS1Backup.Location = New System.Drawing.Point(4, 4)
        Me.tabSTS1Backup.Size = New System.Drawing.Size(592, 507)
        Me.tabSTS1Backup.TabIndex = 0
        Me.tabSTS1Backup.Text = "VC-4"
        Me.tabSTS1Backup.UseVisualStyleBackColor = True
        '
        'TabTsiBackup
        '
        Me.TabTsiBackup.Controls.Add(Me.lblCbwEB)
        Me.TabTsiBackup.Controls.Add(Me.lblCbwDB)
        Me.TabTsiBackup.Controls.Add(Me.lblCbwCB)
        Me.TabTsiBackup.Controls.Add(Me.TsiBackup)
        Me.TabTsiBackup.Controls.Add(Me.lblPortXB)
        Me.TabTsiBackup.Controls.Add(Me.lblCbwBB)
        Me.TabTsiBackup.Controls.Add(Me.lblCbwAB)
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
        Me.TabJifportBackup.Controls.Add(Me.grpJIFportB)
        Me.TabJifportBackup.BackColor = System.Drawing.Color.Thistle
        Me.TabJifportBackup.Location = New System.Drawing.Point(4, 4)
        Me.TabJifportBackup.Size = New System.Drawing.Size(592, 507)
        Me.TabJifportBackup.TabIndex = 2
        Me.TabJifportBackup.Text = "TIFports"
        Me.TabJifportBackup.UseVisualStyleBackColor = True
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
        Me.ActiveConfig.Location = New System.Drawing.Point(122, 138)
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
        Me.lblActiveConfig.Location = New System.Drawing.Point(8, 138)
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
        Me.AllowConfigTwo.Location = New System.Drawing.Point(8, 114)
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
        Me.ActiveConfigR.Location = New System.Drawing.Point(8, 162)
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
        'Vc4TypeB3
        '
        Me.Vc4TypeB3.Location = New System.Drawing.Point(228, 190)
        Me.Vc4TypeB3.Size = New System.Drawing.Size(76, 21)
        Me.Vc4TypeB3.valrevexDpName = "Tug3Type"
        Me.Vc4TypeB3.valrevexDpArrayIndex = 11
        Me.Vc4TypeB3.valrevexGrpIndex = 8
        Me.Vc4TypeB3.Name = "Vc4TypeB3"
        '
        'Vc4TypeB2
        '
        Me.Vc4TypeB2.Location = New System.Drawing.Point(150, 190)
        Me.Vc4TypeB2.Size = New System.Drawing.Size(76, 21)
        Me.Vc4TypeB2.valrevexDpName = "Tug3Type"
        Me.Vc4TypeB2.valrevexDpArrayIndex = 10
        Me.Vc4TypeB2.valrevexGrpIndex = 8
        Me.Vc4TypeB2.Name = "Vc4TypeB2"
        '
        'Vc3TypeB3
        '
        Me.Vc3TypeB3.Location = New System.Drawing.Point(228, 144)
        Me.Vc3TypeB3.Size = New System.Drawing.Size(76, 21)
        Me.Vc3TypeB3.valrevexDpName = "Tug3Type"
        Me.Vc3TypeB3.valrevexDpArrayIndex = 8
        Me.Vc3TypeB3.valrevexGrpIndex = 8
        Me.Vc3TypeB3.Name = "Vc3TypeB3"
        '
        'Vc3TypeB2
        '
        Me.Vc3TypeB2.Location = New System.Drawing.Point(150, 144)
        Me.Vc3TypeB2.Size = New System.Drawing.Size(76, 21)
        Me.Vc3TypeB2.valrevexDpName = "Tug3Type"
        Me.Vc3TypeB2.valrevexDpArrayIndex = 7
        Me.Vc3TypeB2.valrevexGrpIndex = 8
        Me.Vc3TypeB2.Name = "Vc3TypeB2"
        '
        'Vc2TypeB3
        '
        Me.Vc2TypeB3.Location = New System.Drawing.Point(228, 98)
        Me.Vc2TypeB3.Size = New System.Drawing.Size(76, 21)
        Me.Vc2TypeB3.valrevexDpName = "Tug3Type"
        Me.Vc2TypeB3.valrevexDpArrayIndex = 5
        Me.Vc2TypeB3.valrevexGrpIndex = 8
        Me.Vc2TypeB3.Name = "Vc2TypeB3"
        '
        'Vc2TypeB2
        '
        Me.Vc2TypeB2.Location = New System.Drawing.Point(150, 98)
        Me.Vc2TypeB2.Size = New System.Drawing.Size(76, 21)
        Me.Vc2TypeB2.valrevexDpName = "Tug3Type"
        Me.Vc2TypeB2.valrevexDpArrayIndex = 4
        Me.Vc2TypeB2.valrevexGrpIndex = 8
        Me.Vc2TypeB2.Name = "Vc2TypeB2"
        '
        'Vc1TypeB3
        '
        Me.Vc1TypeB3.Location = New System.Drawing.Point(228, 52)
        Me.Vc1TypeB3.Size = New System.Drawing.Size(76, 21)
        Me.Vc1TypeB3.valrevexDpName = "Tug3Type"
        Me.Vc1TypeB3.valrevexDpArrayIndex = 2
        Me.Vc1TypeB3.valrevexGrpIndex = 8
        Me.Vc1TypeB3.Name = "Vc1TypeB3"
        '
        'Vc1TypeB2
        '
        Me.Vc1TypeB2.Location = New System.Drawing.Point(150, 52)
        Me.Vc1TypeB2.Size = New System.Drawing.Size(76, 21)
        Me.Vc1TypeB2.valrevexDpName = "Tug3Type"
        Me.Vc1TypeB2.valrevexDpArrayIndex = 1
        Me.Vc1TypeB2.valrevexGrpIndex = 8
        Me.Vc1TypeB2.Name = "Vc1TypeB2"
        '
        'Vc4TypeB1
        '
        Me.Vc4TypeB1.Location = New System.Drawing.Point(72, 190)
        Me.Vc4TypeB1.Size = New System.Drawing.Size(76, 21)
        Me.Vc4TypeB1.valrevexDpName = "Tug3Type"
        Me.Vc4TypeB1.valrevexDpArrayIndex = 9
        Me.Vc4TypeB1.valrevexGrpIndex = 8
        Me.Vc4TypeB1.Name = "Vc4TypeB1"
        '
        'Vc3TypeB1
        '
        Me.Vc3TypeB1.Location = New System.Drawing.Point(72, 144)
        Me.Vc3TypeB1.Size = New System.Drawing.Size(76, 21)
        Me.Vc3TypeB1.valrevexDpName = "Tug3Type"
        Me.Vc3TypeB1.valrevexDpArrayIndex = 6
        Me.Vc3TypeB1.valrevexGrpIndex = 8
        Me.Vc3TypeB1.Name = "Vc3TypeB1"
        '
        'Vc2TypeB1
        '
        Me.Vc2TypeB1.Location = New System.Drawing.Point(72, 98)
        Me.Vc2TypeB1.Size = New System.Drawing.Size(76, 21)
        Me.Vc2TypeB1.valrevexDpName = "Tug3Type"
        Me.Vc2TypeB1.valrevexDpArrayIndex = 3
        Me.Vc2TypeB1.valrevexGrpIndex = 8
        Me.Vc2TypeB1.Name = "Vc2TypeB1"
        '
        'Vc1TypeB1
        '
        Me.Vc1TypeB1.Location = New System.Drawing.Point(72, 52)
        Me.Vc1TypeB1.Size = New System.Drawing.Size(76, 21)
        Me.Vc1TypeB1.valrevexDpName = "Tug3Type"
        Me.Vc1TypeB1.valrevexGrpIndex = 8
        Me.Vc1TypeB1.Name = "Vc1TypeB1"
        '
        'Vc4BypassB1
        '
        Me.Vc4BypassB1.Location = New System.Drawing.Point(306, 52)
        Me.Vc4BypassB1.Size = New System.Drawing.Size(76, 21)
        Me.Vc4BypassB1.valrevexDpName = "VC4Bypass"
        Me.Vc4BypassB1.valrevexGrpIndex = 8
        Me.Vc4BypassB1.Name = "Vc4BypassB1"
        '
        'Vc4BypassB2
        '
        Me.Vc4BypassB2.Location = New System.Drawing.Point(306, 98)
        Me.Vc4BypassB2.Size = New System.Drawing.Size(76, 21)
        Me.Vc4BypassB2.valrevexDpName = "VC4Bypass"
        Me.Vc4BypassB2.valrevexDpArrayIndex = 1
        Me.Vc4BypassB2.valrevexGrpIndex = 8
        Me.Vc4BypassB2.Name = "Vc4BypassB2"
        '
        'Vc4BypassB3
        '
        Me.Vc4BypassB3.Location = New System.Drawing.Point(306, 144)
        Me.Vc4BypassB3.Size = New System.Drawing.Size(76, 21)
        Me.Vc4BypassB3.valrevexDpName = "VC4Bypass"
        Me.Vc4BypassB3.valrevexDpArrayIndex = 2
        Me.Vc4BypassB3.valrevexGrpIndex = 8
        Me.Vc4BypassB3.Name = "Vc4BypassB3"
        '
        'Vc4BypassB4
        '
        Me.Vc4BypassB4.Location = New System.Drawing.Point(306, 190)
        Me.Vc4BypassB4.Size = New System.Drawing.Size(76, 21)
        Me.Vc4BypassB4.valrevexDpName = "VC4Bypass"
        Me.Vc4BypassB4.valrevexDpArrayIndex = 3
        Me.Vc4BypassB4.valrevexGrpIndex = 8
        Me.Vc4BypassB4.Name = "Vc4BypassB4"
        '
        'bar3
        '
        Me.bar3.Location = New System.Drawing.Point(8, 170)
        Me.bar3.Size = New System.Drawing.Size(604, 2)
        Me.bar3.Text = ""
        Me.bar3.Name = "bar3"
        '
        'bar2
        '
        Me.bar2.Location = New System.Drawing.Point(8, 124)
        Me.bar2.Size = New System.Drawing.Size(604, 2)
        Me.bar2.Text = ""
        Me.bar2.Name = "bar2"
        '
        'bar1
        '
        Me.bar1.Location = New System.Drawing.Point(8, 78)
        Me.bar1.Size = New System.Drawing.Size(604, 2)
        Me.bar1.Text = ""
        Me.bar1.Name = "bar1"
        '
        'NMSMain
        '
        Me.NMSMain.Location = New System.Drawing.Point(174, 437)
        Me.NMSMain.Name = "NMSMain"
        Me.NMSMain.Size = New System.Drawing.Size(266, 55)
        Me.NMSMain.TabIndex = 174
        Me.NMSMain.valrevexCheckboxBackColor = System.Drawing.SystemColors.Control
        Me.NMSMain.valrevexDpName = "NmsMode"
        Me.NMSMain.valrevexGrpIndex = 2
        Me.NMSMain.valrevexUnitType = valrevexStm4Nms.NmsUnitType.STM4
        '
        'TsiMain
        '
        Me.TsiMain.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TsiMain.Location = New System.Drawing.Point(19, 43)
        Me.TsiMain.Name = "TsiMain"
        Me.TsiMain.valrevexDpName = "PortX"
        Me.TsiMain.valrevexGrpIndex = 7
        Me.TsiMain.Size = New System.Drawing.Size(538, 368)
        Me.TsiMain.TabIndex = 173
        '
        'TifportRate3
        '
        Me.TifportRate3.BackColor = System.Drawing.SystemColors.Window
        Me.TifportRate3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TifportRate3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TifportRate3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TifportRate3.ForeColor = System.Drawing.Color.Black
        Me.TifportRate3.FormatToType = valrevexComboBox.FormatType.None
        Me.TifportRate3.ItemHeight = 13
        Me.TifportRate3.Location = New System.Drawing.Point(374, 68)
        Me.TifportRate3.Name = "TifportRate3"
        Me.TifportRate3.Size = New System.Drawing.Size(59, 21)
        Me.TifportRate3.TabIndex = 49
        Me.TifportRate3.valrevexDisableText = False
        Me.TifportRate3.valrevexDpAdditionalValue = Nothing
        Me.TifportRate3.valrevexDpArrayIndex = 2
        Me.TifportRate3.valrevexDpMax = 0
        Me.TifportRate3.valrevexDpMin = 0
        Me.TifportRate3.valrevexDpName = "TuTifportRate"
        Me.TifportRate3.valrevexGrpIndex = 2
        '
        'TifportRate2
        '
        Me.TifportRate2.BackColor = System.Drawing.SystemColors.Window
        Me.TifportRate2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TifportRate2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TifportRate2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TifportRate2.ForeColor = System.Drawing.Color.Black
        Me.TifportRate2.FormatToType = valrevexComboBox.FormatType.None
        Me.TifportRate2.ItemHeight = 13
        Me.TifportRate2.Location = New System.Drawing.Point(374, 43)
        Me.TifportRate2.Name = "TifportRate2"
        Me.TifportRate2.Size = New System.Drawing.Size(59, 21)
        Me.TifportRate2.TabIndex = 48
        Me.TifportRate2.valrevexDisableText = False
        Me.TifportRate2.valrevexDpAdditionalValue = Nothing
        Me.TifportRate2.valrevexDpArrayIndex = 1
        Me.TifportRate2.valrevexDpMax = 0
        Me.TifportRate2.valrevexDpMin = 0
        Me.TifportRate2.valrevexDpName = "TuTifportRate"
        Me.TifportRate2.valrevexGrpIndex = 2
        '
        'TifportRate1
        '
        Me.TifportRate1.BackColor = System.Drawing.SystemColors.Window
        Me.TifportRate1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TifportRate1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TifportRate1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TifportRate1.ForeColor = System.Drawing.Color.Black
        Me.TifportRate1.FormatToType = valrevexComboBox.FormatType.None
        Me.TifportRate1.ItemHeight = 13
        Me.TifportRate1.Location = New System.Drawing.Point(374, 18)
        Me.TifportRate1.Name = "TifportRate1"
        Me.TifportRate1.Size = New System.Drawing.Size(59, 21)
        Me.TifportRate1.TabIndex = 47
        Me.TifportRate1.valrevexDisableText = False
        Me.TifportRate1.valrevexDpAdditionalValue = Nothing
        Me.TifportRate1.valrevexDpMax = 0
        Me.TifportRate1.valrevexDpMin = 0
        Me.TifportRate1.valrevexDpName = "TuTifportRate"
        Me.TifportRate1.valrevexGrpIndex = 2
        '
        'TIFportMain
        '
        Me.TIFportMain.Location = New System.Drawing.Point(8, 18)
        Me.TIFportMain.Name = "TIFportMain"
        Me.TIFportMain.Size = New System.Drawing.Size(360, 255)
        Me.TIFportMain.TabIndex = 2
        Me.TIFportMain.valrevexConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.VC12
        Me.TIFportMain.valrevexDpName = "TuAssign"
        Me.TIFportMain.valrevexGrpIndex = 2
        Me.TIFportMain.valrevexShowNmsTu = False
        Me.TIFportMain.valrevexTifHeader = " Unassigned Port-X TU-1s"
        Me.TIFportMain.valrevexTifPortMode = 7
        Me.TIFportMain.valrevexUnitType = valrevexTIFport.UnitType.STM4
        Me.TIFportMain.vciuseInitDp = True
        '
        'grpSTSB
        '
        Me.grpSTSB.Controls.Add(Me.Vc4TypeB3)
        Me.grpSTSB.Controls.Add(Me.Vc4TypeB2)
        Me.grpSTSB.Controls.Add(Me.Vc3TypeB3)
        Me.grpSTSB.Controls.Add(Me.Vc3TypeB2)
        Me.grpSTSB.Controls.Add(Me.Vc2TypeB3)
        Me.grpSTSB.Controls.Add(Me.Vc2TypeB2)
        Me.grpSTSB.Controls.Add(Me.Vc1TypeB3)
        Me.grpSTSB.Controls.Add(Me.Vc1TypeB2)
        Me.grpSTSB.Controls.Add(Me.Vc4TypeB1)
        Me.grpSTSB.Controls.Add(Me.Vc3TypeB1)
        Me.grpSTSB.Controls.Add(Me.Vc2TypeB1)
        Me.grpSTSB.Controls.Add(Me.Vc1TypeB1)
        Me.grpSTSB.Controls.Add(Me.Vc4BypassB1)
        Me.grpSTSB.Controls.Add(Me.Vc4BypassB2)
        Me.grpSTSB.Controls.Add(Me.Vc4BypassB3)
        Me.grpSTSB.Controls.Add(Me.Vc4BypassB4)
        Me.grpSTSB.Controls.Add(Me.bar6)
        Me.grpSTSB.Controls.Add(Me.bar5)
        Me.grpSTSB.Controls.Add(Me.bar4)
        Me.grpSTSB.Controls.Add(Me.lblVc4TugB3)
        Me.grpSTSB.Controls.Add(Me.lblVc4TugB2)
        Me.grpSTSB.Controls.Add(Me.lblVc3TugB3)
        Me.grpSTSB.Controls.Add(Me.lblVc3TugB2)
        Me.grpSTSB.Controls.Add(Me.lblVc2TugB3)
        Me.grpSTSB.Controls.Add(Me.lblVc2TugB2)
        Me.grpSTSB.Controls.Add(Me.lblVc1TugB3)
        Me.grpSTSB.Controls.Add(Me.lblVc1TugB2)
        Me.grpSTSB.Controls.Add(Me.lblSts4StatB)
        Me.grpSTSB.Controls.Add(Me.lblSts3StatB)
        Me.grpSTSB.Controls.Add(Me.lblSts2StatB)
        Me.grpSTSB.Controls.Add(Me.lblSts1StatB)
        Me.grpSTSB.Controls.Add(Me.lblVc4TypeB)
        Me.grpSTSB.Controls.Add(Me.lblVc1TugB1)
        Me.grpSTSB.Controls.Add(Me.lblVc2TugB1)
        Me.grpSTSB.Controls.Add(Me.lblVc3TugB1)
        Me.grpSTSB.Controls.Add(Me.lblVc4TugB1)
        Me.grpSTSB.Location = New System.Drawing.Point(8, 8)
        Me.grpSTSB.Size = New System.Drawing.Size(576, 224)
        Me.grpSTSB.Text = "VC-4"
        Me.grpSTSB.Name = "grpSTSB"
        '
        'bar6
        '
        Me.bar6.Location = New System.Drawing.Point(8, 170)
        Me.bar6.Size = New System.Drawing.Size(562, 2)
        Me.bar6.Text = ""
        Me.bar6.Name = "bar6"
        '
        'bar5
        '
        Me.bar5.Location = New System.Drawing.Point(8, 124)
        Me.bar5.Size = New System.Drawing.Size(562, 2)
        Me.bar5.Text = ""
        Me.bar5.Name = "bar5"
        '
        'bar4
        '
        Me.bar4.Location = New System.Drawing.Point(8, 78)
        Me.bar4.Size = New System.Drawing.Size(562, 2)
        Me.bar4.Text = ""
        Me.bar4.Name = "bar4"
        '
        'lblVc4TugB3
        '
        Me.lblVc4TugB3.Location = New System.Drawing.Point(228, 176)
        Me.lblVc4TugB3.Size = New System.Drawing.Size(76, 14)
        Me.lblVc4TugB3.Text = "TUG-3 #3"
        Me.lblVc4TugB3.Name = "lblVc4TugB3"
        '
        'lblVc4TugB2
        '
        Me.lblVc4TugB2.Location = New System.Drawing.Point(150, 176)
        Me.lblVc4TugB2.Size = New System.Drawing.Size(76, 14)
        Me.lblVc4TugB2.Text = "TUG-3 #2"
        Me.lblVc4TugB2.Name = "lblVc4TugB2"
        '
        'lblVc3TugB3
        '
        Me.lblVc3TugB3.Location = New System.Drawing.Point(228, 130)
        Me.lblVc3TugB3.Size = New System.Drawing.Size(76, 14)
        Me.lblVc3TugB3.Text = "TUG-3 #3"
        Me.lblVc3TugB3.Name = "lblVc3TugB3"
        '
        'lblVc3TugB2
        '
        Me.lblVc3TugB2.Location = New System.Drawing.Point(150, 130)
        Me.lblVc3TugB2.Size = New System.Drawing.Size(76, 14)
        Me.lblVc3TugB2.Text = "TUG-3 #2"
        Me.lblVc3TugB2.Name = "lblVc3TugB2"
        '
        'lblVc2TugB3
        '
        Me.lblVc2TugB3.Location = New System.Drawing.Point(228, 84)
        Me.lblVc2TugB3.Size = New System.Drawing.Size(76, 14)
        Me.lblVc2TugB3.Text = "TUG-3 #3"
        Me.lblVc2TugB3.Name = "lblVc2TugB3"
        '
        'lblVc2TugB2
        '
        Me.lblVc2TugB2.Location = New System.Drawing.Point(150, 84)
        Me.lblVc2TugB2.Size = New System.Drawing.Size(76, 14)
        Me.lblVc2TugB2.Text = "TUG-3 #2"
        Me.lblVc2TugB2.Name = "lblVc2TugB2"
        '
        'lblVc1TugB3
        '
        Me.lblVc1TugB3.Location = New System.Drawing.Point(228, 38)
        Me.lblVc1TugB3.Size = New System.Drawing.Size(76, 14)
        Me.lblVc1TugB3.Text = "TUG-3 #3"
        Me.lblVc1TugB3.Name = "lblVc1TugB3"
        '
        'lblVc1TugB2
        '
        Me.lblVc1TugB2.Location = New System.Drawing.Point(150, 38)
        Me.lblVc1TugB2.Size = New System.Drawing.Size(76, 14)
        Me.lblVc1TugB2.Text = "TUG-3 #2"
        Me.lblVc1TugB2.Name = "lblVc1TugB2"
        '
        'lblSts4StatB
        '
        Me.lblSts4StatB.Location = New System.Drawing.Point(8, 190)
        Me.lblSts4StatB.Size = New System.Drawing.Size(62, 20)
        Me.lblSts4StatB.Text = "VC-4 #4"
        Me.lblSts4StatB.Name = "lblSts4StatB"
        '
        'lblSts3StatB
        '
        Me.lblSts3StatB.Location = New System.Drawing.Point(8, 144)
        Me.lblSts3StatB.Size = New System.Drawing.Size(62, 20)
        Me.lblSts3StatB.Text = "VC-4 #3"
        Me.lblSts3StatB.Name = "lblSts3StatB"
        '
        'lblSts2StatB
        '
        Me.lblSts2StatB.Location = New System.Drawing.Point(8, 98)
        Me.lblSts2StatB.Size = New System.Drawing.Size(62, 20)
        Me.lblSts2StatB.Text = "VC-4 #2"
        Me.lblSts2StatB.Name = "lblSts2StatB"
        '
        'lblSts1StatB
        '
        Me.lblSts1StatB.Location = New System.Drawing.Point(8, 52)
        Me.lblSts1StatB.Size = New System.Drawing.Size(62, 20)
        Me.lblSts1StatB.Text = "VC-4 #1"
        Me.lblSts1StatB.Name = "lblSts1StatB"
        '
        'lblVc4TypeB
        '
        Me.lblVc4TypeB.Location = New System.Drawing.Point(72, 18)
        Me.lblVc4TypeB.Size = New System.Drawing.Size(232, 16)
        Me.lblVc4TypeB.Text = "TUG-3 Type"
        Me.lblVc4TypeB.Name = "lblVc4TypeB"
        '
        'lblVc1TugB1
        '
        Me.lblVc1TugB1.Location = New System.Drawing.Point(72, 38)
        Me.lblVc1TugB1.Size = New System.Drawing.Size(76, 14)
        Me.lblVc1TugB1.Text = "TUG-3 #1"
        Me.lblVc1TugB1.Name = "lblVc1TugB1"
        '
        'lblVc2TugB1
        '
        Me.lblVc2TugB1.Location = New System.Drawing.Point(72, 84)
        Me.lblVc2TugB1.Size = New System.Drawing.Size(76, 14)
        Me.lblVc2TugB1.Text = "TUG-3 #1"
        Me.lblVc2TugB1.Name = "lblVc2TugB1"
        '
        'lblVc3TugB1
        '
        Me.lblVc3TugB1.Location = New System.Drawing.Point(72, 130)
        Me.lblVc3TugB1.Size = New System.Drawing.Size(76, 14)
        Me.lblVc3TugB1.Text = "TUG-3 #1"
        Me.lblVc3TugB1.Name = "lblVc3TugB1"
        '
        'lblVc4TugB1
        '
        Me.lblVc4TugB1.Location = New System.Drawing.Point(72, 176)
        Me.lblVc4TugB1.Size = New System.Drawing.Size(76, 14)
        Me.lblVc4TugB1.Text = "TUG-3 #1"
        Me.lblVc4TugB1.Name = "lblVc4TugB1"
        '
        'lblCbwEB
        '
        Me.lblCbwEB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwEB.Location = New System.Drawing.Point(458, 6)
        Me.lblCbwEB.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwEB.TabIndex = 172
        Me.lblCbwEB.Text = "CBW-E"
        '
        'lblCbwDB
        '
        Me.lblCbwDB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwDB.Location = New System.Drawing.Point(362, 6)
        Me.lblCbwDB.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwDB.TabIndex = 171
        Me.lblCbwDB.Text = "CBW-D"
        '
        'lblCbwCB
        '
        Me.lblCbwCB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwCB.Location = New System.Drawing.Point(268, 6)
        Me.lblCbwCB.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwCB.TabIndex = 170
        Me.lblCbwCB.Text = "CBW-C"
        '
        'TsiBackup
        '
        Me.TsiBackup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TsiBackup.Location = New System.Drawing.Point(19, 43)
        Me.TsiBackup.Name = "TsiBackup"
        Me.TsiBackup.Size = New System.Drawing.Size(538, 379)
        Me.TsiBackup.TabIndex = 173
        '
        'lblPortXB
        '
        Me.lblPortXB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortXB.Location = New System.Drawing.Point(18, 6)
        Me.lblPortXB.Size = New System.Drawing.Size(59, 11)
        Me.lblPortXB.TabIndex = 167
        Me.lblPortXB.Text = "Port-X"
        '
        'lblCbwBB
        '
        Me.lblCbwBB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwBB.Location = New System.Drawing.Point(173, 6)
        Me.lblCbwBB.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwBB.TabIndex = 169
        Me.lblCbwBB.Text = "CBW-B"
        '
        'lblCbwAB
        '
        Me.lblCbwAB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwAB.Location = New System.Drawing.Point(78, 6)
        Me.lblCbwAB.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwAB.TabIndex = 168
        Me.lblCbwAB.Text = "CBW-A"
        '
        'grpJIFportB
        '
        Me.grpJIFportB.Controls.Add(Me.TifportRateB3)
        Me.grpJIFportB.Controls.Add(Me.TifportRateB2)
        Me.grpJIFportB.Controls.Add(Me.TifportRateB1)
        Me.grpJIFportB.Controls.Add(Me.TIFportBackup)
        Me.grpJIFportB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpJIFportB.Location = New System.Drawing.Point(8, 16)
        Me.grpJIFportB.Size = New System.Drawing.Size(530, 285)
        Me.grpJIFportB.TabIndex = 176
        Me.grpJIFportB.Text = "TIFport Assignments"
        '
        'TifportRateB3
        '
        Me.TifportRateB3.Location = New System.Drawing.Point(374, 66)
        Me.TifportRateB3.Size = New System.Drawing.Size(140, 20)
        Me.TifportRateB3.valrevexDpName = "TuTifportRate"
        Me.TifportRateB3.valrevexDpArrayIndex = 2
        Me.TifportRateB3.valrevexGrpIndex = 8
        Me.TifportRateB3.Name = "TifportRateB3"
        '
        'TifportRateB2
        '
        Me.TifportRateB2.Location = New System.Drawing.Point(374, 42)
        Me.TifportRateB2.Size = New System.Drawing.Size(140, 20)
        Me.TifportRateB2.valrevexDpName = "TuTifportRate"
        Me.TifportRateB2.valrevexDpArrayIndex = 1
        Me.TifportRateB2.valrevexGrpIndex = 8
        Me.TifportRateB2.Name = "TifportRateB2"
        '
        'TifportRateB1
        '
        Me.TifportRateB1.Location = New System.Drawing.Point(374, 18)
        Me.TifportRateB1.Size = New System.Drawing.Size(140, 20)
        Me.TifportRateB1.valrevexDpName = "TuTifportRate"
        Me.TifportRateB1.valrevexGrpIndex = 8
        Me.TifportRateB1.Name = "TifportRateB1"
        '
        'TIFportBackup
        '
        Me.TIFportBackup.Location = New System.Drawing.Point(8, 18)
        Me.TIFportBackup.Name = "TIFportBackup"
        Me.TIFportBackup.Size = New System.Drawing.Size(360, 255)
        Me.TIFportBackup.TabIndex = 2
        Me.TIFportBackup.valrevexConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.tabTU
        Me.TIFportBackup.valrevexDpName = "TuAssign"
        Me.TIFportBackup.valrevexGrpIndex = 8
        Me.TIFportBackup.valrevexShowNmsTu = False
        Me.TIFportBackup.valrevexTifHeader = " Unassigned Port-X TU-1s"
        Me.TIFportBackup.valrevexTifPortMode = 7
        Me.TIFportBackup.valrevexUnitType = valrevexTIFport.UnitType.STM4
        Me.TIFportBackup.vciuseInitDp = True
        '
        'LoopbackModePoh
        '
        Me.LoopbackModePoh.BackColor = System.Drawing.SystemColors.Control
        Me.LoopbackModePoh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LoopbackModePoh.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackModePoh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackModePoh.ForeColor = System.Drawing.Color.Black
        Me.LoopbackModePoh.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LoopbackModePoh.Location = New System.Drawing.Point(122, 18)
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
        Me.Sts3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts3.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3.ForeColor = System.Drawing.Color.Black
        Me.Sts3.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3.Location = New System.Drawing.Point(82, 139)
        Me.Sts3.Name = "Sts3"
        Me.Sts3.Size = New System.Drawing.Size(94, 19)
        Me.Sts3.TabIndex = 222
        Me.Sts3.Text = "-"
        Me.Sts3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3.valrevexDisableBackColor = False
        Me.Sts3.valrevexDisableText = False
        Me.Sts3.valrevexDpArrayIndex = 2
        Me.Sts3.valrevexDpName = "Vc4Status"
        Me.Sts3.valrevexGrpIndex = 4
        '
        'Sts2
        '
        Me.Sts2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts2.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Sts2.ForeColor = System.Drawing.Color.Black
        Me.Sts2.FormatToType = valrevexLabel.FormatType.None
        Me.Sts2.Location = New System.Drawing.Point(82, 120)
        Me.Sts2.Name = "Sts2"
        Me.Sts2.Size = New System.Drawing.Size(94, 19)
        Me.Sts2.TabIndex = 214
        Me.Sts2.Text = "-"
        Me.Sts2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts2.valrevexDisableBackColor = False
        Me.Sts2.valrevexDisableText = False
        Me.Sts2.valrevexDpArrayIndex = 1
        Me.Sts2.valrevexDpName = "Vc4Status"
        Me.Sts2.valrevexGrpIndex = 4
        '
        'Sts1
        '
        Me.Sts1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts1.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Sts1.ForeColor = System.Drawing.Color.Black
        Me.Sts1.FormatToType = valrevexLabel.FormatType.None
        Me.Sts1.Location = New System.Drawing.Point(82, 101)
        Me.Sts1.Name = "Sts1"
        Me.Sts1.Size = New System.Drawing.Size(94, 19)
        Me.Sts1.TabIndex = 206
        Me.Sts1.Text = "-"
        Me.Sts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts1.valrevexDisableBackColor = False
        Me.Sts1.valrevexDisableText = False
        Me.Sts1.valrevexDpName = "Vc4Status"
        Me.Sts1.valrevexGrpIndex = 4
        '
        'StsLine
        '
        Me.StsLine.BackColor = System.Drawing.SystemColors.Control
        Me.StsLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsLine.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.StsLine.ForeColor = System.Drawing.Color.Black
        Me.StsLine.FormatToType = valrevexLabel.FormatType.None
        Me.StsLine.Location = New System.Drawing.Point(82, 69)
        Me.StsLine.Name = "StsLine"
        Me.StsLine.Size = New System.Drawing.Size(94, 20)
        Me.StsLine.TabIndex = 198
        Me.StsLine.Text = "-"
        Me.StsLine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsLine.valrevexDisableBackColor = False
        Me.StsLine.valrevexDisableText = False
        Me.StsLine.valrevexDpName = "LineStatus"
        Me.StsLine.valrevexGrpIndex = 4
        '
        'StsSection
        '
        Me.StsSection.BackColor = System.Drawing.SystemColors.Control
        Me.StsSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsSection.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.StsSection.ForeColor = System.Drawing.Color.Black
        Me.StsSection.FormatToType = valrevexLabel.FormatType.None
        Me.StsSection.Location = New System.Drawing.Point(82, 50)
        Me.StsSection.Name = "StsSection"
        Me.StsSection.Size = New System.Drawing.Size(94, 19)
        Me.StsSection.TabIndex = 190
        Me.StsSection.Text = "-"
        Me.StsSection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsSection.valrevexDisableBackColor = False
        Me.StsSection.valrevexDisableText = False
        Me.StsSection.valrevexDpName = "SectionStatus"
        Me.StsSection.valrevexGrpIndex = 4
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
        Me.CvPfe3.Location = New System.Drawing.Point(521, 139)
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
        Me.BerPfe3.Location = New System.Drawing.Point(452, 139)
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
        Me.CvP3.Location = New System.Drawing.Point(246, 139)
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
        Me.BerP3.Location = New System.Drawing.Point(177, 139)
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
        Me.CvPfe2.Location = New System.Drawing.Point(521, 120)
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
        Me.BerPfe2.Location = New System.Drawing.Point(452, 120)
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
        Me.CvP2.Location = New System.Drawing.Point(246, 120)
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
        Me.BerP2.Location = New System.Drawing.Point(177, 120)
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
        Me.CvPfe1.Location = New System.Drawing.Point(521, 101)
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
        Me.BerPfe1.Location = New System.Drawing.Point(452, 101)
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
        Me.CvP1.Location = New System.Drawing.Point(246, 101)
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
        Me.BerP1.Location = New System.Drawing.Point(177, 101)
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
        Me.lblSTS1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTS1.Location = New System.Drawing.Point(8, 101)
        Me.lblSTS1.Size = New System.Drawing.Size(73, 19)
        Me.lblSTS1.TabIndex = 205
        Me.lblSTS1.Text = "VC-4 # 1"
        '
        'grbTest
        '
        Me.grbTest.Controls.Add(Me.LoopbackModePoh)
        Me.grbTest.Controls.Add(Me.lblForceAis)
        Me.grbTest.Controls.Add(Me.LoopbackMode)
        Me.grbTest.Controls.Add(Me.lblLoopbackMode)
        Me.grbTest.Controls.Add(Me.ForceAis)
        Me.grbTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTest.TabIndex = 29
        Me.grbTest.Text = " Test"
        Me.grbTest.Location = New System.Drawing.Point(656, 126)
        Me.grbTest.Size = New System.Drawing.Size(266, 70)
        '
        'grbSetup
        '
        Me.grbSetup.Controls.Add(Me.lblBkplaneMode)
        Me.grbSetup.Controls.Add(Me.BackplaneMode)
        Me.grbSetup.Controls.Add(Me.BackplaneMode2)
        Me.grbSetup.Controls.Add(Me.RestoreTime)
        Me.grbSetup.Controls.Add(Me.lblRestoreTime)
        Me.grbSetup.Controls.Add(Me.ActiveConfig)
        Me.grbSetup.Controls.Add(Me.lblActiveConfig)
        Me.grbSetup.Controls.Add(Me.AllowConfigTwo)
        Me.grbSetup.Controls.Add(Me.ActiveConfigR)
        Me.grbSetup.Controls.Add(Me.OpMode)
        Me.grbSetup.Controls.Add(Me.lblOpMode)
        Me.grbSetup.Controls.Add(Me.BypassStatus)
        Me.grbSetup.Controls.Add(Me.lblBypassStatus)
        Me.grbSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSetup.TabIndex = 22
        Me.grbSetup.Text = " Setup - Miscellaneous"
        Me.grbSetup.Location = New System.Drawing.Point(6, 304)
        Me.grbSetup.Size = New System.Drawing.Size(280, 214)
        '
        'lblForceAis
        '
        Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceAis.Location = New System.Drawing.Point(8, 42)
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
        Me.OpMode.BackColor = System.Drawing.SystemColors.Window
        Me.OpMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpMode.Location = New System.Drawing.Point(122, 18)
        Me.OpMode.Size = New System.Drawing.Size(136, 21)
        Me.OpMode.TabIndex = 24
        Me.OpMode.valrevexDpName = "OpMode"
        Me.OpMode.valrevexGrpIndex = 1
        '
        'lblOpMode
        '
        Me.lblOpMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpMode.Location = New System.Drawing.Point(8, 18)
        Me.lblOpMode.Size = New System.Drawing.Size(110, 21)
        Me.lblOpMode.TabIndex = 23
        Me.lblOpMode.Text = "Operation Mode"
        '
        'Sts3Stat
        '
        Me.Sts3Stat.Location = New System.Drawing.Point(72, 144)
        Me.Sts3Stat.Size = New System.Drawing.Size(80, 20)
        Me.Sts3Stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts3Stat.Text = "-"
        Me.Sts3Stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3Stat.valrevexDpName = "Vc4Status"
        Me.Sts3Stat.valrevexDpArrayIndex = 2
        Me.Sts3Stat.valrevexGrpIndex = 2
        Me.Sts3Stat.Name = "Sts3Stat"
        '
        'Sts2Stat
        '
        Me.Sts2Stat.Location = New System.Drawing.Point(72, 98)
        Me.Sts2Stat.Size = New System.Drawing.Size(80, 20)
        Me.Sts2Stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts2Stat.Text = "-"
        Me.Sts2Stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts2Stat.valrevexDpName = "Vc4Status"
        Me.Sts2Stat.valrevexDpArrayIndex = 1
        Me.Sts2Stat.valrevexGrpIndex = 2
        Me.Sts2Stat.Name = "Sts2Stat"
        '
        'Sts1Stat
        '
        Me.Sts1Stat.Location = New System.Drawing.Point(72, 52)
        Me.Sts1Stat.Size = New System.Drawing.Size(80, 20)
        Me.Sts1Stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts1Stat.Text = "-"
        Me.Sts1Stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts1Stat.valrevexDpName = "Vc4Status"
        Me.Sts1Stat.valrevexGrpIndex = 2
        Me.Sts1Stat.Name = "Sts1Stat"
        '
        'Sts3ForceAis
        '
        Me.Sts3ForceAis.Location = New System.Drawing.Point(466, 144)
        Me.Sts3ForceAis.Size = New System.Drawing.Size(72, 21)
        Me.Sts3ForceAis.valrevexDpName = "Vc4ForceAis"
        Me.Sts3ForceAis.valrevexDpArrayIndex = 2
        Me.Sts3ForceAis.valrevexGrpIndex = 2
        Me.Sts3ForceAis.Name = "Sts3ForceAis"
        '
        'Sts3Loopback
        '
        Me.Sts3Loopback.Location = New System.Drawing.Point(540, 144)
        Me.Sts3Loopback.Size = New System.Drawing.Size(72, 21)
        Me.Sts3Loopback.valrevexDpName = "Vc4Loopback"
        Me.Sts3Loopback.valrevexDpArrayIndex = 2
        Me.Sts3Loopback.valrevexGrpIndex = 2
        Me.Sts3Loopback.Name = "Sts3Loopback"
        '
        'Sts2ForceAis
        '
        Me.Sts2ForceAis.Location = New System.Drawing.Point(466, 98)
        Me.Sts2ForceAis.Size = New System.Drawing.Size(72, 21)
        Me.Sts2ForceAis.valrevexDpName = "Vc4ForceAis"
        Me.Sts2ForceAis.valrevexDpArrayIndex = 1
        Me.Sts2ForceAis.valrevexGrpIndex = 2
        Me.Sts2ForceAis.Name = "Sts2ForceAis"
        '
        'Sts2Loopback
        '
        Me.Sts2Loopback.Location = New System.Drawing.Point(540, 98)
        Me.Sts2Loopback.Size = New System.Drawing.Size(72, 21)
        Me.Sts2Loopback.valrevexDpName = "Vc4Loopback"
        Me.Sts2Loopback.valrevexDpArrayIndex = 1
        Me.Sts2Loopback.valrevexGrpIndex = 2
        Me.Sts2Loopback.Name = "Sts2Loopback"
        '
        'Sts1ForceAis
        '
        Me.Sts1ForceAis.Location = New System.Drawing.Point(466, 52)
        Me.Sts1ForceAis.Size = New System.Drawing.Size(72, 21)
        Me.Sts1ForceAis.valrevexDpName = "Vc4ForceAis"
        Me.Sts1ForceAis.valrevexGrpIndex = 2
        Me.Sts1ForceAis.Name = "Sts1ForceAis"
        '
        'Sts1Loopback
        '
        Me.Sts1Loopback.Location = New System.Drawing.Point(540, 52)
        Me.Sts1Loopback.Size = New System.Drawing.Size(72, 21)
        Me.Sts1Loopback.valrevexDpName = "Vc4Loopback"
        Me.Sts1Loopback.valrevexGrpIndex = 2
        Me.Sts1Loopback.Name = "Sts1Loopback"
        '
        'lblStatus
        '
        Me.lblStatus.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(82, 31)
        Me.lblStatus.Size = New System.Drawing.Size(94, 17)
        Me.lblStatus.TabIndex = 182
        Me.lblStatus.Text = "STATUS"
        '
        'lblNearEnd
        '
        Me.lblNearEnd.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.lblNearEnd.Location = New System.Drawing.Point(200, 12)
        Me.lblNearEnd.Size = New System.Drawing.Size(96, 17)
        Me.lblNearEnd.TabIndex = 180
        Me.lblNearEnd.Text = "NEAR END"
        '
        'lblFCv
        '
        Me.lblFCv.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.lblFCv.Location = New System.Drawing.Point(521, 31)
        Me.lblFCv.Size = New System.Drawing.Size(76, 17)
        Me.lblFCv.TabIndex = 188
        Me.lblFCv.Text = "CV"
        '
        'lblFBer
        '
        Me.lblFBer.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.lblFBer.Location = New System.Drawing.Point(452, 31)
        Me.lblFBer.Size = New System.Drawing.Size(68, 17)
        Me.lblFBer.TabIndex = 187
        Me.lblFBer.Text = "BER"
        '
        'lblLine
        '
        Me.lblLine.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine.Location = New System.Drawing.Point(10, 69)
        Me.lblLine.Size = New System.Drawing.Size(70, 20)
        Me.lblLine.TabIndex = 197
        Me.lblLine.Text = "MS"
        '
        'lblSection
        '
        Me.lblSection.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSection.Location = New System.Drawing.Point(10, 50)
        Me.lblSection.Size = New System.Drawing.Size(71, 19)
        Me.lblSection.TabIndex = 189
        Me.lblSection.Text = "RS"
        '
        'lblFarEnd
        '
        Me.lblFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarEnd.Location = New System.Drawing.Point(482, 12)
        Me.lblFarEnd.Size = New System.Drawing.Size(80, 17)
        Me.lblFarEnd.TabIndex = 181
        Me.lblFarEnd.Text = "FAR END"
        '
        'lblEs
        '
        Me.lblEs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEs.Location = New System.Drawing.Point(321, 31)
        Me.lblEs.Size = New System.Drawing.Size(58, 17)
        Me.lblEs.TabIndex = 185
        Me.lblEs.Text = "ES"
        '
        'lblSes
        '
        Me.lblSes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSes.Location = New System.Drawing.Point(380, 31)
        Me.lblSes.Size = New System.Drawing.Size(60, 17)
        Me.lblSes.TabIndex = 186
        Me.lblSes.Text = "SES"
        '
        'lblCV
        '
        Me.lblCV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCV.Location = New System.Drawing.Point(246, 31)
        Me.lblCV.Size = New System.Drawing.Size(74, 17)
        Me.lblCV.TabIndex = 184
        Me.lblCV.Text = "CV"
        '
        'lblBer
        '
        Me.lblBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBer.Location = New System.Drawing.Point(177, 31)
        Me.lblBer.Size = New System.Drawing.Size(68, 17)
        Me.lblBer.TabIndex = 183
        Me.lblBer.Text = "BER"
        '
        'lblSts3
        '
        Me.lblSts3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3.Location = New System.Drawing.Point(8, 139)
        Me.lblSts3.Size = New System.Drawing.Size(73, 18)
        Me.lblSts3.TabIndex = 221
        Me.lblSts3.Text = "VC-4 # 3"
        '
        'lblSts2
        '
        Me.lblSts2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts2.Location = New System.Drawing.Point(8, 120)
        Me.lblSts2.Size = New System.Drawing.Size(73, 18)
        Me.lblSts2.TabIndex = 213
        Me.lblSts2.Text = "VC-4 # 2"
        '
        'BerLfeL
        '
        Me.BerLfeL.BackColor = System.Drawing.SystemColors.Control
        Me.BerLfeL.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.BerLfeL.Location = New System.Drawing.Point(452, 69)
        Me.BerLfeL.Size = New System.Drawing.Size(68, 20)
        Me.BerLfeL.TabIndex = 203
        Me.BerLfeL.Text = "-"
        Me.BerLfeL.valrevexDpName = "BerLfe"
        Me.BerLfeL.valrevexGrpIndex = 4
        '
        'SesP3
        '
        Me.SesP3.BackColor = System.Drawing.SystemColors.Control
        Me.SesP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP3.ForeColor = System.Drawing.Color.Black
        Me.SesP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP3.Location = New System.Drawing.Point(380, 139)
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
        Me.EsP3.Location = New System.Drawing.Point(321, 139)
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
        Me.SesP2.Location = New System.Drawing.Point(380, 120)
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
        Me.EsP2.Location = New System.Drawing.Point(321, 120)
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
        Me.SesP1.Location = New System.Drawing.Point(380, 101)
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
        Me.EsP1.Location = New System.Drawing.Point(321, 101)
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
        Me.CvLfeS.BackColor = System.Drawing.Color.Gainsboro
        Me.CvLfeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvLfeS.Location = New System.Drawing.Point(521, 50)
        Me.CvLfeS.Size = New System.Drawing.Size(76, 19)
        Me.CvLfeS.TabIndex = 196
        Me.CvLfeS.Text = "-"
        '
        'lblB3BerThreshold
        '
        Me.lblB3BerThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB3BerThreshold.Location = New System.Drawing.Point(289, 447)
        Me.lblB3BerThreshold.Name = "lblB3BerThreshold"
        Me.lblB3BerThreshold.Size = New System.Drawing.Size(160, 24)
        Me.lblB3BerThreshold.TabIndex = 309
        Me.lblB3BerThreshold.Text = "VC-4 Path BER Threshold"
        Me.lblB3BerThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblB3BerThreshold.valrevexDpName = "B3BerThreshold"
        Me.lblB3BerThreshold.valrevexGrpIndex = 4
        '
        'BerLfeS
        '
        Me.BerLfeS.BackColor = System.Drawing.Color.Gainsboro
        Me.BerLfeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerLfeS.Location = New System.Drawing.Point(452, 50)
        Me.BerLfeS.Size = New System.Drawing.Size(68, 19)
        Me.BerLfeS.TabIndex = 195
        Me.BerLfeS.Text = "-"
        '
        'clrHist
        '
        Me.clrHist.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrHist.BackColor = System.Drawing.SystemColors.Control
        Me.clrHist.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrHist.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrHist.ForeColor = System.Drawing.Color.Black
        Me.clrHist.Location = New System.Drawing.Point(254, 250)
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
        Me.CvLfeL.BackColor = System.Drawing.SystemColors.Control
        Me.CvLfeL.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.CvLfeL.Location = New System.Drawing.Point(521, 69)
        Me.CvLfeL.Size = New System.Drawing.Size(76, 20)
        Me.CvLfeL.TabIndex = 204
        Me.CvLfeL.Text = "-"
        Me.CvLfeL.valrevexDpName = "CvLfe"
        Me.CvLfeL.valrevexGrpIndex = 4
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
        'BerPt
        '
        Me.BerPt.BackColor = System.Drawing.SystemColors.Control
        Me.BerPt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPt.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.BerPt.ForeColor = System.Drawing.Color.Black
        Me.BerPt.FormatToType = valrevexLabel.FormatType.None
        Me.BerPt.Location = New System.Drawing.Point(177, 418)
        Me.BerPt.Name = "BerPt"
        Me.BerPt.Size = New System.Drawing.Size(68, 20)
        Me.BerPt.TabIndex = 313
        Me.BerPt.Text = "-"
        Me.BerPt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPt.valrevexDisableBackColor = True
        Me.BerPt.valrevexDisableText = False
        Me.BerPt.valrevexDpName = "BerPt"
        Me.BerPt.valrevexGrpIndex = 4
        '
        'StsBypass
        '
        Me.StsBypass.BackColor = System.Drawing.SystemColors.Control
        Me.StsBypass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsBypass.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.StsBypass.ForeColor = System.Drawing.Color.Black
        Me.StsBypass.FormatToType = valrevexLabel.FormatType.None
        Me.StsBypass.Location = New System.Drawing.Point(82, 418)
        Me.StsBypass.Name = "StsBypass"
        Me.StsBypass.Size = New System.Drawing.Size(94, 20)
        Me.StsBypass.TabIndex = 302
        Me.StsBypass.Text = "-"
        Me.StsBypass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsBypass.valrevexDisableBackColor = False
        Me.StsBypass.valrevexDisableText = False
        Me.StsBypass.valrevexDpName = "BypassStatus"
        Me.StsBypass.valrevexGrpIndex = 4
        '
        'lblStsBypass
        '
        Me.lblStsBypass.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStsBypass.Location = New System.Drawing.Point(10, 418)
        Me.lblStsBypass.Size = New System.Drawing.Size(71, 18)
        Me.lblStsBypass.TabIndex = 301
        Me.lblStsBypass.Text = "Bypass"
        '
        'CvPt
        '
        Me.CvPt.BackColor = System.Drawing.SystemColors.Control
        Me.CvPt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPt.ForeColor = System.Drawing.Color.Black
        Me.CvPt.FormatToType = valrevexLabel.FormatType.Int
        Me.CvPt.Location = New System.Drawing.Point(246, 418)
        Me.CvPt.Name = "CvPt"
        Me.CvPt.Size = New System.Drawing.Size(76, 20)
        Me.CvPt.TabIndex = 304
        Me.CvPt.Text = "-"
        Me.CvPt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPt.valrevexDisableBackColor = True
        Me.CvPt.valrevexDisableText = False
        Me.CvPt.valrevexDpName = "CvPt"
        Me.CvPt.valrevexGrpIndex = 4
        '
        'Sts4
        '
        Me.Sts4.BackColor = System.Drawing.SystemColors.Control
        Me.Sts4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts4.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Sts4.ForeColor = System.Drawing.Color.Black
        Me.Sts4.FormatToType = valrevexLabel.FormatType.None
        Me.Sts4.Location = New System.Drawing.Point(82, 158)
        Me.Sts4.Name = "Sts4"
        Me.Sts4.Size = New System.Drawing.Size(94, 20)
        Me.Sts4.TabIndex = 230
        Me.Sts4.Text = "-"
        Me.Sts4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts4.valrevexDisableBackColor = False
        Me.Sts4.valrevexDisableText = False
        Me.Sts4.valrevexDpArrayIndex = 3
        Me.Sts4.valrevexDpName = "Vc4Status"
        Me.Sts4.valrevexGrpIndex = 4
        '
        'SesP4
        '
        Me.SesP4.BackColor = System.Drawing.SystemColors.Control
        Me.SesP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP4.ForeColor = System.Drawing.Color.Black
        Me.SesP4.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP4.Location = New System.Drawing.Point(380, 158)
        Me.SesP4.Name = "SesP4"
        Me.SesP4.Size = New System.Drawing.Size(60, 20)
        Me.SesP4.TabIndex = 234
        Me.SesP4.Text = "-"
        Me.SesP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP4.valrevexDisableBackColor = True
        Me.SesP4.valrevexDisableText = False
        Me.SesP4.valrevexDpArrayIndex = 3
        Me.SesP4.valrevexDpName = "SesP"
        Me.SesP4.valrevexGrpIndex = 4
        '
        'EsP4
        '
        Me.EsP4.BackColor = System.Drawing.SystemColors.Control
        Me.EsP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP4.ForeColor = System.Drawing.Color.Black
        Me.EsP4.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP4.Location = New System.Drawing.Point(321, 158)
        Me.EsP4.Name = "EsP4"
        Me.EsP4.Size = New System.Drawing.Size(58, 20)
        Me.EsP4.TabIndex = 233
        Me.EsP4.Text = "-"
        Me.EsP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP4.valrevexDisableBackColor = True
        Me.EsP4.valrevexDisableText = False
        Me.EsP4.valrevexDpArrayIndex = 3
        Me.EsP4.valrevexDpName = "EsP"
        Me.EsP4.valrevexGrpIndex = 4
        '
        'CvPfe4
        '
        Me.CvPfe4.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe4.ForeColor = System.Drawing.Color.Black
        Me.CvPfe4.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe4.Location = New System.Drawing.Point(521, 158)
        Me.CvPfe4.Name = "CvPfe4"
        Me.CvPfe4.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe4.TabIndex = 236
        Me.CvPfe4.Text = "-"
        Me.CvPfe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe4.valrevexDisableBackColor = True
        Me.CvPfe4.valrevexDisableText = False
        Me.CvPfe4.valrevexDpArrayIndex = 3
        Me.CvPfe4.valrevexDpName = "CvPfe"
        Me.CvPfe4.valrevexGrpIndex = 4
        '
        'BerPfe4
        '
        Me.BerPfe4.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe4.ForeColor = System.Drawing.Color.Black
        Me.BerPfe4.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe4.Location = New System.Drawing.Point(452, 158)
        Me.BerPfe4.Name = "BerPfe4"
        Me.BerPfe4.Size = New System.Drawing.Size(68, 20)
        Me.BerPfe4.TabIndex = 235
        Me.BerPfe4.Text = "-"
        Me.BerPfe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe4.valrevexDisableBackColor = True
        Me.BerPfe4.valrevexDisableText = False
        Me.BerPfe4.valrevexDpArrayIndex = 3
        Me.BerPfe4.valrevexDpName = "BerPfe"
        Me.BerPfe4.valrevexGrpIndex = 4
        '
        'CvP4
        '
        Me.CvP4.BackColor = System.Drawing.SystemColors.Control
        Me.CvP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP4.ForeColor = System.Drawing.Color.Black
        Me.CvP4.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP4.Location = New System.Drawing.Point(246, 158)
        Me.CvP4.Name = "CvP4"
        Me.CvP4.Size = New System.Drawing.Size(74, 20)
        Me.CvP4.TabIndex = 232
        Me.CvP4.Text = "-"
        Me.CvP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP4.valrevexDisableBackColor = True
        Me.CvP4.valrevexDisableText = False
        Me.CvP4.valrevexDpArrayIndex = 3
        Me.CvP4.valrevexDpName = "CvP"
        Me.CvP4.valrevexGrpIndex = 4
        '
        'BerP4
        '
        Me.BerP4.BackColor = System.Drawing.SystemColors.Control
        Me.BerP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP4.ForeColor = System.Drawing.Color.Black
        Me.BerP4.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP4.Location = New System.Drawing.Point(177, 158)
        Me.BerP4.Name = "BerP4"
        Me.BerP4.Size = New System.Drawing.Size(68, 20)
        Me.BerP4.TabIndex = 231
        Me.BerP4.Text = "-"
        Me.BerP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP4.valrevexDisableBackColor = True
        Me.BerP4.valrevexDisableText = False
        Me.BerP4.valrevexDpArrayIndex = 3
        Me.BerP4.valrevexDpName = "BerP"
        Me.BerP4.valrevexGrpIndex = 4
        '
        'lblSts4
        '
        Me.lblSts4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts4.Location = New System.Drawing.Point(8, 158)
        Me.lblSts4.Size = New System.Drawing.Size(73, 18)
        Me.lblSts4.TabIndex = 229
        Me.lblSts4.Text = "VC-4 # 4"
        '
        'Sts4Stat
        '
        Me.Sts4Stat.Location = New System.Drawing.Point(72, 190)
        Me.Sts4Stat.Size = New System.Drawing.Size(80, 20)
        Me.Sts4Stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts4Stat.Text = "-"
        Me.Sts4Stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts4Stat.valrevexDpName = "Vc4Status"
        Me.Sts4Stat.valrevexDpArrayIndex = 3
        Me.Sts4Stat.valrevexGrpIndex = 2
        Me.Sts4Stat.Name = "Sts4Stat"
        '
        'Sts4ForceAis
        '
        Me.Sts4ForceAis.Location = New System.Drawing.Point(466, 190)
        Me.Sts4ForceAis.Size = New System.Drawing.Size(72, 21)
        Me.Sts4ForceAis.valrevexDpName = "Vc4ForceAis"
        Me.Sts4ForceAis.valrevexDpArrayIndex = 3
        Me.Sts4ForceAis.valrevexGrpIndex = 2
        Me.Sts4ForceAis.Name = "Sts4ForceAis"
        '
        'Sts4Loopback
        '
        Me.Sts4Loopback.Location = New System.Drawing.Point(540, 190)
        Me.Sts4Loopback.Size = New System.Drawing.Size(72, 21)
        Me.Sts4Loopback.valrevexDpName = "Vc4Loopback"
        Me.Sts4Loopback.valrevexDpArrayIndex = 3
        Me.Sts4Loopback.valrevexGrpIndex = 2
        Me.Sts4Loopback.Name = "Sts4Loopback"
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
        'TabTsi
        '
        Me.TabTsi.Controls.Add(Me.CbwStatusE)
        Me.TabTsi.Controls.Add(Me.CbwStatusD)
        Me.TabTsi.Controls.Add(Me.CbwStatusC)
        Me.TabTsi.Controls.Add(Me.NMSMain)
        Me.TabTsi.Controls.Add(Me.TsiMain)
        Me.TabTsi.Controls.Add(Me.lblPortX)
        Me.TabTsi.Controls.Add(Me.lblCbwB)
        Me.TabTsi.Controls.Add(Me.lblCbwA)
        Me.TabTsi.Controls.Add(Me.CbwStatusB)
        Me.TabTsi.Controls.Add(Me.CbwStatusA)
        Me.TabTsi.Controls.Add(Me.lblCbwC)
        Me.TabTsi.Controls.Add(Me.lblCbwD)
        Me.TabTsi.Controls.Add(Me.lblCbwE)
        Me.TabTsi.BackColor = System.Drawing.SystemColors.Control
        Me.TabTsi.Location = New System.Drawing.Point(4, 22)
        Me.TabTsi.Name = "TabTsi"
        Me.TabTsi.Size = New System.Drawing.Size(634, 534)
        Me.TabTsi.TabIndex = 6
        Me.TabTsi.Text = "Cross-Connect"
        Me.TabTsi.ToolTipText = "OC-12 Port Assignments"
        '
        'lblCbwC
        '
        Me.lblCbwC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwC.Location = New System.Drawing.Point(268, 6)
        Me.lblCbwC.Name = "lblCbwC"
        Me.lblCbwC.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwC.TabIndex = 164
        Me.lblCbwC.Text = "CBW-C"
        Me.lblCbwC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwD
        '
        Me.lblCbwD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwD.Location = New System.Drawing.Point(362, 6)
        Me.lblCbwD.Name = "lblCbwD"
        Me.lblCbwD.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwD.TabIndex = 165
        Me.lblCbwD.Text = "CBW-D"
        Me.lblCbwD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwE
        '
        Me.lblCbwE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwE.Location = New System.Drawing.Point(458, 6)
        Me.lblCbwE.Name = "lblCbwE"
        Me.lblCbwE.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwE.TabIndex = 166
        Me.lblCbwE.Text = "CBW-E"
        Me.lblCbwE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BypassStatus
        '
        Me.BypassStatus.BackColor = System.Drawing.SystemColors.Window
        Me.BypassStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BypassStatus.Location = New System.Drawing.Point(122, 90)
        Me.BypassStatus.Size = New System.Drawing.Size(136, 21)
        Me.BypassStatus.TabIndex = 64
        Me.BypassStatus.valrevexDpName = "BypassStatus"
        Me.BypassStatus.valrevexGrpIndex = 1
        '
        'lblBypassStatus
        '
        Me.lblBypassStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBypassStatus.Location = New System.Drawing.Point(8, 90)
        Me.lblBypassStatus.Size = New System.Drawing.Size(110, 21)
        Me.lblBypassStatus.TabIndex = 63
        Me.lblBypassStatus.Text = "Bypass Alarm Enable"
        '
        'TopTemp
        '
        Me.TopTemp.BackColor = System.Drawing.SystemColors.Control
        Me.TopTemp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopTemp.Location = New System.Drawing.Point(122, 90)
        Me.TopTemp.Size = New System.Drawing.Size(140, 21)
        Me.TopTemp.TabIndex = 70
        Me.TopTemp.Text = "-"
        Me.TopTemp.valrevexDpName = "TopTemp"
        Me.TopTemp.valrevexGrpIndex = 1
        '
        'lblTopTemp
        '
        Me.lblTopTemp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTemp.Location = New System.Drawing.Point(8, 90)
        Me.lblTopTemp.Size = New System.Drawing.Size(110, 21)
        Me.lblTopTemp.TabIndex = 69
        Me.lblTopTemp.Text = "Main Board Temperature"
        '
        'tabUnit
        '
        Me.tabUnit.Controls.Add(Me.grbTest)
        Me.tabUnit.Controls.Add(Me.grbSetup)
        Me.tabUnit.Controls.Add(Me.grbSync)
        Me.tabUnit.Controls.Add(Me.grbSonet)
        Me.tabUnit.Controls.Add(Me.grbOptics)
        Me.tabUnit.Controls.Add(Me.grbTrace)
        Me.tabUnit.Controls.Add(Me.grbSSM)
        Me.tabUnit.BackColor = System.Drawing.SystemColors.Control
        Me.tabUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabUnit.Location = New System.Drawing.Point(4, 22)
        Me.tabUnit.Name = "tabUnit"
        Me.tabUnit.Size = New System.Drawing.Size(634, 534)
        Me.tabUnit.TabIndex = 0
        Me.tabUnit.Text = "Main"
        Me.tabUnit.ToolTipText = "General Unit Information"
        '
        'grbSync
        '
        Me.grbSync.Controls.Add(Me.lblLineOffset)
        Me.grbSync.Controls.Add(Me.LineOffset)
        Me.grbSync.Controls.Add(Me.CompOffset)
        Me.grbSync.Controls.Add(Me.lblCompOffset)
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
        Me.grbSonet.Controls.Add(Me.TopTemp)
        Me.grbSonet.Controls.Add(Me.lblTopTemp)
        Me.grbSonet.Controls.Add(Me.lblSignalStatus)
        Me.grbSonet.Controls.Add(Me.SignalStatus)
        Me.grbSonet.Controls.Add(Me.UnitStatus)
        Me.grbSonet.Controls.Add(Me.UnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitStatus)
        Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSonet.Location = New System.Drawing.Point(656, 4)
        Me.grbSonet.Name = "grbSonet"
        Me.grbSonet.Size = New System.Drawing.Size(270, 118)
        Me.grbSonet.TabIndex = 60
        Me.grbSonet.TabStop = False
        Me.grbSonet.Text = " Monitor"
        '
        'grbOptics
        '
        Me.grbOptics.Controls.Add(Me.FiberRate)
        Me.grbOptics.Controls.Add(Me.FiberMode)
        Me.grbOptics.Controls.Add(Me.Wavelength)
        Me.grbOptics.Controls.Add(Me.XmtLevel)
        Me.grbOptics.Controls.Add(Me.SfpDistance)
        Me.grbOptics.Controls.Add(Me.OpticLevelFailAt)
        Me.grbOptics.Controls.Add(Me.OpticLevelAlarmAt)
        Me.grbOptics.Controls.Add(Me.lblXmtLvl)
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
        Me.MainTabControl.Controls.Add(Me.tabConfig)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.ItemSize = New System.Drawing.Size(42, 18)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 34)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(970, 560)
        Me.MainTabControl.TabIndex = 2
        '
        'grbTrace
        '
        Me.grbTrace.Controls.Add(Me.TraceWanted)
        Me.grbTrace.Controls.Add(Me.lblTraceWanted)
        Me.grbTrace.Controls.Add(Me.TraceRcv)
        Me.grbTrace.Controls.Add(Me.TraceXmt)
        Me.grbTrace.Controls.Add(Me.lblTraceRcv)
        Me.grbTrace.Controls.Add(Me.lblTraceXmt)
        Me.grbTrace.Controls.Add(Me.TraceFormat)
        Me.grbTrace.Controls.Add(Me.lblTraceFormat)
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
        Me.grbSSM.Controls.Add(Me.lblSsmInternal)
        Me.grbSSM.Controls.Add(Me.lblCompSsm)
        Me.grbSSM.Controls.Add(Me.CompSsm)
        Me.grbSSM.Controls.Add(Me.SsmCbwRcv)
        Me.grbSSM.Controls.Add(Me.lblSsmCbwRcv)
        Me.grbSSM.Controls.Add(Me.lblSsmReceive)
        Me.grbSSM.Controls.Add(Me.SsmTransmit)
        Me.grbSSM.Controls.Add(Me.lblSsmTransmit)
        Me.grbSSM.Controls.Add(Me.SsmReceive)
        Me.grbSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSSM.Location = New System.Drawing.Point(316, 246)
        Me.grbSSM.Name = "grbSSM"
        Me.grbSSM.Size = New System.Drawing.Size(334, 142)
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
        Me.lblSignalStatus.Location = New System.Drawing.Point(8, 18)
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
        Me.SignalStatus.Location = New System.Drawing.Point(122, 18)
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
        Me.UnitStatus.Location = New System.Drawing.Point(122, 42)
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
        Me.UnitTemperature.Location = New System.Drawing.Point(122, 66)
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
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 66)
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
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 42)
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
        Me.lblSsmReceive.Location = New System.Drawing.Point(8, 66)
        Me.lblSsmReceive.Name = "lblSsmReceive"
        '
        'SsmTransmit
        '
        Me.SsmTransmit.BackColor = System.Drawing.SystemColors.Control
        Me.SsmTransmit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmTransmit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmTransmit.ForeColor = System.Drawing.Color.Black
        Me.SsmTransmit.FormatToType = valrevexLabel.FormatType.None
        Me.SsmTransmit.Location = New System.Drawing.Point(122, 42)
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
        Me.lblSsmTransmit.Location = New System.Drawing.Point(8, 42)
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
        Me.SsmReceive.Location = New System.Drawing.Point(122, 66)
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
        Me.B1History.Location = New System.Drawing.Point(8, 280)
        Me.B1History.Size = New System.Drawing.Size(352, 120)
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
        Me.grpB1Hist.Name = "grpB1Hist"
        Me.grpB1Hist.TabIndex = 1
        Me.grpB1Hist.TabStop = False
        Me.grpB1Hist.Text = "Regenerator Section Layer Code Violation History"
        Me.grpB1Hist.Location = New System.Drawing.Point(70, 20)
        Me.grpB1Hist.Size = New System.Drawing.Size(368, 410)
        '
        'grpSTS
        '
        Me.grpSTS.Controls.Add(Me.lblVc4Type)
        Me.grpSTS.Controls.Add(Me.lblVc4Status)
        Me.grpSTS.Controls.Add(Me.lblVc4Force)
        Me.grpSTS.Controls.Add(Me.Vc4Type3)
        Me.grpSTS.Controls.Add(Me.Vc4Type2)
        Me.grpSTS.Controls.Add(Me.Vc3Type3)
        Me.grpSTS.Controls.Add(Me.Vc3Type2)
        Me.grpSTS.Controls.Add(Me.Vc2Type3)
        Me.grpSTS.Controls.Add(Me.Vc2Type2)
        Me.grpSTS.Controls.Add(Me.Vc1Type3)
        Me.grpSTS.Controls.Add(Me.Vc1Type2)
        Me.grpSTS.Controls.Add(Me.Vc4Type1)
        Me.grpSTS.Controls.Add(Me.Vc3Type1)
        Me.grpSTS.Controls.Add(Me.Vc2Type1)
        Me.grpSTS.Controls.Add(Me.Vc1Type1)
        Me.grpSTS.Controls.Add(Me.Vc4Bypass1)
        Me.grpSTS.Controls.Add(Me.Vc4Bypass2)
        Me.grpSTS.Controls.Add(Me.Vc4Bypass3)
        Me.grpSTS.Controls.Add(Me.Vc4Bypass4)
        Me.grpSTS.Controls.Add(Me.lblVc4Tug1)
        Me.grpSTS.Controls.Add(Me.lblVc3Tug1)
        Me.grpSTS.Controls.Add(Me.lblVc2Tug1)
        Me.grpSTS.Controls.Add(Me.lblVc1Tug1)
        Me.grpSTS.Controls.Add(Me.lblVc4Tug3)
        Me.grpSTS.Controls.Add(Me.lblVc4Tug2)
        Me.grpSTS.Controls.Add(Me.lblVc3Tug3)
        Me.grpSTS.Controls.Add(Me.lblVc3Tug2)
        Me.grpSTS.Controls.Add(Me.lblVc2Tug3)
        Me.grpSTS.Controls.Add(Me.lblVc2Tug2)
        Me.grpSTS.Controls.Add(Me.lblVc1Tug3)
        Me.grpSTS.Controls.Add(Me.lblVc1Tug2)
        Me.grpSTS.Controls.Add(Me.lblSts4Stat)
        Me.grpSTS.Controls.Add(Me.lblSts3Stat)
        Me.grpSTS.Controls.Add(Me.lblSts2Stat)
        Me.grpSTS.Controls.Add(Me.lblSts1Stat)
        Me.grpSTS.Controls.Add(Me.bar3)
        Me.grpSTS.Controls.Add(Me.bar2)
        Me.grpSTS.Controls.Add(Me.bar1)
        Me.grpSTS.Controls.Add(Me.Sts3Stat)
        Me.grpSTS.Controls.Add(Me.Sts2Stat)
        Me.grpSTS.Controls.Add(Me.Sts1Stat)
        Me.grpSTS.Controls.Add(Me.Sts3ForceAis)
        Me.grpSTS.Controls.Add(Me.Sts3Loopback)
        Me.grpSTS.Controls.Add(Me.Sts2ForceAis)
        Me.grpSTS.Controls.Add(Me.Sts2Loopback)
        Me.grpSTS.Controls.Add(Me.Sts1ForceAis)
        Me.grpSTS.Controls.Add(Me.Sts1Loopback)
        Me.grpSTS.Controls.Add(Me.Sts4Stat)
        Me.grpSTS.Controls.Add(Me.Sts4ForceAis)
        Me.grpSTS.Controls.Add(Me.Sts4Loopback)
        Me.grpSTS.Controls.Add(Me.lblLoopbackPath)
        Me.grpSTS.Location = New System.Drawing.Point(8, 8)
        Me.grpSTS.Size = New System.Drawing.Size(618, 224)
        Me.grpSTS.Text = "VC-4"
        Me.grpSTS.Name = "grpSTS"
        '
        'lblLoopbackPath
        '
        Me.lblLoopbackPath.Location = New System.Drawing.Point(540, 18)
        Me.lblLoopbackPath.Size = New System.Drawing.Size(72, 16)
        Me.lblLoopbackPath.Text = "Loopback"
        Me.lblLoopbackPath.Name = "lblLoopbackPath"
        '
        'lblB1BerThreshold
        '
        Me.lblB1BerThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1BerThreshold.Location = New System.Drawing.Point(10, 447)
        Me.lblB1BerThreshold.Size = New System.Drawing.Size(141, 24)
        Me.lblB1BerThreshold.TabIndex = 307
        Me.lblB1BerThreshold.Text = "RS BER Threshold"
        '
        'B1BerThreshold
        '
        Me.B1BerThreshold.BackColor = System.Drawing.SystemColors.Window
        Me.B1BerThreshold.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1BerThreshold.Location = New System.Drawing.Point(152, 447)
        Me.B1BerThreshold.Size = New System.Drawing.Size(96, 21)
        Me.B1BerThreshold.TabIndex = 308
        Me.B1BerThreshold.valrevexDpName = "B1BerThreshold"
        Me.B1BerThreshold.valrevexGrpIndex = 4
        '
        'lblPmDataClear
        '
        Me.lblPmDataClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPmDataClear.Location = New System.Drawing.Point(353, 418)
        Me.lblPmDataClear.Name = "lblPmDataClear"
        Me.lblPmDataClear.Size = New System.Drawing.Size(98, 24)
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
        Me.PmDataClear.Location = New System.Drawing.Point(452, 418)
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
        Me.TabVT.Text = "VT Status"
        Me.TabVT.ToolTipText = "VT Information for Port-X"
        Me.TabVT.Visible = False
        '
        'B3BerThreshold
        '
        Me.B3BerThreshold.BackColor = System.Drawing.SystemColors.Window
        Me.B3BerThreshold.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.B3BerThreshold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.B3BerThreshold.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.B3BerThreshold.ForeColor = System.Drawing.Color.Black
        Me.B3BerThreshold.FormatToType = valrevexComboBox.FormatType.None
        Me.B3BerThreshold.ItemHeight = 13
        Me.B3BerThreshold.Location = New System.Drawing.Point(452, 447)
        Me.B3BerThreshold.Name = "B3BerThreshold"
        Me.B3BerThreshold.Size = New System.Drawing.Size(96, 21)
        Me.B3BerThreshold.TabIndex = 310
        Me.B3BerThreshold.valrevexDisableText = False
        Me.B3BerThreshold.valrevexDpAdditionalValue = Nothing
        Me.B3BerThreshold.valrevexDpMax = 0
        Me.B3BerThreshold.valrevexDpMin = 0
        Me.B3BerThreshold.valrevexDpName = "B3BerThreshold"
        Me.B3BerThreshold.valrevexGrpIndex = 4
        '
        'grpPathErrors
        '
        Me.grpPathErrors.Controls.Add(Me.BypassBerThreshold)
        Me.grpPathErrors.Controls.Add(Me.lblBypassBerThreshold)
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
        Me.grpPathErrors.Controls.Add(Me.lblSTS1)
        Me.grpPathErrors.Controls.Add(Me.lblStatus)
        Me.grpPathErrors.Controls.Add(Me.lblNearEnd)
        Me.grpPathErrors.Controls.Add(Me.lblFCv)
        Me.grpPathErrors.Controls.Add(Me.lblFBer)
        Me.grpPathErrors.Controls.Add(Me.lblLine)
        Me.grpPathErrors.Controls.Add(Me.lblSection)
        Me.grpPathErrors.Controls.Add(Me.lblFarEnd)
        Me.grpPathErrors.Controls.Add(Me.lblEs)
        Me.grpPathErrors.Controls.Add(Me.lblSes)
        Me.grpPathErrors.Controls.Add(Me.lblCV)
        Me.grpPathErrors.Controls.Add(Me.lblBer)
        Me.grpPathErrors.Controls.Add(Me.lblSts3)
        Me.grpPathErrors.Controls.Add(Me.lblSts2)
        Me.grpPathErrors.Controls.Add(Me.BerLfeL)
        Me.grpPathErrors.Controls.Add(Me.SesP3)
        Me.grpPathErrors.Controls.Add(Me.EsP3)
        Me.grpPathErrors.Controls.Add(Me.SesP2)
        Me.grpPathErrors.Controls.Add(Me.EsP2)
        Me.grpPathErrors.Controls.Add(Me.SesP1)
        Me.grpPathErrors.Controls.Add(Me.EsP1)
        Me.grpPathErrors.Controls.Add(Me.CvLfeS)
        Me.grpPathErrors.Controls.Add(Me.lblB3BerThreshold)
        Me.grpPathErrors.Controls.Add(Me.BerLfeS)
        Me.grpPathErrors.Controls.Add(Me.CvLfeL)
        Me.grpPathErrors.Controls.Add(Me.BerPt)
        Me.grpPathErrors.Controls.Add(Me.StsBypass)
        Me.grpPathErrors.Controls.Add(Me.lblStsBypass)
        Me.grpPathErrors.Controls.Add(Me.CvPt)
        Me.grpPathErrors.Controls.Add(Me.Sts4)
        Me.grpPathErrors.Controls.Add(Me.SesP4)
        Me.grpPathErrors.Controls.Add(Me.EsP4)
        Me.grpPathErrors.Controls.Add(Me.CvPfe4)
        Me.grpPathErrors.Controls.Add(Me.BerPfe4)
        Me.grpPathErrors.Controls.Add(Me.CvP4)
        Me.grpPathErrors.Controls.Add(Me.BerP4)
        Me.grpPathErrors.Controls.Add(Me.lblSts4)
        Me.grpPathErrors.Controls.Add(Me.lblB1BerThreshold)
        Me.grpPathErrors.Controls.Add(Me.B1BerThreshold)
        Me.grpPathErrors.Controls.Add(Me.lblPmDataClear)
        Me.grpPathErrors.Controls.Add(Me.PmDataClear)
        Me.grpPathErrors.Controls.Add(Me.SesL)
        Me.grpPathErrors.Controls.Add(Me.EsL)
        Me.grpPathErrors.Controls.Add(Me.SesS)
        Me.grpPathErrors.Controls.Add(Me.EsS)
        Me.grpPathErrors.Controls.Add(Me.CvL)
        Me.grpPathErrors.Controls.Add(Me.CvS)
        Me.grpPathErrors.Controls.Add(Me.BerL)
        Me.grpPathErrors.Controls.Add(Me.BerS)
        Me.grpPathErrors.Controls.Add(Me.B3BerThreshold)
        Me.grpPathErrors.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.grpPathErrors.Location = New System.Drawing.Point(13, 8)
        Me.grpPathErrors.Name = "grpPathErrors"
        Me.grpPathErrors.Size = New System.Drawing.Size(608, 501)
        Me.grpPathErrors.TabIndex = 179
        Me.grpPathErrors.TabStop = False
        '
        'ValrevexHistOc121
        '
        Me.ValrevexHistOc121.Location = New System.Drawing.Point(31, 28)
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
        Me.B1CellPeriod.Location = New System.Drawing.Point(104, 250)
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
        Me.lblB1CellPeriod.Location = New System.Drawing.Point(32, 250)
        Me.lblB1CellPeriod.Name = "lblB1CellPeriod"
        Me.lblB1CellPeriod.Size = New System.Drawing.Size(62, 21)
        Me.lblB1CellPeriod.TabIndex = 209
        Me.lblB1CellPeriod.Text = "Cell Period"
        Me.lblB1CellPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblB1CellPeriod.valrevexDpName = "B1CellPeriod"
        Me.lblB1CellPeriod.valrevexGrpIndex = 5
        '
        'tabSTS1
        '
        Me.tabSTS1.Controls.Add(Me.grpSTS)
        Me.tabSTS1.BackColor = System.Drawing.SystemColors.Control
        Me.tabSTS1.Location = New System.Drawing.Point(4, 22)
        Me.tabSTS1.Size = New System.Drawing.Size(634, 534)
        Me.tabSTS1.TabIndex = 3
        Me.tabSTS1.Text = "VC-4"
        '
        'TabJifport
        '
        Me.TabJifport.Controls.Add(Me.grpJIFport)
        Me.TabJifport.BackColor = System.Drawing.Color.Transparent
        Me.TabJifport.Location = New System.Drawing.Point(4, 22)
        Me.TabJifport.Size = New System.Drawing.Size(634, 534)
        Me.TabJifport.TabIndex = 7
        Me.TabJifport.Text = "TIFports"
        Me.TabJifport.UseVisualStyleBackColor = True
        '
        'grpJIFport
        '
        Me.grpJIFport.Controls.Add(Me.TifportRate3)
        Me.grpJIFport.Controls.Add(Me.TifportRate2)
        Me.grpJIFport.Controls.Add(Me.TifportRate1)
        Me.grpJIFport.Controls.Add(Me.TIFportMain)
        Me.grpJIFport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpJIFport.Location = New System.Drawing.Point(74, 44)
        Me.grpJIFport.Size = New System.Drawing.Size(530, 285)
        Me.grpJIFport.TabIndex = 175
        Me.grpJIFport.Text = "TIFport Assignments"
        '
        'grpVTinfo
        '
        Me.grpVTinfo.Controls.Add(Me.ColumnTus)
        Me.grpVTinfo.Controls.Add(Me.lblTu)
        Me.grpVTinfo.Controls.Add(Me.TuType)
        Me.grpVTinfo.Controls.Add(Me.TuTest)
        Me.grpVTinfo.Controls.Add(Me.TuRdi)
        Me.grpVTinfo.Controls.Add(Me.TuOnline)
        Me.grpVTinfo.Controls.Add(Me.TuStatus)
        Me.grpVTinfo.Controls.Add(Me.lblTuType)
        Me.grpVTinfo.Controls.Add(Me.lblTuTest)
        Me.grpVTinfo.Controls.Add(Me.lblTuRdi)
        Me.grpVTinfo.Controls.Add(Me.lblTuOnline)
        Me.grpVTinfo.Controls.Add(Me.lblTuStatus)
        Me.grpVTinfo.Controls.Add(Me.TuTifPort)
        Me.grpVTinfo.Controls.Add(Me.TuTifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.lblTuTifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.lblTuTifPort)
        Me.grpVTinfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVTinfo.Location = New System.Drawing.Point(70, 27)
        Me.grpVTinfo.Name = "grpVTinfo"
        Me.grpVTinfo.Size = New System.Drawing.Size(501, 388)
        Me.grpVTinfo.TabIndex = 3
        Me.grpVTinfo.TabStop = False
        Me.grpVTinfo.Text = "TU Information for Port-X "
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
        Me.LoopbackMode.Location = New System.Drawing.Point(122, 18)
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
        Me.lblLoopbackMode.Location = New System.Drawing.Point(8, 18)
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
        Me.ForceAis.Location = New System.Drawing.Point(122, 42)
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
        'STM4
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Name = "STM4"
        Me.Size = New System.Drawing.Size(800, 560)
        Me.grpVTinfo.ResumeLayout(False)
        Me.grpJIFport.ResumeLayout(False)
        Me.TabJifport.ResumeLayout(False)
        Me.tabSTS1.ResumeLayout(False)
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
        Me.TabTsi.ResumeLayout(False)
        Me.grbSetup.ResumeLayout(False)
        Me.grbTest.ResumeLayout(False)
        Me.grpJIFportB.ResumeLayout(False)
        Me.grpSTSB.ResumeLayout(False)
        Me.TabJifportBackup.ResumeLayout(False)
        Me.TabTsiBackup.ResumeLayout(False)
        Me.tabSTS1Backup.ResumeLayout(False)
        Me.BackupTabs.ResumeLayout(False)
        Me.tabConfig.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
