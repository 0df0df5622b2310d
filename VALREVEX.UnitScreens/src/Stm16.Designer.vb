<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stm16
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.tabUnit = New System.Windows.Forms.TabPage()
        Me.grbSync = New System.Windows.Forms.GroupBox()
        Me.lblBypassPllVoltage = New valrevexHeader()
        Me.BypassPllVoltage = New valrevexLabel()
        Me.SfpPllVoltage = New valrevexLabel()
        Me.lblSfpPllVoltage = New valrevexHeader()
        Me.PllVoltage = New valrevexLabel()
        Me.lblPwmVoltage = New valrevexHeader()
        Me.LineOffset = New valrevexLabel()
        Me.SyncPriority = New valrevexComboBox()
        Me.SyncType = New valrevexComboBox()
        Me.Clk2kAdvance = New valrevexComboBox()
        Me.lblSyncPriority = New valrevexHeader()
        Me.lblClk2kAdvance = New valrevexHeader()
        Me.Clk2kExtStatus = New valrevexLabel()
        Me.PwmVoltage = New valrevexLabel()
        Me.TimingSource = New valrevexLabel()
        Me.lblClk2kExtStatus = New valrevexHeader()
        Me.lblTimingSource = New valrevexHeader()
        Me.lblSyncType = New valrevexHeader()
        Me.CompOffset = New valrevexLabel()
        Me.lblCompOffset = New valrevexHeader()
        Me.lblLineOffset = New valrevexHeader()
        Me.lblPllVoltage = New valrevexHeader()
        Me.grbSSM = New System.Windows.Forms.GroupBox()
        Me.TreatSsm0AsDus = New valrevexCheckBox()
        Me.SsmCompanion = New valrevexLabel()
        Me.SsmInternal = New valrevexComboBox()
        Me.SsmTransmit = New valrevexLabel()
        Me.SsmReceive = New valrevexLabel()
        Me.lblSsmInternal = New valrevexHeader()
        Me.lblSsmCompanion = New valrevexHeader()
        Me.lblSsmReceive = New valrevexHeader()
        Me.lblSsmTransmit = New valrevexHeader()
        Me.SsmCbwRcv = New valrevexLabel()
        Me.lblSsmCbwRcv = New valrevexHeader()
        Me.grbTrace = New System.Windows.Forms.GroupBox()
        Me.TraceWanted = New valrevexTextBox()
        Me.TraceFormat = New valrevexComboBox()
        Me.TraceRcv = New valrevexTextBox()
        Me.TraceXmt = New valrevexLabel()
        Me.lblTraceXmt = New valrevexHeader()
        Me.lblTraceFormat = New valrevexHeader()
        Me.lblTraceWanted = New valrevexHeader()
        Me.lblTraceRcv = New valrevexHeader()
        Me.grbSonet = New System.Windows.Forms.GroupBox()
        Me.ValrevexLabel39 = New valrevexLabel()
        Me.lblMainBoardTemp = New valrevexHeader()
        Me.UnitStatus = New valrevexLabel()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.lblUnitStatus = New valrevexHeader()
        Me.SignalStatus = New valrevexLabel()
        Me.lblSignalStatus = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ByPassAlarm = New valrevexComboBox()
        Me.lblByPassAlarm = New valrevexHeader()
        Me.BackplaneMode = New valrevexComboBox()
        Me.lblBackplaneMode = New valrevexHeader()
        Me.RestoreTime = New valrevexComboBox()
        Me.lblRestoreTime = New valrevexHeader()
        Me.OperationMode = New valrevexComboBox()
        Me.lblOperationMode = New valrevexHeader()
        Me.ActiveConfigR = New valrevexLabel()
        Me.ActiveConfig = New valrevexComboBox()
        Me.lblActiveConfig = New valrevexHeader()
        Me.AllowConfigTwo = New valrevexCheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ForceAis = New valrevexComboBox()
        Me.LoopbackMode = New valrevexComboBox()
        Me.lblForceAis = New valrevexHeader()
        Me.LoopbackModePoh = New valrevexLabel()
        Me.lblLoopbackMode = New valrevexHeader()
        Me.grbOptics = New System.Windows.Forms.GroupBox()
        Me.SfpDistance = New valrevexLabel()
        Me.Wavelength = New valrevexLabel()
        Me.FiberMode = New valrevexLabel()
        Me.XmtLevel = New valrevexLabel()
        Me.lblXmtLvl = New valrevexHeader()
        Me.OpticLevelFailAt = New valrevexSpinBoxText()
        Me.OpticLevelAlarmAt = New valrevexSpinBoxText()
        Me.FiberRate = New valrevexLabel()
        Me.lblFotId = New valrevexHeader()
        Me.LaserCurrent = New valrevexLabel()
        Me.OpticRcvLevel = New valrevexLabel()
        Me.lblOpticRcvLevel = New valrevexHeader()
        Me.lblLaserCurrent = New valrevexHeader()
        Me.lblOpticLevelFail = New valrevexHeader()
        Me.lblOpticLevelAlm = New valrevexHeader()
        Me.tabVC4 = New System.Windows.Forms.TabPage()
        Me.VC4TabControl = New System.Windows.Forms.TabControl()
        Me.tabVC4_1 = New System.Windows.Forms.TabPage()
        Me.Vc4Container1 = New Vc4Container()
        Me.tabVC4_2 = New System.Windows.Forms.TabPage()
        Me.Vc4Container2 = New Vc4Container()
        Me.tabVC4_3 = New System.Windows.Forms.TabPage()
        Me.Vc4Container3 = New Vc4Container()
        Me.tabVC4_4 = New System.Windows.Forms.TabPage()
        Me.Vc4Container4 = New Vc4Container()
        Me.TabTsi = New System.Windows.Forms.TabPage()
        Me.NMSMain = New valrevexStm4Nms()
        Me.TsiMain = New TsiSTM16()
        Me.lblPortX = New System.Windows.Forms.Label()
        Me.lblCbwE = New System.Windows.Forms.Label()
        Me.lblCbwD = New System.Windows.Forms.Label()
        Me.lblCbwC = New System.Windows.Forms.Label()
        Me.lblCbwB = New System.Windows.Forms.Label()
        Me.lblCbwA = New System.Windows.Forms.Label()
        Me.CbwStatusE = New valrevexLabel()
        Me.CbwStatusD = New valrevexLabel()
        Me.CbwStatusC = New valrevexLabel()
        Me.CbwStatusB = New valrevexLabel()
        Me.CbwStatusA = New valrevexLabel()
        Me.TabTifport = New System.Windows.Forms.TabPage()
        Me.grpTIFport = New System.Windows.Forms.GroupBox()
        Me.TifportRate2 = New valrevexComboBox()
        Me.TifportRate3 = New valrevexComboBox()
        Me.TifportRate1 = New valrevexComboBox()
        Me.TIFportMain = New valrevexTIFport()
        Me.TabTU = New System.Windows.Forms.TabPage()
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
        Me.tabError = New System.Windows.Forms.TabPage()
        Me.grpPathErrors = New System.Windows.Forms.GroupBox()
        Me.BerPt = New valrevexLabel()
        Me.BypassThreshold = New valrevexComboBox()
        Me.lblBypassThreshold = New valrevexHeader()
        Me.StsBypass = New valrevexLabel()
        Me.Sts12 = New valrevexLabel()
        Me.Sts11 = New valrevexLabel()
        Me.Sts10 = New valrevexLabel()
        Me.Sts9 = New valrevexLabel()
        Me.Sts8 = New valrevexLabel()
        Me.Sts7 = New valrevexLabel()
        Me.Sts6 = New valrevexLabel()
        Me.Sts5 = New valrevexLabel()
        Me.Sts4 = New valrevexLabel()
        Me.Sts3 = New valrevexLabel()
        Me.Sts2 = New valrevexLabel()
        Me.Sts1 = New valrevexLabel()
        Me.StsLine = New valrevexLabel()
        Me.StsSection = New valrevexLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CvLfe = New valrevexLabel()
        Me.BerLfe = New valrevexLabel()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.B3BerThreshold = New valrevexComboBox()
        Me.SesP12 = New valrevexLabel()
        Me.EsP12 = New valrevexLabel()
        Me.CvPfe12 = New valrevexLabel()
        Me.BerPfe12 = New valrevexLabel()
        Me.CvP12 = New valrevexLabel()
        Me.BerP12 = New valrevexLabel()
        Me.SesP11 = New valrevexLabel()
        Me.EsP11 = New valrevexLabel()
        Me.CvPfe11 = New valrevexLabel()
        Me.BerPfe11 = New valrevexLabel()
        Me.CvP11 = New valrevexLabel()
        Me.BerP11 = New valrevexLabel()
        Me.SesP10 = New valrevexLabel()
        Me.EsP10 = New valrevexLabel()
        Me.CvPfe10 = New valrevexLabel()
        Me.BerPfe10 = New valrevexLabel()
        Me.CvP10 = New valrevexLabel()
        Me.BerP10 = New valrevexLabel()
        Me.SesP9 = New valrevexLabel()
        Me.EsP9 = New valrevexLabel()
        Me.CvPfe9 = New valrevexLabel()
        Me.BerPfe9 = New valrevexLabel()
        Me.CvP9 = New valrevexLabel()
        Me.BerP9 = New valrevexLabel()
        Me.SesP8 = New valrevexLabel()
        Me.EsP8 = New valrevexLabel()
        Me.CvPfe8 = New valrevexLabel()
        Me.BerPfe8 = New valrevexLabel()
        Me.CvP8 = New valrevexLabel()
        Me.BerP8 = New valrevexLabel()
        Me.SesP7 = New valrevexLabel()
        Me.EsP7 = New valrevexLabel()
        Me.CvPfe7 = New valrevexLabel()
        Me.BerPfe7 = New valrevexLabel()
        Me.CvP7 = New valrevexLabel()
        Me.BerP7 = New valrevexLabel()
        Me.SesP6 = New valrevexLabel()
        Me.EsP6 = New valrevexLabel()
        Me.CvPfe6 = New valrevexLabel()
        Me.BerPfe6 = New valrevexLabel()
        Me.CvP6 = New valrevexLabel()
        Me.BerP6 = New valrevexLabel()
        Me.SesP5 = New valrevexLabel()
        Me.EsP5 = New valrevexLabel()
        Me.CvPfe5 = New valrevexLabel()
        Me.BerPfe5 = New valrevexLabel()
        Me.CvP5 = New valrevexLabel()
        Me.BerP5 = New valrevexLabel()
        Me.SesP4 = New valrevexLabel()
        Me.EsP4 = New valrevexLabel()
        Me.CvPfe4 = New valrevexLabel()
        Me.BerPfe4 = New valrevexLabel()
        Me.CvP4 = New valrevexLabel()
        Me.BerP4 = New valrevexLabel()
        Me.SesP3 = New valrevexLabel()
        Me.EsP3 = New valrevexLabel()
        Me.CvPfe3 = New valrevexLabel()
        Me.BerPfe3 = New valrevexLabel()
        Me.CvP3 = New valrevexLabel()
        Me.BerP3 = New valrevexLabel()
        Me.SesP2 = New valrevexLabel()
        Me.EsP2 = New valrevexLabel()
        Me.CvPfe2 = New valrevexLabel()
        Me.BerPfe2 = New valrevexLabel()
        Me.CvP2 = New valrevexLabel()
        Me.BerP2 = New valrevexLabel()
        Me.SesP1 = New valrevexLabel()
        Me.EsP1 = New valrevexLabel()
        Me.CvPfe1 = New valrevexLabel()
        Me.BerPfe1 = New valrevexLabel()
        Me.CvP1 = New valrevexLabel()
        Me.BerP1 = New valrevexLabel()
        Me.BerL = New valrevexLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EsL = New valrevexLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.BerS = New valrevexLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.EsS = New valrevexLabel()
        Me.CvL = New valrevexLabel()
        Me.CvPt = New valrevexLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RSBerThreshold = New valrevexComboBox()
        Me.lblRSBerThreshold = New valrevexHeader()
        Me.PmDataClear = New valrevexComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.CvS = New valrevexLabel()
        Me.lblVC12 = New System.Windows.Forms.Label()
        Me.lblVC11 = New System.Windows.Forms.Label()
        Me.lblVC10 = New System.Windows.Forms.Label()
        Me.lblVC9 = New System.Windows.Forms.Label()
        Me.lblVC8 = New System.Windows.Forms.Label()
        Me.lblVC7 = New System.Windows.Forms.Label()
        Me.lblVC6 = New System.Windows.Forms.Label()
        Me.lblVC5 = New System.Windows.Forms.Label()
        Me.lblVC4 = New System.Windows.Forms.Label()
        Me.lblVC3 = New System.Windows.Forms.Label()
        Me.lblVC2 = New System.Windows.Forms.Label()
        Me.lblVC1 = New System.Windows.Forms.Label()
        Me.lblPmDataClear = New valrevexHeader()
        Me.lblB3BerThreshold = New valrevexHeader()
        Me.SesL = New valrevexLabel()
        Me.SesS = New valrevexLabel()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Sts13 = New valrevexLabel()
        Me.SesP13 = New valrevexLabel()
        Me.EsP13 = New valrevexLabel()
        Me.CvPfe13 = New valrevexLabel()
        Me.BerPfe13 = New valrevexLabel()
        Me.CvP13 = New valrevexLabel()
        Me.BerP13 = New valrevexLabel()
        Me.lblVC13 = New System.Windows.Forms.Label()
        Me.Sts14 = New valrevexLabel()
        Me.SesP14 = New valrevexLabel()
        Me.EsP14 = New valrevexLabel()
        Me.CvPfe14 = New valrevexLabel()
        Me.BerPfe14 = New valrevexLabel()
        Me.CvP14 = New valrevexLabel()
        Me.BerP14 = New valrevexLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Sts15 = New valrevexLabel()
        Me.SesP15 = New valrevexLabel()
        Me.EsP15 = New valrevexLabel()
        Me.CvPfe15 = New valrevexLabel()
        Me.BerPfe15 = New valrevexLabel()
        Me.CvP15 = New valrevexLabel()
        Me.BerP15 = New valrevexLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Sts16 = New valrevexLabel()
        Me.SesP16 = New valrevexLabel()
        Me.EsP16 = New valrevexLabel()
        Me.CvPfe16 = New valrevexLabel()
        Me.BerPfe16 = New valrevexLabel()
        Me.CvP16 = New valrevexLabel()
        Me.BerP16 = New valrevexLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabHistory = New System.Windows.Forms.TabPage()
        Me.grpB1Hist = New System.Windows.Forms.GroupBox()
        Me.clrHist = New valrevexCheckBox()
        Me.B1CellPeriod = New valrevexComboBox()
        Me.lblB1CellPeriod = New valrevexHeader()
        Me.ValrevexHistOc121 = New valrevexHistOc12()
        Me.tabFirmware = New System.Windows.Forms.TabPage()
        Me.grbCraftInterface = New System.Windows.Forms.GroupBox()
        Me.EnableSecureAccess = New valrevexCheckBox()
        Me.ClearInvalidAttempts = New valrevexCheckBox()
        Me.InvalidAttempts = New valrevexLabel()
        Me.lblInvalidAttempts = New valrevexHeader()
        Me.grbFirmware = New System.Windows.Forms.GroupBox()
        Me.grbPackage2 = New System.Windows.Forms.GroupBox()
        Me.Package2Status = New valrevexLabel()
        Me.lblPackage2Status = New valrevexHeader()
        Me.Package2CRC3 = New valrevexLabel()
        Me.lblPackage2CRC3 = New valrevexHeader()
        Me.Package2CRC1 = New valrevexLabel()
        Me.lblPackage2CRC1 = New valrevexHeader()
        Me.Package2CRC2 = New valrevexLabel()
        Me.Package2Version = New valrevexLabel()
        Me.lblPackage2Version = New valrevexHeader()
        Me.lblPackage2CRC2 = New valrevexHeader()
        Me.grbPackage1 = New System.Windows.Forms.GroupBox()
        Me.Package1Status = New valrevexLabel()
        Me.lblPackage1Status = New valrevexHeader()
        Me.Package1CRC3 = New valrevexLabel()
        Me.lblPackage1CRC3 = New valrevexHeader()
        Me.Package1CRC1 = New valrevexLabel()
        Me.lblPackage1CRC1 = New valrevexHeader()
        Me.Package1CRC2 = New valrevexLabel()
        Me.Package1Version = New valrevexLabel()
        Me.lblPackage1Version = New valrevexHeader()
        Me.lblPackage1CRC2 = New valrevexHeader()
        Me.TabConfig = New System.Windows.Forms.TabPage()
        Me.BackupTabs = New System.Windows.Forms.TabControl()
        Me.tabVC4Backup = New System.Windows.Forms.TabPage()
        Me.VC4BackupTabControl = New System.Windows.Forms.TabControl()
        Me.StsBackupTab1 = New System.Windows.Forms.TabPage()
        Me.Vc4BckpContainer1 = New Vc4BckpContainer()
        Me.StsBackupTab2 = New System.Windows.Forms.TabPage()
        Me.Vc4BckpContainer2 = New Vc4BckpContainer()
        Me.StsBackupTab3 = New System.Windows.Forms.TabPage()
        Me.Vc4BckpContainer3 = New Vc4BckpContainer()
        Me.StsBackupTab4 = New System.Windows.Forms.TabPage()
        Me.Vc4BckpContainer4 = New Vc4BckpContainer()
        Me.TabTsiBackup = New System.Windows.Forms.TabPage()
        Me.TsiBackup = New TsiSTM16()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabTifportBackup = New System.Windows.Forms.TabPage()
        Me.grpTIFportBackup = New System.Windows.Forms.GroupBox()
        Me.TuTifportRateB3 = New valrevexComboBox()
        Me.TuTifportRateB2 = New valrevexComboBox()
        Me.TuTifportRateB1 = New valrevexComboBox()
        Me.TIFportBackup = New valrevexTIFport()
        Me.BootPackage1 = New valrevexCheckBox()
        Me.Reboot1 = New valrevexCheckBox()
        Me.BootPackage2 = New valrevexCheckBox()
        Me.Reboot2 = New valrevexCheckBox()
        Me.MainTabControl.SuspendLayout()
        Me.tabUnit.SuspendLayout()
        Me.grbSync.SuspendLayout()
        Me.grbSSM.SuspendLayout()
        Me.grbTrace.SuspendLayout()
        Me.grbSonet.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grbOptics.SuspendLayout()
        Me.tabVC4.SuspendLayout()
        Me.VC4TabControl.SuspendLayout()
        Me.tabVC4_1.SuspendLayout()
        Me.tabVC4_2.SuspendLayout()
        Me.tabVC4_3.SuspendLayout()
        Me.tabVC4_4.SuspendLayout()
        Me.TabTsi.SuspendLayout()
        Me.TabTifport.SuspendLayout()
        Me.grpTIFport.SuspendLayout()
        Me.TabTU.SuspendLayout()
        Me.grpVTinfo.SuspendLayout()
        Me.tabError.SuspendLayout()
        Me.grpPathErrors.SuspendLayout()
        Me.TabHistory.SuspendLayout()
        Me.grpB1Hist.SuspendLayout()
        Me.tabFirmware.SuspendLayout()
        Me.grbCraftInterface.SuspendLayout()
        Me.grbFirmware.SuspendLayout()
        Me.grbPackage2.SuspendLayout()
        Me.grbPackage1.SuspendLayout()
        Me.TabConfig.SuspendLayout()
        Me.BackupTabs.SuspendLayout()
        Me.tabVC4Backup.SuspendLayout()
        Me.VC4BackupTabControl.SuspendLayout()
        Me.StsBackupTab1.SuspendLayout()
        Me.StsBackupTab2.SuspendLayout()
        Me.StsBackupTab3.SuspendLayout()
        Me.StsBackupTab4.SuspendLayout()
        Me.TabTsiBackup.SuspendLayout()
        Me.TabTifportBackup.SuspendLayout()
        Me.grpTIFportBackup.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(644, 24)
        Me.lblUnitName.Text = "STM-16 (86419-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 582)
        Me.lblHelp.Size = New System.Drawing.Size(644, 63)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tabUnit)
        Me.MainTabControl.Controls.Add(Me.tabVC4)
        Me.MainTabControl.Controls.Add(Me.TabTsi)
        Me.MainTabControl.Controls.Add(Me.TabTifport)
        Me.MainTabControl.Controls.Add(Me.TabTU)
        Me.MainTabControl.Controls.Add(Me.tabError)
        Me.MainTabControl.Controls.Add(Me.TabHistory)
        Me.MainTabControl.Controls.Add(Me.tabFirmware)
        Me.MainTabControl.Controls.Add(Me.TabConfig)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.ItemSize = New System.Drawing.Size(42, 18)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(642, 560)
        Me.MainTabControl.TabIndex = 2
        Me.MainTabControl.Visible = False
        '
        'tabUnit
        '
        Me.tabUnit.BackColor = System.Drawing.SystemColors.Control
        Me.tabUnit.Controls.Add(Me.grbSync)
        Me.tabUnit.Controls.Add(Me.grbSSM)
        Me.tabUnit.Controls.Add(Me.grbTrace)
        Me.tabUnit.Controls.Add(Me.grbSonet)
        Me.tabUnit.Controls.Add(Me.GroupBox1)
        Me.tabUnit.Controls.Add(Me.GroupBox2)
        Me.tabUnit.Controls.Add(Me.grbOptics)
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
        Me.grbSync.Controls.Add(Me.lblBypassPllVoltage)
        Me.grbSync.Controls.Add(Me.BypassPllVoltage)
        Me.grbSync.Controls.Add(Me.SfpPllVoltage)
        Me.grbSync.Controls.Add(Me.lblSfpPllVoltage)
        Me.grbSync.Controls.Add(Me.PllVoltage)
        Me.grbSync.Controls.Add(Me.lblPwmVoltage)
        Me.grbSync.Controls.Add(Me.LineOffset)
        Me.grbSync.Controls.Add(Me.SyncPriority)
        Me.grbSync.Controls.Add(Me.SyncType)
        Me.grbSync.Controls.Add(Me.Clk2kAdvance)
        Me.grbSync.Controls.Add(Me.lblSyncPriority)
        Me.grbSync.Controls.Add(Me.lblClk2kAdvance)
        Me.grbSync.Controls.Add(Me.Clk2kExtStatus)
        Me.grbSync.Controls.Add(Me.PwmVoltage)
        Me.grbSync.Controls.Add(Me.TimingSource)
        Me.grbSync.Controls.Add(Me.lblClk2kExtStatus)
        Me.grbSync.Controls.Add(Me.lblTimingSource)
        Me.grbSync.Controls.Add(Me.lblSyncType)
        Me.grbSync.Controls.Add(Me.CompOffset)
        Me.grbSync.Controls.Add(Me.lblCompOffset)
        Me.grbSync.Controls.Add(Me.lblLineOffset)
        Me.grbSync.Controls.Add(Me.lblPllVoltage)
        Me.grbSync.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSync.Location = New System.Drawing.Point(306, 3)
        Me.grbSync.Name = "grbSync"
        Me.grbSync.Size = New System.Drawing.Size(320, 208)
        Me.grbSync.TabIndex = 34
        Me.grbSync.TabStop = False
        Me.grbSync.Text = " Synchronization"
        '
        'lblBypassPllVoltage
        '
        Me.lblBypassPllVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBypassPllVoltage.Location = New System.Drawing.Point(63, 133)
        Me.lblBypassPllVoltage.Name = "lblBypassPllVoltage"
        Me.lblBypassPllVoltage.Size = New System.Drawing.Size(91, 21)
        Me.lblBypassPllVoltage.TabIndex = 443
        Me.lblBypassPllVoltage.Text = "Bypass PLL"
        Me.lblBypassPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBypassPllVoltage.valrevexDpName = "BypassPllVoltage"
        Me.lblBypassPllVoltage.valrevexGrpIndex = 1
        '
        'BypassPllVoltage
        '
        Me.BypassPllVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.BypassPllVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BypassPllVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BypassPllVoltage.ForeColor = System.Drawing.Color.Black
        Me.BypassPllVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.BypassPllVoltage.Location = New System.Drawing.Point(234, 133)
        Me.BypassPllVoltage.Name = "BypassPllVoltage"
        Me.BypassPllVoltage.Size = New System.Drawing.Size(78, 21)
        Me.BypassPllVoltage.TabIndex = 442
        Me.BypassPllVoltage.Text = "-"
        Me.BypassPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BypassPllVoltage.valrevexDisableBackColor = False
        Me.BypassPllVoltage.valrevexDisableText = False
        Me.BypassPllVoltage.valrevexDpName = "BypassPllVoltage"
        Me.BypassPllVoltage.valrevexGrpIndex = 1
        '
        'SfpPllVoltage
        '
        Me.SfpPllVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.SfpPllVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpPllVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpPllVoltage.ForeColor = System.Drawing.Color.Black
        Me.SfpPllVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.SfpPllVoltage.Location = New System.Drawing.Point(160, 133)
        Me.SfpPllVoltage.Name = "SfpPllVoltage"
        Me.SfpPllVoltage.Size = New System.Drawing.Size(72, 21)
        Me.SfpPllVoltage.TabIndex = 441
        Me.SfpPllVoltage.Text = "-"
        Me.SfpPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpPllVoltage.valrevexDisableBackColor = False
        Me.SfpPllVoltage.valrevexDisableText = False
        Me.SfpPllVoltage.valrevexDpName = "SfpPllVoltage"
        Me.SfpPllVoltage.valrevexGrpIndex = 1
        '
        'lblSfpPllVoltage
        '
        Me.lblSfpPllVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpPllVoltage.Location = New System.Drawing.Point(7, 133)
        Me.lblSfpPllVoltage.Name = "lblSfpPllVoltage"
        Me.lblSfpPllVoltage.Size = New System.Drawing.Size(62, 21)
        Me.lblSfpPllVoltage.TabIndex = 440
        Me.lblSfpPllVoltage.Text = "SFP PLL /"
        Me.lblSfpPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpPllVoltage.valrevexDpName = "SfpPllVoltage"
        Me.lblSfpPllVoltage.valrevexGrpIndex = 1
        '
        'PllVoltage
        '
        Me.PllVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.PllVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PllVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PllVoltage.ForeColor = System.Drawing.Color.Black
        Me.PllVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.PllVoltage.Location = New System.Drawing.Point(160, 110)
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
        'lblPwmVoltage
        '
        Me.lblPwmVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPwmVoltage.Location = New System.Drawing.Point(69, 110)
        Me.lblPwmVoltage.Name = "lblPwmVoltage"
        Me.lblPwmVoltage.Size = New System.Drawing.Size(91, 21)
        Me.lblPwmVoltage.TabIndex = 44
        Me.lblPwmVoltage.Text = "PWM Voltage"
        Me.lblPwmVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPwmVoltage.valrevexDpName = "PwmVoltage"
        Me.lblPwmVoltage.valrevexGrpIndex = 1
        '
        'LineOffset
        '
        Me.LineOffset.BackColor = System.Drawing.SystemColors.Control
        Me.LineOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LineOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineOffset.ForeColor = System.Drawing.Color.Black
        Me.LineOffset.FormatToType = valrevexLabel.FormatType.None
        Me.LineOffset.Location = New System.Drawing.Point(160, 156)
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
        'SyncPriority
        '
        Me.SyncPriority.BackColor = System.Drawing.SystemColors.Window
        Me.SyncPriority.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SyncPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SyncPriority.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncPriority.ForeColor = System.Drawing.Color.Black
        Me.SyncPriority.FormatToType = valrevexComboBox.FormatType.None
        Me.SyncPriority.ItemHeight = 13
        Me.SyncPriority.Location = New System.Drawing.Point(160, 42)
        Me.SyncPriority.MaxDropDownItems = 10
        Me.SyncPriority.Name = "SyncPriority"
        Me.SyncPriority.Size = New System.Drawing.Size(152, 21)
        Me.SyncPriority.TabIndex = 38
        Me.SyncPriority.valrevexDisableText = False
        Me.SyncPriority.valrevexDpAdditionalValue = Nothing
        Me.SyncPriority.valrevexDpMax = 0
        Me.SyncPriority.valrevexDpMin = 0
        Me.SyncPriority.valrevexDpName = "SyncPriority"
        Me.SyncPriority.valrevexGrpIndex = 1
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
        Me.SyncType.Location = New System.Drawing.Point(160, 20)
        Me.SyncType.MaxDropDownItems = 10
        Me.SyncType.Name = "SyncType"
        Me.SyncType.Size = New System.Drawing.Size(152, 21)
        Me.SyncType.TabIndex = 36
        Me.SyncType.valrevexDisableText = False
        Me.SyncType.valrevexDpAdditionalValue = Nothing
        Me.SyncType.valrevexDpMax = 0
        Me.SyncType.valrevexDpMin = 0
        Me.SyncType.valrevexDpName = "SyncType"
        Me.SyncType.valrevexGrpIndex = 1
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
        Me.Clk2kAdvance.Location = New System.Drawing.Point(160, 64)
        Me.Clk2kAdvance.MaxDropDownItems = 10
        Me.Clk2kAdvance.Name = "Clk2kAdvance"
        Me.Clk2kAdvance.Size = New System.Drawing.Size(152, 21)
        Me.Clk2kAdvance.TabIndex = 40
        Me.Clk2kAdvance.valrevexDisableText = False
        Me.Clk2kAdvance.valrevexDpAdditionalValue = Nothing
        Me.Clk2kAdvance.valrevexDpMax = 0
        Me.Clk2kAdvance.valrevexDpMin = 0
        Me.Clk2kAdvance.valrevexDpName = "Clk2kAdvance"
        Me.Clk2kAdvance.valrevexGrpIndex = 1
        '
        'lblSyncPriority
        '
        Me.lblSyncPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncPriority.Location = New System.Drawing.Point(7, 42)
        Me.lblSyncPriority.Name = "lblSyncPriority"
        Me.lblSyncPriority.Size = New System.Drawing.Size(169, 21)
        Me.lblSyncPriority.TabIndex = 37
        Me.lblSyncPriority.Text = "Sync Priority"
        Me.lblSyncPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncPriority.valrevexDpName = "SyncPriority"
        Me.lblSyncPriority.valrevexGrpIndex = 1
        '
        'lblClk2kAdvance
        '
        Me.lblClk2kAdvance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClk2kAdvance.Location = New System.Drawing.Point(7, 64)
        Me.lblClk2kAdvance.Name = "lblClk2kAdvance"
        Me.lblClk2kAdvance.Size = New System.Drawing.Size(169, 21)
        Me.lblClk2kAdvance.TabIndex = 39
        Me.lblClk2kAdvance.Text = "Sync Advance"
        Me.lblClk2kAdvance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClk2kAdvance.valrevexDpName = "Clk2kAdvance"
        Me.lblClk2kAdvance.valrevexGrpIndex = 1
        '
        'Clk2kExtStatus
        '
        Me.Clk2kExtStatus.BackColor = System.Drawing.SystemColors.Control
        Me.Clk2kExtStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Clk2kExtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clk2kExtStatus.ForeColor = System.Drawing.Color.Black
        Me.Clk2kExtStatus.FormatToType = valrevexLabel.FormatType.None
        Me.Clk2kExtStatus.Location = New System.Drawing.Point(160, 179)
        Me.Clk2kExtStatus.Name = "Clk2kExtStatus"
        Me.Clk2kExtStatus.Size = New System.Drawing.Size(152, 21)
        Me.Clk2kExtStatus.TabIndex = 48
        Me.Clk2kExtStatus.Text = "-"
        Me.Clk2kExtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Clk2kExtStatus.valrevexDisableBackColor = False
        Me.Clk2kExtStatus.valrevexDisableText = False
        Me.Clk2kExtStatus.valrevexDpName = "Clk2kExtStatus"
        Me.Clk2kExtStatus.valrevexGrpIndex = 1
        '
        'PwmVoltage
        '
        Me.PwmVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.PwmVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PwmVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PwmVoltage.ForeColor = System.Drawing.Color.Black
        Me.PwmVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.PwmVoltage.Location = New System.Drawing.Point(234, 110)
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
        'TimingSource
        '
        Me.TimingSource.BackColor = System.Drawing.SystemColors.Control
        Me.TimingSource.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TimingSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimingSource.ForeColor = System.Drawing.Color.Black
        Me.TimingSource.FormatToType = valrevexLabel.FormatType.None
        Me.TimingSource.Location = New System.Drawing.Point(160, 87)
        Me.TimingSource.Name = "TimingSource"
        Me.TimingSource.Size = New System.Drawing.Size(152, 21)
        Me.TimingSource.TabIndex = 42
        Me.TimingSource.Text = "-"
        Me.TimingSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TimingSource.valrevexDisableBackColor = False
        Me.TimingSource.valrevexDisableText = False
        Me.TimingSource.valrevexDpName = "TimingSource"
        Me.TimingSource.valrevexGrpIndex = 1
        '
        'lblClk2kExtStatus
        '
        Me.lblClk2kExtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClk2kExtStatus.Location = New System.Drawing.Point(7, 179)
        Me.lblClk2kExtStatus.Name = "lblClk2kExtStatus"
        Me.lblClk2kExtStatus.Size = New System.Drawing.Size(153, 21)
        Me.lblClk2kExtStatus.TabIndex = 47
        Me.lblClk2kExtStatus.Text = "External 2kHz"
        Me.lblClk2kExtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClk2kExtStatus.valrevexDpName = "Clk2kExtStatus"
        Me.lblClk2kExtStatus.valrevexGrpIndex = 1
        '
        'lblTimingSource
        '
        Me.lblTimingSource.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimingSource.Location = New System.Drawing.Point(7, 87)
        Me.lblTimingSource.Name = "lblTimingSource"
        Me.lblTimingSource.Size = New System.Drawing.Size(169, 21)
        Me.lblTimingSource.TabIndex = 41
        Me.lblTimingSource.Text = "Timing Source"
        Me.lblTimingSource.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTimingSource.valrevexDpName = "TimingSource"
        Me.lblTimingSource.valrevexGrpIndex = 1
        '
        'lblSyncType
        '
        Me.lblSyncType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncType.Location = New System.Drawing.Point(7, 20)
        Me.lblSyncType.Name = "lblSyncType"
        Me.lblSyncType.Size = New System.Drawing.Size(169, 20)
        Me.lblSyncType.TabIndex = 35
        Me.lblSyncType.Text = "Node Type"
        Me.lblSyncType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncType.valrevexDpName = "SyncType"
        Me.lblSyncType.valrevexGrpIndex = 1
        '
        'CompOffset
        '
        Me.CompOffset.BackColor = System.Drawing.SystemColors.Control
        Me.CompOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompOffset.ForeColor = System.Drawing.Color.Black
        Me.CompOffset.FormatToType = valrevexLabel.FormatType.None
        Me.CompOffset.Location = New System.Drawing.Point(234, 156)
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
        Me.lblCompOffset.Location = New System.Drawing.Point(43, 156)
        Me.lblCompOffset.Name = "lblCompOffset"
        Me.lblCompOffset.Size = New System.Drawing.Size(113, 21)
        Me.lblCompOffset.TabIndex = 439
        Me.lblCompOffset.Text = "Comp.Freq.Offset"
        Me.lblCompOffset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompOffset.valrevexDpName = "CompanionOffset"
        Me.lblCompOffset.valrevexGrpIndex = 1
        '
        'lblLineOffset
        '
        Me.lblLineOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineOffset.Location = New System.Drawing.Point(7, 156)
        Me.lblLineOffset.Name = "lblLineOffset"
        Me.lblLineOffset.Size = New System.Drawing.Size(41, 21)
        Me.lblLineOffset.TabIndex = 436
        Me.lblLineOffset.Text = "Line /"
        Me.lblLineOffset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineOffset.valrevexDpName = "PPM offset"
        Me.lblLineOffset.valrevexGrpIndex = 1
        '
        'lblPllVoltage
        '
        Me.lblPllVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPllVoltage.Location = New System.Drawing.Point(7, 110)
        Me.lblPllVoltage.Name = "lblPllVoltage"
        Me.lblPllVoltage.Size = New System.Drawing.Size(73, 21)
        Me.lblPllVoltage.TabIndex = 43
        Me.lblPllVoltage.Text = "Main PLL /"
        Me.lblPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPllVoltage.valrevexDpName = "PllVoltage"
        Me.lblPllVoltage.valrevexGrpIndex = 1
        '
        'grbSSM
        '
        Me.grbSSM.Controls.Add(Me.TreatSsm0AsDus)
        Me.grbSSM.Controls.Add(Me.SsmCompanion)
        Me.grbSSM.Controls.Add(Me.SsmInternal)
        Me.grbSSM.Controls.Add(Me.SsmTransmit)
        Me.grbSSM.Controls.Add(Me.SsmReceive)
        Me.grbSSM.Controls.Add(Me.lblSsmInternal)
        Me.grbSSM.Controls.Add(Me.lblSsmCompanion)
        Me.grbSSM.Controls.Add(Me.lblSsmReceive)
        Me.grbSSM.Controls.Add(Me.lblSsmTransmit)
        Me.grbSSM.Controls.Add(Me.SsmCbwRcv)
        Me.grbSSM.Controls.Add(Me.lblSsmCbwRcv)
        Me.grbSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSSM.Location = New System.Drawing.Point(306, 214)
        Me.grbSSM.Name = "grbSSM"
        Me.grbSSM.Size = New System.Drawing.Size(320, 173)
        Me.grbSSM.TabIndex = 49
        Me.grbSSM.TabStop = False
        Me.grbSSM.Text = " SSM"
        '
        'TreatSsm0AsDus
        '
        Me.TreatSsm0AsDus.BackColor = System.Drawing.SystemColors.Window
        Me.TreatSsm0AsDus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TreatSsm0AsDus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreatSsm0AsDus.Location = New System.Drawing.Point(7, 22)
        Me.TreatSsm0AsDus.Name = "TreatSsm0AsDus"
        Me.TreatSsm0AsDus.Size = New System.Drawing.Size(305, 21)
        Me.TreatSsm0AsDus.TabIndex = 87
        Me.TreatSsm0AsDus.Text = "Treat SSM=0 (QL unknown) as DUS"
        Me.TreatSsm0AsDus.UseVisualStyleBackColor = False
        Me.TreatSsm0AsDus.valrevexDisableBackColor = False
        Me.TreatSsm0AsDus.valrevexDisableText = False
        Me.TreatSsm0AsDus.valrevexDpName = "TreatSsm0AsDus"
        Me.TreatSsm0AsDus.valrevexGrpIndex = 1
        '
        'SsmCompanion
        '
        Me.SsmCompanion.BackColor = System.Drawing.SystemColors.Control
        Me.SsmCompanion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmCompanion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmCompanion.ForeColor = System.Drawing.Color.Black
        Me.SsmCompanion.FormatToType = valrevexLabel.FormatType.None
        Me.SsmCompanion.Location = New System.Drawing.Point(144, 115)
        Me.SsmCompanion.Name = "SsmCompanion"
        Me.SsmCompanion.Size = New System.Drawing.Size(168, 21)
        Me.SsmCompanion.TabIndex = 59
        Me.SsmCompanion.Text = "-"
        Me.SsmCompanion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SsmCompanion.valrevexDisableBackColor = False
        Me.SsmCompanion.valrevexDisableText = False
        Me.SsmCompanion.valrevexDpName = "SsmCompanion"
        Me.SsmCompanion.valrevexGrpIndex = 1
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
        Me.SsmInternal.Location = New System.Drawing.Point(144, 46)
        Me.SsmInternal.MaxDropDownItems = 10
        Me.SsmInternal.Name = "SsmInternal"
        Me.SsmInternal.Size = New System.Drawing.Size(168, 21)
        Me.SsmInternal.TabIndex = 53
        Me.SsmInternal.valrevexDisableText = False
        Me.SsmInternal.valrevexDpAdditionalValue = Nothing
        Me.SsmInternal.valrevexDpMax = 0
        Me.SsmInternal.valrevexDpMin = 0
        Me.SsmInternal.valrevexDpName = "SsmInternal"
        Me.SsmInternal.valrevexGrpIndex = 1
        '
        'SsmTransmit
        '
        Me.SsmTransmit.BackColor = System.Drawing.SystemColors.Control
        Me.SsmTransmit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmTransmit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmTransmit.ForeColor = System.Drawing.Color.Black
        Me.SsmTransmit.FormatToType = valrevexLabel.FormatType.None
        Me.SsmTransmit.Location = New System.Drawing.Point(144, 69)
        Me.SsmTransmit.Name = "SsmTransmit"
        Me.SsmTransmit.Size = New System.Drawing.Size(168, 21)
        Me.SsmTransmit.TabIndex = 55
        Me.SsmTransmit.Text = "-"
        Me.SsmTransmit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SsmTransmit.valrevexDisableBackColor = False
        Me.SsmTransmit.valrevexDisableText = False
        Me.SsmTransmit.valrevexDpName = "SsmTransmit"
        Me.SsmTransmit.valrevexGrpIndex = 1
        '
        'SsmReceive
        '
        Me.SsmReceive.BackColor = System.Drawing.SystemColors.Control
        Me.SsmReceive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmReceive.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmReceive.ForeColor = System.Drawing.Color.Black
        Me.SsmReceive.FormatToType = valrevexLabel.FormatType.None
        Me.SsmReceive.Location = New System.Drawing.Point(144, 92)
        Me.SsmReceive.Name = "SsmReceive"
        Me.SsmReceive.Size = New System.Drawing.Size(168, 21)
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
        Me.lblSsmInternal.Location = New System.Drawing.Point(7, 46)
        Me.lblSsmInternal.Name = "lblSsmInternal"
        Me.lblSsmInternal.Size = New System.Drawing.Size(145, 21)
        Me.lblSsmInternal.TabIndex = 52
        Me.lblSsmInternal.Text = "Force Transmit SSM"
        Me.lblSsmInternal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmInternal.valrevexDpName = "SsmInternal"
        Me.lblSsmInternal.valrevexGrpIndex = 1
        '
        'lblSsmCompanion
        '
        Me.lblSsmCompanion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmCompanion.Location = New System.Drawing.Point(6, 115)
        Me.lblSsmCompanion.Name = "lblSsmCompanion"
        Me.lblSsmCompanion.Size = New System.Drawing.Size(146, 21)
        Me.lblSsmCompanion.TabIndex = 58
        Me.lblSsmCompanion.Text = "Companion SSM"
        Me.lblSsmCompanion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmCompanion.valrevexDpName = "SsmCompanion"
        Me.lblSsmCompanion.valrevexGrpIndex = 1
        '
        'lblSsmReceive
        '
        Me.lblSsmReceive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmReceive.Location = New System.Drawing.Point(7, 92)
        Me.lblSsmReceive.Name = "lblSsmReceive"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

End Class
