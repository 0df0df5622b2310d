' OC12's InitializeComponent, which no file held.
Partial Class OC12

    ' Laid out for OC12 in the style of its nearest sibling, Stm16 (controls of the same name take
    ' Stm16's settings, else OC3's or STM1's); the controls no sibling has are placed in the group their
    ' name belongs to, bound to the datapoint of their name.
    ' Placed as in Stm16's boxes: caption/value rows in two columns on the Main tab, one row per STS on
    ' the STS and Errors tabs; controls that no code uses and no datapoint binds are hidden.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabUnit = New System.Windows.Forms.TabPage()
        Me.grbSync = New System.Windows.Forms.GroupBox()
        Me.grbSonet = New System.Windows.Forms.GroupBox()
        Me.grbOptics = New System.Windows.Forms.GroupBox()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.grbTrace = New System.Windows.Forms.GroupBox()
        Me.grbSSM = New System.Windows.Forms.GroupBox()
        Me.TraceRcv = New ValrevexControls.valrevexTextBox()
        Me.SsmInternal = New ValrevexControls.valrevexComboBox()
        Me.Clk2kAdvance = New ValrevexControls.valrevexComboBox()
        Me.SyncType = New ValrevexControls.valrevexComboBox()
        Me.SyncPriority = New ValrevexControls.valrevexComboBox()
        Me.lblSignalStatus = New ValrevexControls.valrevexHeader()
        Me.SignalStatus = New ValrevexControls.valrevexLabel()
        Me.OpticRcvLevel = New ValrevexControls.valrevexLabel()
        Me.lblOpticRcvLevel = New ValrevexControls.valrevexHeader()
        Me.LaserCurrent = New ValrevexControls.valrevexLabel()
        Me.FotTemperature = New ValrevexControls.valrevexLabel()
        Me.lblFotTemperature = New ValrevexControls.valrevexHeader()
        Me.lblLaserCurrent = New ValrevexControls.valrevexHeader()
        Me.lblFotId = New ValrevexControls.valrevexHeader()
        Me.FotId = New ValrevexControls.valrevexLabel()
        Me.UnitStatus = New ValrevexControls.valrevexLabel()
        Me.lblClk2kAdvance = New ValrevexControls.valrevexHeader()
        Me.UnitTemperature = New ValrevexControls.valrevexLabel()
        Me.lblUnitTemperature = New ValrevexControls.valrevexHeader()
        Me.lblUnitStatus = New ValrevexControls.valrevexHeader()
        Me.lblOpticLevelFail = New ValrevexControls.valrevexHeader()
        Me.lblOpticLevelAlm = New ValrevexControls.valrevexHeader()
        Me.lblSyncType = New ValrevexControls.valrevexHeader()
        Me.lblSyncPriority = New ValrevexControls.valrevexHeader()
        Me.lblSsmReceive = New ValrevexControls.valrevexHeader()
        Me.SsmTransmit = New ValrevexControls.valrevexLabel()
        Me.lblSsmTransmit = New ValrevexControls.valrevexHeader()
        Me.SsmReceive = New ValrevexControls.valrevexLabel()
        Me.lblSsmInternal = New ValrevexControls.valrevexHeader()
        Me.TraceXmt = New ValrevexControls.valrevexLabel()
        Me.lblTraceRcv = New ValrevexControls.valrevexHeader()
        Me.lblTraceXmt = New ValrevexControls.valrevexHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.B1History = New System.Windows.Forms.ListView()
        Me.grpB1Hist = New System.Windows.Forms.GroupBox()
        Me.ValrevexComboBox23 = New ValrevexControls.valrevexComboBox()
        Me.ValrevexHeader3 = New ValrevexControls.valrevexHeader()
        Me.grpSTS = New System.Windows.Forms.GroupBox()
        Me.lblLoopbackPath = New ValrevexControls.valrevexHeader()
        Me.lblB1BerThreshold = New ValrevexControls.valrevexHeader()
        Me.B1BerThreshold = New ValrevexControls.valrevexComboBox()
        Me.lblPmDataClear = New ValrevexControls.valrevexHeader()
        Me.PmDataClear = New ValrevexControls.valrevexComboBox()
        Me.CvPt = New ValrevexControls.valrevexLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CvLfe = New ValrevexControls.valrevexLabel()
        Me.BerLfe = New ValrevexControls.valrevexLabel()
        Me.SesL = New ValrevexControls.valrevexLabel()
        Me.EsL = New ValrevexControls.valrevexLabel()
        Me.SesS = New ValrevexControls.valrevexLabel()
        Me.EsS = New ValrevexControls.valrevexLabel()
        Me.CvL = New ValrevexControls.valrevexLabel()
        Me.CvS = New ValrevexControls.valrevexLabel()
        Me.BerL = New ValrevexControls.valrevexLabel()
        Me.BerS = New ValrevexControls.valrevexLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tabError = New System.Windows.Forms.TabPage()
        Me.TabHistory = New System.Windows.Forms.TabPage()
        Me.TabVT = New System.Windows.Forms.TabPage()
        Me.ValrevexHeader1 = New ValrevexControls.valrevexHeader()
        Me.B3BerThreshold = New ValrevexControls.valrevexComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.grpPathErrors = New System.Windows.Forms.GroupBox()
        Me.ValrevexHistOc121 = New ValrevexHistOc12()
        Me.B1CellPeriod = New ValrevexControls.valrevexComboBox()
        Me.lblB1CellPeriod = New ValrevexControls.valrevexHeader()
        Me.TabTsi = New System.Windows.Forms.TabPage()
        Me.tabSTS1 = New System.Windows.Forms.TabPage()
        Me.valrevexTsi = New ValrevexControls.valrevexTsiOC12()
        Me.NmsMode = New ValrevexControls.valrevexComboBox()
        Me.lblNmsMode = New valrevexHeader()
        Me.TabJifport = New System.Windows.Forms.TabPage()
        Me.grpJIFport = New System.Windows.Forms.GroupBox()
        Me.ValrevexJIFport = New valrevexJIFport()
        Me.grpVTinfo = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LoopbackMode = New valrevexComboBox()
        Me.lblLoopbackMode = New valrevexHeader()
        Me.ValrevexHeader2 = New valrevexHeader()
        Me.ForceAis = New valrevexComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblTimingSource = New valrevexHeader()
        Me.TimingSource = New valrevexLabel()
        Me.PwmVoltage = New valrevexLabel()
        Me.lblPwmVoltage = New valrevexHeader()
        Me.PllVoltage = New valrevexLabel()
        Me.lblPllVoltage = New valrevexHeader()
        Me.Clk2kExtStatus = New valrevexLabel()
        Me.lblClk2kExtStatus = New valrevexHeader()
        Me.ByPassAlarm = New valrevexComboBox()
        Me.lblByPassAlarm = New valrevexHeader()
        Me.TraceFormat = New valrevexComboBox()
        Me.lblTraceFormat = New valrevexHeader()
        Me.lblSsmMode = New valrevexHeader()
        Me.SsmMode = New valrevexComboBox()
        Me.TraceWanted = New valrevexTextBox()
        Me.lblTraceWanted = New valrevexHeader()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ValrevexCheckBox2 = New valrevexCheckBox()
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
        Me.OpticLevelFailAt = New valrevexSpinBoxText()
        Me.OpticLevelAlarmAt = New valrevexSpinBoxText()
        Me.CvPfe12 = New valrevexLabel()
        Me.BerPfe12 = New valrevexLabel()
        Me.CvP12 = New valrevexLabel()
        Me.BerP12 = New valrevexLabel()
        Me.CvPfe11 = New valrevexLabel()
        Me.BerPfe11 = New valrevexLabel()
        Me.CvP11 = New valrevexLabel()
        Me.BerP11 = New valrevexLabel()
        Me.CvPfe10 = New valrevexLabel()
        Me.BerPfe10 = New valrevexLabel()
        Me.CvP10 = New valrevexLabel()
        Me.BerP10 = New valrevexLabel()
        Me.CvPfe9 = New valrevexLabel()
        Me.BerPfe9 = New valrevexLabel()
        Me.CvP9 = New valrevexLabel()
        Me.BerP9 = New valrevexLabel()
        Me.CvPfe8 = New valrevexLabel()
        Me.BerPfe8 = New valrevexLabel()
        Me.CvP8 = New valrevexLabel()
        Me.BerP8 = New valrevexLabel()
        Me.CvPfe7 = New valrevexLabel()
        Me.BerPfe7 = New valrevexLabel()
        Me.CvP7 = New valrevexLabel()
        Me.BerP7 = New valrevexLabel()
        Me.CvPfe6 = New valrevexLabel()
        Me.BerPfe6 = New valrevexLabel()
        Me.CvP6 = New valrevexLabel()
        Me.BerP6 = New valrevexLabel()
        Me.CvPfe5 = New valrevexLabel()
        Me.BerPfe5 = New valrevexLabel()
        Me.CvP5 = New valrevexLabel()
        Me.BerP5 = New valrevexLabel()
        Me.CvPfe4 = New valrevexLabel()
        Me.BerPfe4 = New valrevexLabel()
        Me.CvP4 = New valrevexLabel()
        Me.BerP4 = New valrevexLabel()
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
        Me.lblSTS12 = New System.Windows.Forms.Label()
        Me.SesP8 = New valrevexLabel()
        Me.EsP8 = New valrevexLabel()
        Me.SesP7 = New valrevexLabel()
        Me.EsP7 = New valrevexLabel()
        Me.SesP6 = New valrevexLabel()
        Me.EsP6 = New valrevexLabel()
        Me.SesP5 = New valrevexLabel()
        Me.EsP5 = New valrevexLabel()
        Me.SesP4 = New valrevexLabel()
        Me.EsP4 = New valrevexLabel()
        Me.SesP3 = New valrevexLabel()
        Me.EsP3 = New valrevexLabel()
        Me.SesP2 = New valrevexLabel()
        Me.EsP2 = New valrevexLabel()
        Me.SesP1 = New valrevexLabel()
        Me.EsP1 = New valrevexLabel()
        Me.lblPortX = New System.Windows.Forms.Label()
        Me.lblCbwF = New System.Windows.Forms.Label()
        Me.lblCbwE = New System.Windows.Forms.Label()
        Me.lblCbwD = New System.Windows.Forms.Label()
        Me.lblCbwC = New System.Windows.Forms.Label()
        Me.lblCbwB = New System.Windows.Forms.Label()
        Me.lblCbwA = New System.Windows.Forms.Label()
        Me.CbwStatusF = New valrevexLabel()
        Me.CbwStatusE = New valrevexLabel()
        Me.CbwStatusD = New valrevexLabel()
        Me.CbwStatusC = New valrevexLabel()
        Me.CbwStatusB = New valrevexLabel()
        Me.CbwStatusA = New valrevexLabel()
        Me.RestoreTime = New valrevexComboBox()
        Me.lblRestoreTime = New valrevexHeader()
        Me.LoopbackModePoh = New valrevexLabel()
        Me.VtStatus = New Global.VALREVEX.valrevexGridColumn()
        Me.VtOnline = New Global.VALREVEX.valrevexGridColumn()
        Me.VtRdi = New Global.VALREVEX.valrevexGridColumn()
        Me.VtTest = New Global.VALREVEX.valrevexGridColumn()
        Me.VtType = New Global.VALREVEX.valrevexGridColumn()
        Me.VtJifPortSlot = New Global.VALREVEX.valrevexGridColumn()
        Me.VtJifPort = New Global.VALREVEX.valrevexGridColumn()
        Me.lblVtStatus = New valrevexHeader()
        Me.lblVtOnline = New valrevexHeader()
        Me.lblVtRdi = New valrevexHeader()
        Me.lblVtTest = New valrevexHeader()
        Me.lblVtType = New valrevexHeader()
        Me.lblVtJifPort = New valrevexHeader()
        Me.lblVtJifPortSlot = New valrevexHeader()
        Me.lblvt = New System.Windows.Forms.Label()
        Me.ColumnChNums = New EnumColumn()
        Me.SsmCompanion = New valrevexLabel()
        Me.lblSsmCompanion = New valrevexHeader()
        Me.lblSTS1 = New System.Windows.Forms.Label()
        Me.lblStsNum12 = New System.Windows.Forms.Label()
        Me.lblStsNum11 = New System.Windows.Forms.Label()
        Me.lblStsNum10 = New System.Windows.Forms.Label()
        Me.lblStsNum9 = New System.Windows.Forms.Label()
        Me.lblStsNum8 = New System.Windows.Forms.Label()
        Me.lblStsNum7 = New System.Windows.Forms.Label()
        Me.lblStsNum6 = New System.Windows.Forms.Label()
        Me.lblStsNum5 = New System.Windows.Forms.Label()
        Me.lblStsNum4 = New System.Windows.Forms.Label()
        Me.lblStsNum3 = New System.Windows.Forms.Label()
        Me.lblStsNum2 = New System.Windows.Forms.Label()
        Me.lblStsNum1 = New System.Windows.Forms.Label()
        Me.lblStsType = New valrevexHeader()
        Me.lblStsStatus = New valrevexHeader()
        Me.StsType12 = New valrevexComboBox()
        Me.StsType11 = New valrevexComboBox()
        Me.StsType10 = New valrevexComboBox()
        Me.StsType9 = New valrevexComboBox()
        Me.StsType8 = New valrevexComboBox()
        Me.StsType7 = New valrevexComboBox()
        Me.StsType6 = New valrevexComboBox()
        Me.StsType5 = New valrevexComboBox()
        Me.StsType4 = New valrevexComboBox()
        Me.StsType3 = New valrevexComboBox()
        Me.StsType2 = New valrevexComboBox()
        Me.StsType1 = New valrevexComboBox()
        Me.StsStatus12 = New valrevexLabel()
        Me.StsStatus11 = New valrevexLabel()
        Me.StsStatus10 = New valrevexLabel()
        Me.StsStatus9 = New valrevexLabel()
        Me.StsStatus8 = New valrevexLabel()
        Me.StsStatus7 = New valrevexLabel()
        Me.StsStatus6 = New valrevexLabel()
        Me.StsStatus5 = New valrevexLabel()
        Me.StsStatus4 = New valrevexLabel()
        Me.StsStatus3 = New valrevexLabel()
        Me.StsStatus2 = New valrevexLabel()
        Me.StsStatus1 = New valrevexLabel()
        Me.lblStsCbwSlot = New valrevexHeader()
        Me.lblStsCbw = New valrevexHeader()
        Me.StsCbwSlot12 = New valrevexLabel()
        Me.StsCbw12 = New valrevexLabel()
        Me.StsCbwSlot11 = New valrevexLabel()
        Me.StsCbw11 = New valrevexLabel()
        Me.StsCbwSlot10 = New valrevexLabel()
        Me.StsCbw10 = New valrevexLabel()
        Me.StsCbwSlot9 = New valrevexLabel()
        Me.StsCbw9 = New valrevexLabel()
        Me.StsCbwSlot8 = New valrevexLabel()
        Me.StsCbw8 = New valrevexLabel()
        Me.StsCbwSlot7 = New valrevexLabel()
        Me.StsCbw7 = New valrevexLabel()
        Me.StsCbwSlot6 = New valrevexLabel()
        Me.StsCbw6 = New valrevexLabel()
        Me.StsCbwSlot5 = New valrevexLabel()
        Me.StsCbw5 = New valrevexLabel()
        Me.StsCbwSlot4 = New valrevexLabel()
        Me.StsCbw4 = New valrevexLabel()
        Me.StsCbwSlot3 = New valrevexLabel()
        Me.StsCbw3 = New valrevexLabel()
        Me.StsCbwSlot2 = New valrevexLabel()
        Me.StsCbw2 = New valrevexLabel()
        Me.StsCbwSlot1 = New valrevexLabel()
        Me.StsCbw1 = New valrevexLabel()
        Me.ForceAisPath12 = New valrevexComboBox()
        Me.LoopbackPath12 = New valrevexComboBox()
        Me.ForceAisPath11 = New valrevexComboBox()
        Me.LoopbackPath11 = New valrevexComboBox()
        Me.ForceAisPath10 = New valrevexComboBox()
        Me.LoopbackPath10 = New valrevexComboBox()
        Me.ForceAisPath9 = New valrevexComboBox()
        Me.LoopbackPath9 = New valrevexComboBox()
        Me.ForceAisPath8 = New valrevexComboBox()
        Me.LoopbackPath8 = New valrevexComboBox()
        Me.ForceAisPath7 = New valrevexComboBox()
        Me.LoopbackPath7 = New valrevexComboBox()
        Me.ForceAisPath6 = New valrevexComboBox()
        Me.LoopbackPath6 = New valrevexComboBox()
        Me.ForceAisPath5 = New valrevexComboBox()
        Me.LoopbackPath5 = New valrevexComboBox()
        Me.ForceAisPath4 = New valrevexComboBox()
        Me.LoopbackPath4 = New valrevexComboBox()
        Me.ForceAisPath3 = New valrevexComboBox()
        Me.LoopbackPath3 = New valrevexComboBox()
        Me.ForceAisPath2 = New valrevexComboBox()
        Me.LoopbackPath2 = New valrevexComboBox()
        Me.lblForceAisPath = New valrevexHeader()
        Me.ForceAisPath1 = New valrevexComboBox()
        Me.LoopbackPath1 = New valrevexComboBox()
        Me.SesP12 = New valrevexLabel()
        Me.EsP12 = New valrevexLabel()
        Me.SesP11 = New valrevexLabel()
        Me.EsP11 = New valrevexLabel()
        Me.SesP10 = New valrevexLabel()
        Me.EsP10 = New valrevexLabel()
        Me.SesP9 = New valrevexLabel()
        Me.EsP9 = New valrevexLabel()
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
        Me.grpVTinfo.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabUnit
        '
        Me.tabUnit.Controls.Add(Me.grbSync)
        Me.tabUnit.Controls.Add(Me.grbSonet)
        Me.tabUnit.Controls.Add(Me.grbOptics)
        Me.tabUnit.Controls.Add(Me.grbTrace)
        Me.tabUnit.Controls.Add(Me.grbSSM)
        Me.tabUnit.Controls.Add(Me.GroupBox2)
        Me.tabUnit.Controls.Add(Me.GroupBox1)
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
        Me.grbSync.Location = New System.Drawing.Point(321, 6)
        Me.grbSync.Name = "grbSync"
        Me.grbSync.Size = New System.Drawing.Size(305, 183)
        Me.grbSync.TabIndex = 34
        Me.grbSync.TabStop = False
        Me.grbSync.Text = " Synchronization"
        '
        'grbSonet
        '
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
        Me.grbSonet.Controls.Add(Me.NmsMode)
        Me.grbSonet.Controls.Add(Me.lblNmsMode)
        Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSonet.Location = New System.Drawing.Point(321, 334)
        Me.grbSonet.Name = "grbSonet"
        Me.grbSonet.Size = New System.Drawing.Size(305, 160)
        Me.grbSonet.TabIndex = 60
        Me.grbSonet.TabStop = False
        Me.grbSonet.Text = " Monitor"
        '
        'grbOptics
        '
        Me.grbOptics.Controls.Add(Me.OpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblOpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.LaserCurrent)
        Me.grbOptics.Controls.Add(Me.FotTemperature)
        Me.grbOptics.Controls.Add(Me.lblFotTemperature)
        Me.grbOptics.Controls.Add(Me.lblLaserCurrent)
        Me.grbOptics.Controls.Add(Me.lblFotId)
        Me.grbOptics.Controls.Add(Me.FotId)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelFail)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelAlm)
        Me.grbOptics.Controls.Add(Me.ValrevexHeader3)
        Me.grbOptics.Controls.Add(Me.OpticLevelFailAt)
        Me.grbOptics.Controls.Add(Me.OpticLevelAlarmAt)
        Me.grbOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOptics.Location = New System.Drawing.Point(8, 6)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(305, 160)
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
        Me.grbTrace.Location = New System.Drawing.Point(8, 170)
        Me.grbTrace.Name = "grbTrace"
        Me.grbTrace.Size = New System.Drawing.Size(305, 114)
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
        Me.grbSSM.Controls.Add(Me.ValrevexHeader2)
        Me.grbSSM.Controls.Add(Me.lblSsmMode)
        Me.grbSSM.Controls.Add(Me.SsmMode)
        Me.grbSSM.Controls.Add(Me.SsmCompanion)
        Me.grbSSM.Controls.Add(Me.lblSsmCompanion)
        Me.grbSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSSM.Location = New System.Drawing.Point(321, 193)
        Me.grbSSM.Name = "grbSSM"
        Me.grbSSM.Size = New System.Drawing.Size(305, 137)
        Me.grbSSM.TabIndex = 49
        Me.grbSSM.TabStop = False
        Me.grbSSM.Text = " SSM"
        '
        'TraceRcv
        '
        Me.TraceRcv.BackColor = System.Drawing.SystemColors.Window
        Me.TraceRcv.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceRcv.ForeColor = System.Drawing.Color.Black
        Me.TraceRcv.Location = New System.Drawing.Point(152, 87)
        Me.TraceRcv.MaxLength = 15
        Me.TraceRcv.Name = "TraceRcv"
        Me.TraceRcv.Size = New System.Drawing.Size(145, 20)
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
        Me.SsmInternal.Location = New System.Drawing.Point(152, 41)
        Me.SsmInternal.MaxDropDownItems = 10
        Me.SsmInternal.Name = "SsmInternal"
        Me.SsmInternal.Size = New System.Drawing.Size(145, 21)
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
        Me.Clk2kAdvance.Location = New System.Drawing.Point(152, 64)
        Me.Clk2kAdvance.MaxDropDownItems = 10
        Me.Clk2kAdvance.Name = "Clk2kAdvance"
        Me.Clk2kAdvance.Size = New System.Drawing.Size(145, 21)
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
        Me.SyncType.Location = New System.Drawing.Point(152, 18)
        Me.SyncType.MaxDropDownItems = 10
        Me.SyncType.Name = "SyncType"
        Me.SyncType.Size = New System.Drawing.Size(145, 21)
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
        Me.SyncPriority.Location = New System.Drawing.Point(152, 41)
        Me.SyncPriority.MaxDropDownItems = 10
        Me.SyncPriority.Name = "SyncPriority"
        Me.SyncPriority.Size = New System.Drawing.Size(145, 21)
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
        Me.lblSignalStatus.Location = New System.Drawing.Point(8, 41)
        Me.lblSignalStatus.Name = "lblSignalStatus"
        Me.lblSignalStatus.Size = New System.Drawing.Size(144, 21)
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
        Me.SignalStatus.Location = New System.Drawing.Point(152, 41)
        Me.SignalStatus.Name = "SignalStatus"
        Me.SignalStatus.Size = New System.Drawing.Size(145, 21)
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
        Me.OpticRcvLevel.Location = New System.Drawing.Point(152, 18)
        Me.OpticRcvLevel.Name = "OpticRcvLevel"
        Me.OpticRcvLevel.Size = New System.Drawing.Size(145, 21)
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
        Me.lblOpticRcvLevel.Size = New System.Drawing.Size(144, 21)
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
        Me.LaserCurrent.Location = New System.Drawing.Point(152, 110)
        Me.LaserCurrent.Name = "LaserCurrent"
        Me.LaserCurrent.Size = New System.Drawing.Size(145, 21)
        Me.LaserCurrent.TabIndex = 10
        Me.LaserCurrent.Text = "-"
        Me.LaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LaserCurrent.valrevexDisableBackColor = False
        Me.LaserCurrent.valrevexDisableText = False
        Me.LaserCurrent.valrevexDpName = "LaserCurrent"
        Me.LaserCurrent.valrevexGrpIndex = 1
        '
        'FotTemperature
        '
        Me.FotTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.FotTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FotTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FotTemperature.ForeColor = System.Drawing.Color.Black
        Me.FotTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.FotTemperature.Location = New System.Drawing.Point(152, 64)
        Me.FotTemperature.Name = "FotTemperature"
        Me.FotTemperature.Size = New System.Drawing.Size(145, 21)
        Me.FotTemperature.TabIndex = 30
        Me.FotTemperature.Text = "-"
        Me.FotTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FotTemperature.valrevexDisableBackColor = False
        Me.FotTemperature.valrevexDisableText = False
        Me.FotTemperature.valrevexDpName = "FotTemperature"
        Me.FotTemperature.valrevexGrpIndex = 1
        '
        'lblFotTemperature
        '
        Me.lblFotTemperature.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotTemperature.Location = New System.Drawing.Point(8, 64)
        Me.lblFotTemperature.Name = "lblFotTemperature"
        Me.lblFotTemperature.Size = New System.Drawing.Size(144, 21)
        Me.lblFotTemperature.TabIndex = 31
        Me.lblFotTemperature.Text = "FOT Temperature"
        Me.lblFotTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotTemperature.valrevexDpName = "FotTemperature"
        Me.lblFotTemperature.valrevexGrpIndex = 1
        '
        'lblLaserCurrent
        '
        Me.lblLaserCurrent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaserCurrent.Location = New System.Drawing.Point(8, 110)
        Me.lblLaserCurrent.Name = "lblLaserCurrent"
        Me.lblLaserCurrent.Size = New System.Drawing.Size(144, 21)
        Me.lblLaserCurrent.TabIndex = 9
        Me.lblLaserCurrent.Text = "Laser Current"
        Me.lblLaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLaserCurrent.valrevexDpName = "LaserCurrent"
        Me.lblLaserCurrent.valrevexGrpIndex = 1
        '
        'lblFotId
        '
        Me.lblFotId.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotId.Location = New System.Drawing.Point(8, 133)
        Me.lblFotId.Name = "lblFotId"
        Me.lblFotId.Size = New System.Drawing.Size(144, 21)
        Me.lblFotId.TabIndex = 13
        Me.lblFotId.Text = "Type"
        Me.lblFotId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotId.valrevexDpName = "FiberMode"
        Me.lblFotId.valrevexGrpIndex = 1
        '
        'FotId
        '
        Me.FotId.BackColor = System.Drawing.SystemColors.Control
        Me.FotId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FotId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FotId.ForeColor = System.Drawing.Color.Black
        Me.FotId.FormatToType = valrevexLabel.FormatType.None
        Me.FotId.Location = New System.Drawing.Point(152, 133)
        Me.FotId.Name = "FotId"
        Me.FotId.Size = New System.Drawing.Size(145, 21)
        Me.FotId.TabIndex = 35
        Me.FotId.Text = "-"
        Me.FotId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FotId.valrevexDisableBackColor = False
        Me.FotId.valrevexDisableText = False
        Me.FotId.valrevexDpName = "FotId"
        Me.FotId.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(152, 64)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(145, 21)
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
        Me.lblClk2kAdvance.Location = New System.Drawing.Point(8, 64)
        Me.lblClk2kAdvance.Name = "lblClk2kAdvance"
        Me.lblClk2kAdvance.Size = New System.Drawing.Size(144, 21)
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
        Me.UnitTemperature.Location = New System.Drawing.Point(152, 87)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(145, 21)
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
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 87)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(144, 21)
        Me.lblUnitTemperature.TabIndex = 67
        Me.lblUnitTemperature.Text = "Top Board Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "TopBoardTemp"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 64)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(144, 21)
        Me.lblUnitStatus.TabIndex = 63
        Me.lblUnitStatus.Text = "Unit Status "
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'lblOpticLevelFail
        '
        Me.lblOpticLevelFail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelFail.Location = New System.Drawing.Point(8, 87)
        Me.lblOpticLevelFail.Name = "lblOpticLevelFail"
        Me.lblOpticLevelFail.Size = New System.Drawing.Size(144, 21)
        Me.lblOpticLevelFail.TabIndex = 7
        Me.lblOpticLevelFail.Text = "Optic Level Fail @"
        Me.lblOpticLevelFail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelFail.valrevexDpName = "OpticLevelFailAt"
        Me.lblOpticLevelFail.valrevexGrpIndex = 1
        '
        'lblOpticLevelAlm
        '
        Me.lblOpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelAlm.Location = New System.Drawing.Point(8, 41)
        Me.lblOpticLevelAlm.Name = "lblOpticLevelAlm"
        Me.lblOpticLevelAlm.Size = New System.Drawing.Size(144, 21)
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
        Me.lblSyncType.Size = New System.Drawing.Size(144, 21)
        Me.lblSyncType.TabIndex = 35
        Me.lblSyncType.Text = "Node Type"
        Me.lblSyncType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncType.valrevexDpName = "SyncType"
        Me.lblSyncType.valrevexGrpIndex = 1
        '
        'lblSyncPriority
        '
        Me.lblSyncPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncPriority.Location = New System.Drawing.Point(8, 41)
        Me.lblSyncPriority.Name = "lblSyncPriority"
        Me.lblSyncPriority.Size = New System.Drawing.Size(144, 21)
        Me.lblSyncPriority.TabIndex = 37
        Me.lblSyncPriority.Text = "Sync Priority"
        Me.lblSyncPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncPriority.valrevexDpName = "SyncPriority"
        Me.lblSyncPriority.valrevexGrpIndex = 1
        '
        'lblSsmReceive
        '
        Me.lblSsmReceive.Name = "lblSsmReceive"
        Me.lblSsmReceive.Size = New System.Drawing.Size(144, 21)
        Me.lblSsmReceive.TabIndex = 56
        Me.lblSsmReceive.Text = "Receive SSM"
        Me.lblSsmReceive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmReceive.valrevexDpName = "SsmReceive"
        Me.lblSsmReceive.valrevexGrpIndex = 1
        Me.lblSsmReceive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmReceive.Location = New System.Drawing.Point(8, 87)
        Me.lblSsmReceive.Name = "lblSsmReceive"
        '
        'SsmTransmit
        '
        Me.SsmTransmit.BackColor = System.Drawing.SystemColors.Control
        Me.SsmTransmit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmTransmit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmTransmit.ForeColor = System.Drawing.Color.Black
        Me.SsmTransmit.FormatToType = valrevexLabel.FormatType.None
        Me.SsmTransmit.Location = New System.Drawing.Point(152, 64)
        Me.SsmTransmit.Name = "SsmTransmit"
        Me.SsmTransmit.Size = New System.Drawing.Size(145, 21)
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
        Me.lblSsmTransmit.Location = New System.Drawing.Point(8, 64)
        Me.lblSsmTransmit.Name = "lblSsmTransmit"
        Me.lblSsmTransmit.Size = New System.Drawing.Size(144, 21)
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
        Me.SsmReceive.Location = New System.Drawing.Point(152, 87)
        Me.SsmReceive.Name = "SsmReceive"
        Me.SsmReceive.Size = New System.Drawing.Size(145, 21)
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
        Me.lblSsmInternal.Size = New System.Drawing.Size(144, 21)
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
        Me.TraceXmt.Location = New System.Drawing.Point(152, 41)
        Me.TraceXmt.Name = "TraceXmt"
        Me.TraceXmt.Size = New System.Drawing.Size(145, 21)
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
        Me.lblTraceRcv.Location = New System.Drawing.Point(8, 87)
        Me.lblTraceRcv.Name = "lblTraceRcv"
        Me.lblTraceRcv.Size = New System.Drawing.Size(144, 21)
        Me.lblTraceRcv.TabIndex = 20
        Me.lblTraceRcv.Text = "Received"
        Me.lblTraceRcv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceRcv.valrevexDpName = "TraceRcv"
        Me.lblTraceRcv.valrevexGrpIndex = 1
        '
        'lblTraceXmt
        '
        Me.lblTraceXmt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceXmt.Location = New System.Drawing.Point(8, 41)
        Me.lblTraceXmt.Name = "lblTraceXmt"
        Me.lblTraceXmt.Size = New System.Drawing.Size(144, 21)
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
        Me.B1History.Location = New System.Drawing.Point(8, 16)
        Me.B1History.Size = New System.Drawing.Size(600, 300)
        Me.B1History.Name = "B1History"
        Me.B1History.Visible = False
        '
        'grpB1Hist
        '
        Me.grpB1Hist.Controls.Add(Me.B1History)
        Me.grpB1Hist.Controls.Add(Me.ValrevexHistOc121)
        Me.grpB1Hist.Controls.Add(Me.B1CellPeriod)
        Me.grpB1Hist.Controls.Add(Me.lblB1CellPeriod)
        Me.grpB1Hist.Controls.Add(Me.ValrevexCheckBox2)
        Me.grpB1Hist.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpB1Hist.Location = New System.Drawing.Point(120, 40)
        Me.grpB1Hist.Name = "grpB1Hist"
        Me.grpB1Hist.Size = New System.Drawing.Size(394, 330)
        Me.grpB1Hist.TabIndex = 1
        Me.grpB1Hist.TabStop = False
        Me.grpB1Hist.Text = "Regenerator Section Layer Code Violation History"
        '
        'ValrevexComboBox23
        '
        Me.ValrevexComboBox23.Location = New System.Drawing.Point(8, 16)
        Me.ValrevexComboBox23.Size = New System.Drawing.Size(140, 20)
        Me.ValrevexComboBox23.valrevexDpName = "ValrevexComboBox23"
        Me.ValrevexComboBox23.valrevexGrpIndex = 3
        Me.ValrevexComboBox23.Name = "ValrevexComboBox23"
        Me.ValrevexComboBox23.Visible = False
        '
        'ValrevexHeader3
        '
        Me.ValrevexHeader3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader3.Location = New System.Drawing.Point(8, 147)
        Me.ValrevexHeader3.Name = "ValrevexHeader3"
        Me.ValrevexHeader3.Size = New System.Drawing.Size(168, 21)
        Me.ValrevexHeader3.TabIndex = 346
        Me.ValrevexHeader3.Text = "STS-1 Path BER Threshold"
        Me.ValrevexHeader3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader3.valrevexDpName = "B3BerThreshold"
        Me.ValrevexHeader3.valrevexGrpIndex = 1
        Me.ValrevexHeader3.Visible = False
        '
        'grpSTS
        '
        Me.grpSTS.Controls.Add(Me.lblLoopbackPath)
        Me.grpSTS.Controls.Add(Me.lblSTS12)
        Me.grpSTS.Controls.Add(Me.lblSTS1)
        Me.grpSTS.Controls.Add(Me.lblStsNum12)
        Me.grpSTS.Controls.Add(Me.lblStsNum11)
        Me.grpSTS.Controls.Add(Me.lblStsNum10)
        Me.grpSTS.Controls.Add(Me.lblStsNum9)
        Me.grpSTS.Controls.Add(Me.lblStsNum8)
        Me.grpSTS.Controls.Add(Me.lblStsNum7)
        Me.grpSTS.Controls.Add(Me.lblStsNum6)
        Me.grpSTS.Controls.Add(Me.lblStsNum5)
        Me.grpSTS.Controls.Add(Me.lblStsNum4)
        Me.grpSTS.Controls.Add(Me.lblStsNum3)
        Me.grpSTS.Controls.Add(Me.lblStsNum2)
        Me.grpSTS.Controls.Add(Me.lblStsNum1)
        Me.grpSTS.Controls.Add(Me.lblStsType)
        Me.grpSTS.Controls.Add(Me.lblStsStatus)
        Me.grpSTS.Controls.Add(Me.StsType12)
        Me.grpSTS.Controls.Add(Me.StsType11)
        Me.grpSTS.Controls.Add(Me.StsType10)
        Me.grpSTS.Controls.Add(Me.StsType9)
        Me.grpSTS.Controls.Add(Me.StsType8)
        Me.grpSTS.Controls.Add(Me.StsType7)
        Me.grpSTS.Controls.Add(Me.StsType6)
        Me.grpSTS.Controls.Add(Me.StsType5)
        Me.grpSTS.Controls.Add(Me.StsType4)
        Me.grpSTS.Controls.Add(Me.StsType3)
        Me.grpSTS.Controls.Add(Me.StsType2)
        Me.grpSTS.Controls.Add(Me.StsType1)
        Me.grpSTS.Controls.Add(Me.StsStatus12)
        Me.grpSTS.Controls.Add(Me.StsStatus11)
        Me.grpSTS.Controls.Add(Me.StsStatus10)
        Me.grpSTS.Controls.Add(Me.StsStatus9)
        Me.grpSTS.Controls.Add(Me.StsStatus8)
        Me.grpSTS.Controls.Add(Me.StsStatus7)
        Me.grpSTS.Controls.Add(Me.StsStatus6)
        Me.grpSTS.Controls.Add(Me.StsStatus5)
        Me.grpSTS.Controls.Add(Me.StsStatus4)
        Me.grpSTS.Controls.Add(Me.StsStatus3)
        Me.grpSTS.Controls.Add(Me.StsStatus2)
        Me.grpSTS.Controls.Add(Me.StsStatus1)
        Me.grpSTS.Controls.Add(Me.lblStsCbwSlot)
        Me.grpSTS.Controls.Add(Me.lblStsCbw)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot12)
        Me.grpSTS.Controls.Add(Me.StsCbw12)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot11)
        Me.grpSTS.Controls.Add(Me.StsCbw11)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot10)
        Me.grpSTS.Controls.Add(Me.StsCbw10)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot9)
        Me.grpSTS.Controls.Add(Me.StsCbw9)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot8)
        Me.grpSTS.Controls.Add(Me.StsCbw8)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot7)
        Me.grpSTS.Controls.Add(Me.StsCbw7)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot6)
        Me.grpSTS.Controls.Add(Me.StsCbw6)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot5)
        Me.grpSTS.Controls.Add(Me.StsCbw5)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot4)
        Me.grpSTS.Controls.Add(Me.StsCbw4)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot3)
        Me.grpSTS.Controls.Add(Me.StsCbw3)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot2)
        Me.grpSTS.Controls.Add(Me.StsCbw2)
        Me.grpSTS.Controls.Add(Me.StsCbwSlot1)
        Me.grpSTS.Controls.Add(Me.StsCbw1)
        Me.grpSTS.Controls.Add(Me.ForceAisPath12)
        Me.grpSTS.Controls.Add(Me.LoopbackPath12)
        Me.grpSTS.Controls.Add(Me.ForceAisPath11)
        Me.grpSTS.Controls.Add(Me.LoopbackPath11)
        Me.grpSTS.Controls.Add(Me.ForceAisPath10)
        Me.grpSTS.Controls.Add(Me.LoopbackPath10)
        Me.grpSTS.Controls.Add(Me.ForceAisPath9)
        Me.grpSTS.Controls.Add(Me.LoopbackPath9)
        Me.grpSTS.Controls.Add(Me.ForceAisPath8)
        Me.grpSTS.Controls.Add(Me.LoopbackPath8)
        Me.grpSTS.Controls.Add(Me.ForceAisPath7)
        Me.grpSTS.Controls.Add(Me.LoopbackPath7)
        Me.grpSTS.Controls.Add(Me.ForceAisPath6)
        Me.grpSTS.Controls.Add(Me.LoopbackPath6)
        Me.grpSTS.Controls.Add(Me.ForceAisPath5)
        Me.grpSTS.Controls.Add(Me.LoopbackPath5)
        Me.grpSTS.Controls.Add(Me.ForceAisPath4)
        Me.grpSTS.Controls.Add(Me.LoopbackPath4)
        Me.grpSTS.Controls.Add(Me.ForceAisPath3)
        Me.grpSTS.Controls.Add(Me.LoopbackPath3)
        Me.grpSTS.Controls.Add(Me.ForceAisPath2)
        Me.grpSTS.Controls.Add(Me.LoopbackPath2)
        Me.grpSTS.Controls.Add(Me.lblForceAisPath)
        Me.grpSTS.Controls.Add(Me.ForceAisPath1)
        Me.grpSTS.Controls.Add(Me.LoopbackPath1)
        Me.grpSTS.Location = New System.Drawing.Point(8, 8)
        Me.grpSTS.Size = New System.Drawing.Size(590, 320)
        Me.grpSTS.Text = "STS"
        Me.grpSTS.Name = "grpSTS"
        '
        'lblLoopbackPath
        '
        Me.lblLoopbackPath.Location = New System.Drawing.Point(372, 20)
        Me.lblLoopbackPath.Size = New System.Drawing.Size(104, 16)
        Me.lblLoopbackPath.Text = "Loopback"
        Me.lblLoopbackPath.Name = "lblLoopbackPath"
        Me.lblLoopbackPath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB1BerThreshold
        '
        Me.lblB1BerThreshold.Location = New System.Drawing.Point(8, 18)
        Me.lblB1BerThreshold.Size = New System.Drawing.Size(144, 21)
        Me.lblB1BerThreshold.Text = "B1 BER Threshold"
        Me.lblB1BerThreshold.Name = "lblB1BerThreshold"
        Me.lblB1BerThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'B1BerThreshold
        '
        Me.B1BerThreshold.Location = New System.Drawing.Point(152, 18)
        Me.B1BerThreshold.Size = New System.Drawing.Size(145, 21)
        Me.B1BerThreshold.valrevexDpName = "B1BerThreshold"
        Me.B1BerThreshold.valrevexGrpIndex = 1
        Me.B1BerThreshold.Name = "B1BerThreshold"
        Me.B1BerThreshold.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblPmDataClear
        '
        Me.lblPmDataClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPmDataClear.Location = New System.Drawing.Point(8, 133)
        Me.lblPmDataClear.Name = "lblPmDataClear"
        Me.lblPmDataClear.Size = New System.Drawing.Size(144, 21)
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
        Me.PmDataClear.Location = New System.Drawing.Point(152, 133)
        Me.PmDataClear.Name = "PmDataClear"
        Me.PmDataClear.Size = New System.Drawing.Size(145, 21)
        Me.PmDataClear.TabIndex = 306
        Me.PmDataClear.valrevexDisableText = False
        Me.PmDataClear.valrevexDpAdditionalValue = Nothing
        Me.PmDataClear.valrevexDpMax = 0
        Me.PmDataClear.valrevexDpMin = 0
        Me.PmDataClear.valrevexDpName = "PmDataClear"
        Me.PmDataClear.valrevexGrpIndex = 4
        '
        'CvPt
        '
        Me.CvPt.BackColor = System.Drawing.SystemColors.Control
        Me.CvPt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPt.ForeColor = System.Drawing.Color.Black
        Me.CvPt.FormatToType = valrevexLabel.FormatType.Int
        Me.CvPt.Location = New System.Drawing.Point(208, 359)
        Me.CvPt.Name = "CvPt"
        Me.CvPt.Size = New System.Drawing.Size(66, 20)
        Me.CvPt.TabIndex = 304
        Me.CvPt.Text = "-"
        Me.CvPt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPt.valrevexDisableBackColor = True
        Me.CvPt.valrevexDisableText = False
        Me.CvPt.valrevexDpName = "CvPt"
        Me.CvPt.valrevexGrpIndex = 4
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 337)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 20)
        Me.Label20.TabIndex = 196
        Me.Label20.Text = "STS-12"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 315)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 20)
        Me.Label19.TabIndex = 195
        Me.Label19.Text = "STS-11"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(140, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(242, 16)
        Me.Label18.TabIndex = 350
        Me.Label18.Text = "NEAR END"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CvLfe
        '
        Me.CvLfe.Name = "CvLfe"
        Me.CvLfe.Location = New System.Drawing.Point(452, 73)
        Me.CvLfe.Size = New System.Drawing.Size(66, 20)
        Me.CvLfe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvLfe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvLfe.Text = "-"
        Me.CvLfe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvLfe.ForeColor = System.Drawing.Color.Black
        '
        'BerLfe
        '
        Me.BerLfe.Name = "BerLfe"
        Me.BerLfe.Location = New System.Drawing.Point(384, 73)
        Me.BerLfe.Size = New System.Drawing.Size(66, 20)
        Me.BerLfe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerLfe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerLfe.Text = "-"
        Me.BerLfe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerLfe.ForeColor = System.Drawing.Color.Black
        '
        'SesL
        '
        Me.SesL.BackColor = System.Drawing.SystemColors.Control
        Me.SesL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesL.ForeColor = System.Drawing.Color.Black
        Me.SesL.FormatToType = valrevexLabel.FormatType.Int
        Me.SesL.Location = New System.Drawing.Point(330, 73)
        Me.SesL.Name = "SesL"
        Me.SesL.Size = New System.Drawing.Size(52, 20)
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
        Me.EsL.Location = New System.Drawing.Point(276, 73)
        Me.EsL.Name = "EsL"
        Me.EsL.Size = New System.Drawing.Size(52, 20)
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
        Me.SesS.Location = New System.Drawing.Point(330, 51)
        Me.SesS.Name = "SesS"
        Me.SesS.Size = New System.Drawing.Size(52, 20)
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
        Me.EsS.Location = New System.Drawing.Point(276, 51)
        Me.EsS.Name = "EsS"
        Me.EsS.Size = New System.Drawing.Size(52, 20)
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
        Me.CvL.Location = New System.Drawing.Point(208, 73)
        Me.CvL.Name = "CvL"
        Me.CvL.Size = New System.Drawing.Size(66, 20)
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
        Me.CvS.Location = New System.Drawing.Point(208, 51)
        Me.CvS.Name = "CvS"
        Me.CvS.Size = New System.Drawing.Size(66, 20)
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
        Me.BerL.Location = New System.Drawing.Point(140, 73)
        Me.BerL.Name = "BerL"
        Me.BerL.Size = New System.Drawing.Size(66, 20)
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
        Me.BerS.Location = New System.Drawing.Point(140, 51)
        Me.BerS.Name = "BerS"
        Me.BerS.Size = New System.Drawing.Size(66, 20)
        Me.BerS.TabIndex = 191
        Me.BerS.Text = "-"
        Me.BerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerS.valrevexDisableBackColor = True
        Me.BerS.valrevexDisableText = False
        Me.BerS.valrevexDpName = "BerS"
        Me.BerS.valrevexGrpIndex = 4
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 359)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 20)
        Me.Label13.TabIndex = 301
        Me.Label13.Text = "Bypass"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 20)
        Me.Label14.TabIndex = 197
        Me.Label14.Text = "MS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 20)
        Me.Label15.TabIndex = 189
        Me.Label15.Text = "RS"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(8, 41)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(144, 21)
        Me.ValrevexHeader1.TabIndex = 54
        Me.ValrevexHeader1.Text = "Force AIS"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "ForceAis"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'B3BerThreshold
        '
        Me.B3BerThreshold.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 293)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 20)
        Me.Label11.TabIndex = 307
        Me.Label11.Text = "STS-10"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 271)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 20)
        Me.Label10.TabIndex = 308
        Me.Label10.Text = "STS-9"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 249)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 20)
        Me.Label9.TabIndex = 168
        Me.Label9.Text = "STS-8"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 227)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 20)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "STS-7"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 20)
        Me.Label7.TabIndex = 170
        Me.Label7.Text = "STS-6"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 20)
        Me.Label6.TabIndex = 171
        Me.Label6.Text = "STS-5"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 161)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 172
        Me.Label5.Text = "STS-4"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.TabIndex = 338
        Me.Label4.Text = "STS-3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 330
        Me.Label3.Text = "STS-2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 322
        Me.Label2.Text = "STS-1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(330, 33)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(52, 16)
        Me.Label97.TabIndex = 186
        Me.Label97.Text = "SES"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(276, 33)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(52, 16)
        Me.Label104.TabIndex = 185
        Me.Label104.Text = "ES"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.Text = "BER"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label105.Name = "Label105"
        Me.Label105.Location = New System.Drawing.Point(384, 33)
        Me.Label105.Size = New System.Drawing.Size(66, 16)
        '
        'Label106
        '
        Me.Label106.Text = "CV"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label106.Name = "Label106"
        Me.Label106.Location = New System.Drawing.Point(452, 33)
        Me.Label106.Size = New System.Drawing.Size(66, 16)
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(208, 33)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(66, 16)
        Me.Label107.TabIndex = 184
        Me.Label107.Text = "CV"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(140, 33)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(66, 16)
        Me.Label108.TabIndex = 183
        Me.Label108.Text = "BER"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpPathErrors
        '
        Me.grpPathErrors.Name = "grpPathErrors"
        Me.grpPathErrors.Text = "SONET Errors"
        Me.grpPathErrors.Location = New System.Drawing.Point(8, 8)
        Me.grpPathErrors.Size = New System.Drawing.Size(526, 391)
        Me.grpPathErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPathErrors.Controls.Add(Me.CvPt)
        Me.grpPathErrors.Controls.Add(Me.Label20)
        Me.grpPathErrors.Controls.Add(Me.Label19)
        Me.grpPathErrors.Controls.Add(Me.Label18)
        Me.grpPathErrors.Controls.Add(Me.CvLfe)
        Me.grpPathErrors.Controls.Add(Me.BerLfe)
        Me.grpPathErrors.Controls.Add(Me.SesL)
        Me.grpPathErrors.Controls.Add(Me.EsL)
        Me.grpPathErrors.Controls.Add(Me.SesS)
        Me.grpPathErrors.Controls.Add(Me.EsS)
        Me.grpPathErrors.Controls.Add(Me.CvL)
        Me.grpPathErrors.Controls.Add(Me.CvS)
        Me.grpPathErrors.Controls.Add(Me.BerL)
        Me.grpPathErrors.Controls.Add(Me.BerS)
        Me.grpPathErrors.Controls.Add(Me.Label13)
        Me.grpPathErrors.Controls.Add(Me.Label14)
        Me.grpPathErrors.Controls.Add(Me.Label15)
        Me.grpPathErrors.Controls.Add(Me.B3BerThreshold)
        Me.grpPathErrors.Controls.Add(Me.Label11)
        Me.grpPathErrors.Controls.Add(Me.Label10)
        Me.grpPathErrors.Controls.Add(Me.Label9)
        Me.grpPathErrors.Controls.Add(Me.Label8)
        Me.grpPathErrors.Controls.Add(Me.Label7)
        Me.grpPathErrors.Controls.Add(Me.Label6)
        Me.grpPathErrors.Controls.Add(Me.Label5)
        Me.grpPathErrors.Controls.Add(Me.Label4)
        Me.grpPathErrors.Controls.Add(Me.Label3)
        Me.grpPathErrors.Controls.Add(Me.Label2)
        Me.grpPathErrors.Controls.Add(Me.Label97)
        Me.grpPathErrors.Controls.Add(Me.Label104)
        Me.grpPathErrors.Controls.Add(Me.Label105)
        Me.grpPathErrors.Controls.Add(Me.Label106)
        Me.grpPathErrors.Controls.Add(Me.Label107)
        Me.grpPathErrors.Controls.Add(Me.Label108)
        Me.grpPathErrors.Controls.Add(Me.Label17)
        Me.grpPathErrors.Controls.Add(Me.Label25)
        Me.grpPathErrors.Controls.Add(Me.Label22)
        Me.grpPathErrors.Controls.Add(Me.StsBypass)
        Me.grpPathErrors.Controls.Add(Me.Sts12)
        Me.grpPathErrors.Controls.Add(Me.Sts11)
        Me.grpPathErrors.Controls.Add(Me.Sts10)
        Me.grpPathErrors.Controls.Add(Me.Sts9)
        Me.grpPathErrors.Controls.Add(Me.Sts8)
        Me.grpPathErrors.Controls.Add(Me.Sts7)
        Me.grpPathErrors.Controls.Add(Me.Sts6)
        Me.grpPathErrors.Controls.Add(Me.Sts5)
        Me.grpPathErrors.Controls.Add(Me.Sts4)
        Me.grpPathErrors.Controls.Add(Me.Sts3)
        Me.grpPathErrors.Controls.Add(Me.Sts2)
        Me.grpPathErrors.Controls.Add(Me.Sts1)
        Me.grpPathErrors.Controls.Add(Me.StsLine)
        Me.grpPathErrors.Controls.Add(Me.StsSection)
        Me.grpPathErrors.Controls.Add(Me.CvPfe12)
        Me.grpPathErrors.Controls.Add(Me.BerPfe12)
        Me.grpPathErrors.Controls.Add(Me.CvP12)
        Me.grpPathErrors.Controls.Add(Me.BerP12)
        Me.grpPathErrors.Controls.Add(Me.CvPfe11)
        Me.grpPathErrors.Controls.Add(Me.BerPfe11)
        Me.grpPathErrors.Controls.Add(Me.CvP11)
        Me.grpPathErrors.Controls.Add(Me.BerP11)
        Me.grpPathErrors.Controls.Add(Me.CvPfe10)
        Me.grpPathErrors.Controls.Add(Me.BerPfe10)
        Me.grpPathErrors.Controls.Add(Me.CvP10)
        Me.grpPathErrors.Controls.Add(Me.BerP10)
        Me.grpPathErrors.Controls.Add(Me.CvPfe9)
        Me.grpPathErrors.Controls.Add(Me.BerPfe9)
        Me.grpPathErrors.Controls.Add(Me.CvP9)
        Me.grpPathErrors.Controls.Add(Me.BerP9)
        Me.grpPathErrors.Controls.Add(Me.CvPfe8)
        Me.grpPathErrors.Controls.Add(Me.BerPfe8)
        Me.grpPathErrors.Controls.Add(Me.CvP8)
        Me.grpPathErrors.Controls.Add(Me.BerP8)
        Me.grpPathErrors.Controls.Add(Me.CvPfe7)
        Me.grpPathErrors.Controls.Add(Me.BerPfe7)
        Me.grpPathErrors.Controls.Add(Me.CvP7)
        Me.grpPathErrors.Controls.Add(Me.BerP7)
        Me.grpPathErrors.Controls.Add(Me.CvPfe6)
        Me.grpPathErrors.Controls.Add(Me.BerPfe6)
        Me.grpPathErrors.Controls.Add(Me.CvP6)
        Me.grpPathErrors.Controls.Add(Me.BerP6)
        Me.grpPathErrors.Controls.Add(Me.CvPfe5)
        Me.grpPathErrors.Controls.Add(Me.BerPfe5)
        Me.grpPathErrors.Controls.Add(Me.CvP5)
        Me.grpPathErrors.Controls.Add(Me.BerP5)
        Me.grpPathErrors.Controls.Add(Me.CvPfe4)
        Me.grpPathErrors.Controls.Add(Me.BerPfe4)
        Me.grpPathErrors.Controls.Add(Me.CvP4)
        Me.grpPathErrors.Controls.Add(Me.BerP4)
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
        Me.grpPathErrors.Controls.Add(Me.SesP8)
        Me.grpPathErrors.Controls.Add(Me.EsP8)
        Me.grpPathErrors.Controls.Add(Me.SesP7)
        Me.grpPathErrors.Controls.Add(Me.EsP7)
        Me.grpPathErrors.Controls.Add(Me.SesP6)
        Me.grpPathErrors.Controls.Add(Me.EsP6)
        Me.grpPathErrors.Controls.Add(Me.SesP5)
        Me.grpPathErrors.Controls.Add(Me.EsP5)
        Me.grpPathErrors.Controls.Add(Me.SesP4)
        Me.grpPathErrors.Controls.Add(Me.EsP4)
        Me.grpPathErrors.Controls.Add(Me.SesP3)
        Me.grpPathErrors.Controls.Add(Me.EsP3)
        Me.grpPathErrors.Controls.Add(Me.SesP2)
        Me.grpPathErrors.Controls.Add(Me.EsP2)
        Me.grpPathErrors.Controls.Add(Me.SesP1)
        Me.grpPathErrors.Controls.Add(Me.EsP1)
        Me.grpPathErrors.Controls.Add(Me.SesP12)
        Me.grpPathErrors.Controls.Add(Me.EsP12)
        Me.grpPathErrors.Controls.Add(Me.SesP11)
        Me.grpPathErrors.Controls.Add(Me.EsP11)
        Me.grpPathErrors.Controls.Add(Me.SesP10)
        Me.grpPathErrors.Controls.Add(Me.EsP10)
        Me.grpPathErrors.Controls.Add(Me.SesP9)
        Me.grpPathErrors.Controls.Add(Me.EsP9)
        '
        'ValrevexHistOc121
        '
        Me.ValrevexHistOc121.Location = New System.Drawing.Point(44, 28)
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
        Me.B1CellPeriod.Location = New System.Drawing.Point(150, 256)
        Me.B1CellPeriod.Name = "B1CellPeriod"
        Me.B1CellPeriod.Size = New System.Drawing.Size(100, 21)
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
        Me.lblB1CellPeriod.Location = New System.Drawing.Point(44, 256)
        Me.lblB1CellPeriod.Name = "lblB1CellPeriod"
        Me.lblB1CellPeriod.Size = New System.Drawing.Size(100, 21)
        Me.lblB1CellPeriod.TabIndex = 209
        Me.lblB1CellPeriod.Text = "Cell Period"
        Me.lblB1CellPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblB1CellPeriod.valrevexDpName = "B1CellPeriod"
        Me.lblB1CellPeriod.valrevexGrpIndex = 5
        '
        'TabTsi
        '
        Me.TabTsi.Controls.Add(Me.valrevexTsi)
        Me.TabTsi.Controls.Add(Me.lblPortX)
        Me.TabTsi.Controls.Add(Me.lblCbwF)
        Me.TabTsi.Controls.Add(Me.lblCbwE)
        Me.TabTsi.Controls.Add(Me.lblCbwD)
        Me.TabTsi.Controls.Add(Me.lblCbwC)
        Me.TabTsi.Controls.Add(Me.lblCbwB)
        Me.TabTsi.Controls.Add(Me.lblCbwA)
        Me.TabTsi.Controls.Add(Me.CbwStatusF)
        Me.TabTsi.Controls.Add(Me.CbwStatusE)
        Me.TabTsi.Controls.Add(Me.CbwStatusD)
        Me.TabTsi.Controls.Add(Me.CbwStatusC)
        Me.TabTsi.Controls.Add(Me.CbwStatusB)
        Me.TabTsi.Controls.Add(Me.CbwStatusA)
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
        Me.tabSTS1.Name = "tabSTS1"
        Me.tabSTS1.Text = "STS"
        Me.tabSTS1.ToolTipText = "STS Information"
        Me.tabSTS1.BackColor = System.Drawing.SystemColors.Control
        Me.tabSTS1.Controls.Add(Me.grpSTS)
        '
        'valrevexTsi
        '
        Me.valrevexTsi.Location = New System.Drawing.Point(19, 43)
        Me.valrevexTsi.Size = New System.Drawing.Size(492, 331)
        Me.valrevexTsi.Name = "valrevexTsi"
        Me.valrevexTsi.dpname = "PortX"
        Me.valrevexTsi.grpindex = 3
        '
        'NmsMode
        '
        Me.NmsMode.Location = New System.Drawing.Point(152, 110)
        Me.NmsMode.Size = New System.Drawing.Size(145, 21)
        Me.NmsMode.valrevexDpName = "NmsMode"
        Me.NmsMode.valrevexGrpIndex = 1
        Me.NmsMode.Name = "NmsMode"
        Me.NmsMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblNmsMode
        '
        Me.lblNmsMode.Location = New System.Drawing.Point(8, 110)
        Me.lblNmsMode.Size = New System.Drawing.Size(144, 21)
        Me.lblNmsMode.Text = "NMS Mode"
        Me.lblNmsMode.Name = "lblNmsMode"
        Me.lblNmsMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'TabJifport
        '
        Me.TabJifport.Name = "TabJifport"
        Me.TabJifport.Text = "JIFports"
        Me.TabJifport.ToolTipText = "JIFport assignments for Port-X VTs"
        Me.TabJifport.BackColor = System.Drawing.SystemColors.Control
        Me.TabJifport.Controls.Add(Me.grpJIFport)
        '
        'grpJIFport
        '
        Me.grpJIFport.Name = "grpJIFport"
        Me.grpJIFport.Text = "JIFport Assignments"
        Me.grpJIFport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpJIFport.Location = New System.Drawing.Point(57, 44)
        Me.grpJIFport.Size = New System.Drawing.Size(519, 281)
        Me.grpJIFport.Controls.Add(Me.ValrevexJIFport)
        '
        'ValrevexJIFport
        '
        Me.ValrevexJIFport.Name = "ValrevexJIFport"
        Me.ValrevexJIFport.Location = New System.Drawing.Point(9, 18)
        Me.ValrevexJIFport.Size = New System.Drawing.Size(501, 256)
        Me.ValrevexJIFport.valrevexDpName = "VtAssign"
        Me.ValrevexJIFport.valrevexGrpIndex = 1
        Me.ValrevexJIFport.valrevexUnitType = valrevexJIFport.UnitType.OC12
        '
        'grpVTinfo
        '
        Me.grpVTinfo.Controls.Add(Me.ValrevexComboBox23)
        Me.grpVTinfo.Controls.Add(Me.VtStatus)
        Me.grpVTinfo.Controls.Add(Me.VtOnline)
        Me.grpVTinfo.Controls.Add(Me.VtRdi)
        Me.grpVTinfo.Controls.Add(Me.VtTest)
        Me.grpVTinfo.Controls.Add(Me.VtType)
        Me.grpVTinfo.Controls.Add(Me.VtJifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.VtJifPort)
        Me.grpVTinfo.Controls.Add(Me.lblVtStatus)
        Me.grpVTinfo.Controls.Add(Me.lblVtOnline)
        Me.grpVTinfo.Controls.Add(Me.lblVtRdi)
        Me.grpVTinfo.Controls.Add(Me.lblVtTest)
        Me.grpVTinfo.Controls.Add(Me.lblVtType)
        Me.grpVTinfo.Controls.Add(Me.lblVtJifPort)
        Me.grpVTinfo.Controls.Add(Me.lblVtJifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.lblvt)
        Me.grpVTinfo.Controls.Add(Me.ColumnChNums)
        Me.grpVTinfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVTinfo.Location = New System.Drawing.Point(66, 27)
        Me.grpVTinfo.Name = "grpVTinfo"
        Me.grpVTinfo.Size = New System.Drawing.Size(501, 388)
        Me.grpVTinfo.TabIndex = 3
        Me.grpVTinfo.TabStop = False
        Me.grpVTinfo.Text = "VT Information for Port-X "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LoopbackMode)
        Me.GroupBox2.Controls.Add(Me.lblLoopbackMode)
        Me.GroupBox2.Controls.Add(Me.ForceAis)
        Me.GroupBox2.Controls.Add(Me.LoopbackModePoh)
        Me.GroupBox2.Controls.Add(Me.ValrevexHeader1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 360)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(305, 68)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Test"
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
        Me.LoopbackMode.Location = New System.Drawing.Point(152, 18)
        Me.LoopbackMode.Name = "LoopbackMode"
        Me.LoopbackMode.Size = New System.Drawing.Size(145, 21)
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
        Me.lblLoopbackMode.Size = New System.Drawing.Size(144, 21)
        Me.lblLoopbackMode.TabIndex = 30
        Me.lblLoopbackMode.Text = "Loopback"
        Me.lblLoopbackMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopbackMode.valrevexDpName = "Loopback"
        Me.lblLoopbackMode.valrevexGrpIndex = 1
        '
        'ValrevexHeader2
        '
        Me.ValrevexHeader2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader2.Location = New System.Drawing.Point(23, 259)
        Me.ValrevexHeader2.Name = "ValrevexHeader2"
        Me.ValrevexHeader2.Size = New System.Drawing.Size(136, 21)
        Me.ValrevexHeader2.TabIndex = 334
        Me.ValrevexHeader2.Text = "Next Table Update:"
        Me.ValrevexHeader2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader2.valrevexDpName = "TimeLeft"
        Me.ValrevexHeader2.valrevexGrpIndex = 3
        Me.ValrevexHeader2.Visible = False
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
        Me.ForceAis.Location = New System.Drawing.Point(152, 41)
        Me.ForceAis.Name = "ForceAis"
        Me.ForceAis.Size = New System.Drawing.Size(145, 21)
        Me.ForceAis.TabIndex = 33
        Me.ForceAis.valrevexDisableText = False
        Me.ForceAis.valrevexDpAdditionalValue = Nothing
        Me.ForceAis.valrevexDpMax = 0
        Me.ForceAis.valrevexDpMin = 0
        Me.ForceAis.valrevexDpName = "ForceAis"
        Me.ForceAis.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ByPassAlarm)
        Me.GroupBox1.Controls.Add(Me.lblByPassAlarm)
        Me.GroupBox1.Controls.Add(Me.RestoreTime)
        Me.GroupBox1.Controls.Add(Me.lblRestoreTime)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 288)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(305, 68)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Setup - Miscellaneous"
        '
        'lblTimingSource
        '
        Me.lblTimingSource.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimingSource.Location = New System.Drawing.Point(8, 87)
        Me.lblTimingSource.Name = "lblTimingSource"
        Me.lblTimingSource.Size = New System.Drawing.Size(144, 21)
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
        Me.TimingSource.Location = New System.Drawing.Point(152, 87)
        Me.TimingSource.Name = "TimingSource"
        Me.TimingSource.Size = New System.Drawing.Size(145, 21)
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
        Me.PwmVoltage.Location = New System.Drawing.Point(152, 133)
        Me.PwmVoltage.Name = "PwmVoltage"
        Me.PwmVoltage.Size = New System.Drawing.Size(145, 21)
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
        Me.lblPwmVoltage.Location = New System.Drawing.Point(8, 133)
        Me.lblPwmVoltage.Name = "lblPwmVoltage"
        Me.lblPwmVoltage.Size = New System.Drawing.Size(144, 21)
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
        Me.PllVoltage.Location = New System.Drawing.Point(152, 110)
        Me.PllVoltage.Name = "PllVoltage"
        Me.PllVoltage.Size = New System.Drawing.Size(145, 21)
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
        Me.lblPllVoltage.Location = New System.Drawing.Point(8, 110)
        Me.lblPllVoltage.Name = "lblPllVoltage"
        Me.lblPllVoltage.Size = New System.Drawing.Size(144, 21)
        Me.lblPllVoltage.TabIndex = 43
        Me.lblPllVoltage.Text = "Main PLL Voltage"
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
        Me.Clk2kExtStatus.Location = New System.Drawing.Point(152, 156)
        Me.Clk2kExtStatus.Name = "Clk2kExtStatus"
        Me.Clk2kExtStatus.Size = New System.Drawing.Size(145, 21)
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
        Me.lblClk2kExtStatus.Location = New System.Drawing.Point(8, 156)
        Me.lblClk2kExtStatus.Name = "lblClk2kExtStatus"
        Me.lblClk2kExtStatus.Size = New System.Drawing.Size(144, 21)
        Me.lblClk2kExtStatus.TabIndex = 47
        Me.lblClk2kExtStatus.Text = "External 2kHz"
        Me.lblClk2kExtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClk2kExtStatus.valrevexDpName = "Clk2kExtStatus"
        Me.lblClk2kExtStatus.valrevexGrpIndex = 1
        '
        'ByPassAlarm
        '
        Me.ByPassAlarm.BackColor = System.Drawing.SystemColors.Window
        Me.ByPassAlarm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ByPassAlarm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ByPassAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByPassAlarm.ForeColor = System.Drawing.Color.Black
        Me.ByPassAlarm.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ByPassAlarm.ItemHeight = 13
        Me.ByPassAlarm.Location = New System.Drawing.Point(152, 41)
        Me.ByPassAlarm.Name = "ByPassAlarm"
        Me.ByPassAlarm.Size = New System.Drawing.Size(145, 21)
        Me.ByPassAlarm.TabIndex = 64
        Me.ByPassAlarm.valrevexDisableText = False
        Me.ByPassAlarm.valrevexDpAdditionalValue = Nothing
        Me.ByPassAlarm.valrevexDpMax = 0
        Me.ByPassAlarm.valrevexDpMin = 0
        Me.ByPassAlarm.valrevexDpName = "ByPassAlarm"
        Me.ByPassAlarm.valrevexGrpIndex = 1
        '
        'lblByPassAlarm
        '
        Me.lblByPassAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblByPassAlarm.Location = New System.Drawing.Point(8, 41)
        Me.lblByPassAlarm.Name = "lblByPassAlarm"
        Me.lblByPassAlarm.Size = New System.Drawing.Size(144, 21)
        Me.lblByPassAlarm.TabIndex = 63
        Me.lblByPassAlarm.Text = "Bypass Alarm Enable"
        Me.lblByPassAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblByPassAlarm.valrevexDpName = "ByPassAlarm"
        Me.lblByPassAlarm.valrevexGrpIndex = 1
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
        Me.TraceFormat.Location = New System.Drawing.Point(152, 18)
        Me.TraceFormat.Name = "TraceFormat"
        Me.TraceFormat.Size = New System.Drawing.Size(145, 21)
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
        Me.lblTraceFormat.Size = New System.Drawing.Size(144, 21)
        Me.lblTraceFormat.TabIndex = 14
        Me.lblTraceFormat.Text = "Format"
        Me.lblTraceFormat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceFormat.valrevexDpName = "TraceFormat"
        Me.lblTraceFormat.valrevexGrpIndex = 1
        '
        'lblSsmMode
        '
        Me.lblSsmMode.Location = New System.Drawing.Point(8, 18)
        Me.lblSsmMode.Size = New System.Drawing.Size(144, 21)
        Me.lblSsmMode.Text = "SSM Mode"
        Me.lblSsmMode.Name = "lblSsmMode"
        Me.lblSsmMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SsmMode
        '
        Me.SsmMode.Location = New System.Drawing.Point(152, 18)
        Me.SsmMode.Size = New System.Drawing.Size(145, 21)
        Me.SsmMode.valrevexDpName = "SsmMode"
        Me.SsmMode.valrevexGrpIndex = 1
        Me.SsmMode.Name = "SsmMode"
        Me.SsmMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'TraceWanted
        '
        Me.TraceWanted.BackColor = System.Drawing.SystemColors.Window
        Me.TraceWanted.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceWanted.ForeColor = System.Drawing.Color.Black
        Me.TraceWanted.Location = New System.Drawing.Point(152, 64)
        Me.TraceWanted.MaxLength = 15
        Me.TraceWanted.Name = "TraceWanted"
        Me.TraceWanted.Size = New System.Drawing.Size(145, 20)
        Me.TraceWanted.TabIndex = 19
        Me.TraceWanted.valrevexDisableText = False
        Me.TraceWanted.valrevexDpName = "TraceWanted"
        Me.TraceWanted.valrevexGrpIndex = 1
        '
        'lblTraceWanted
        '
        Me.lblTraceWanted.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceWanted.Location = New System.Drawing.Point(8, 64)
        Me.lblTraceWanted.Name = "lblTraceWanted"
        Me.lblTraceWanted.Size = New System.Drawing.Size(144, 21)
        Me.lblTraceWanted.TabIndex = 18
        Me.lblTraceWanted.Text = "Expected"
        Me.lblTraceWanted.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceWanted.valrevexDpName = "TraceWanted"
        Me.lblTraceWanted.valrevexGrpIndex = 1
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(384, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(134, 16)
        Me.Label17.TabIndex = 181
        Me.Label17.Text = "FAR END"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Visible = False
        '
        'Label22
        '
        Me.Label22.Text = "Status"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(74, 33)
        Me.Label22.Size = New System.Drawing.Size(64, 16)
        '
        'ValrevexCheckBox2
        '
        Me.ValrevexCheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ValrevexCheckBox2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox2.Location = New System.Drawing.Point(44, 281)
        Me.ValrevexCheckBox2.Name = "ValrevexCheckBox2"
        Me.ValrevexCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox2.Size = New System.Drawing.Size(206, 21)
        Me.ValrevexCheckBox2.TabIndex = 325
        Me.ValrevexCheckBox2.Text = "Clear History"
        Me.ValrevexCheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox2.UseVisualStyleBackColor = False
        Me.ValrevexCheckBox2.valrevexDisableBackColor = False
        Me.ValrevexCheckBox2.valrevexDisableText = False
        Me.ValrevexCheckBox2.valrevexDpName = "ClrB2History"
        Me.ValrevexCheckBox2.valrevexGrpIndex = 1
        '
        'StsBypass
        '
        Me.StsBypass.Name = "StsBypass"
        Me.StsBypass.Location = New System.Drawing.Point(74, 359)
        Me.StsBypass.Size = New System.Drawing.Size(64, 20)
        Me.StsBypass.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsBypass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsBypass.Text = "-"
        Me.StsBypass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsBypass.ForeColor = System.Drawing.Color.Black
        '
        'Sts12
        '
        Me.Sts12.Name = "Sts12"
        Me.Sts12.Location = New System.Drawing.Point(74, 337)
        Me.Sts12.Size = New System.Drawing.Size(64, 20)
        Me.Sts12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts12.Text = "-"
        Me.Sts12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts12.ForeColor = System.Drawing.Color.Black
        '
        'Sts11
        '
        Me.Sts11.Name = "Sts11"
        Me.Sts11.Location = New System.Drawing.Point(74, 315)
        Me.Sts11.Size = New System.Drawing.Size(64, 20)
        Me.Sts11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts11.Text = "-"
        Me.Sts11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts11.ForeColor = System.Drawing.Color.Black
        '
        'Sts10
        '
        Me.Sts10.Name = "Sts10"
        Me.Sts10.Location = New System.Drawing.Point(74, 293)
        Me.Sts10.Size = New System.Drawing.Size(64, 20)
        Me.Sts10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts10.Text = "-"
        Me.Sts10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts10.ForeColor = System.Drawing.Color.Black
        '
        'Sts9
        '
        Me.Sts9.Name = "Sts9"
        Me.Sts9.Location = New System.Drawing.Point(74, 271)
        Me.Sts9.Size = New System.Drawing.Size(64, 20)
        Me.Sts9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts9.Text = "-"
        Me.Sts9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts9.ForeColor = System.Drawing.Color.Black
        '
        'Sts8
        '
        Me.Sts8.Name = "Sts8"
        Me.Sts8.Location = New System.Drawing.Point(74, 249)
        Me.Sts8.Size = New System.Drawing.Size(64, 20)
        Me.Sts8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts8.Text = "-"
        Me.Sts8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts8.ForeColor = System.Drawing.Color.Black
        '
        'Sts7
        '
        Me.Sts7.Name = "Sts7"
        Me.Sts7.Location = New System.Drawing.Point(74, 227)
        Me.Sts7.Size = New System.Drawing.Size(64, 20)
        Me.Sts7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts7.Text = "-"
        Me.Sts7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts7.ForeColor = System.Drawing.Color.Black
        '
        'Sts6
        '
        Me.Sts6.Name = "Sts6"
        Me.Sts6.Location = New System.Drawing.Point(74, 205)
        Me.Sts6.Size = New System.Drawing.Size(64, 20)
        Me.Sts6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts6.Text = "-"
        Me.Sts6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts6.ForeColor = System.Drawing.Color.Black
        '
        'Sts5
        '
        Me.Sts5.Name = "Sts5"
        Me.Sts5.Location = New System.Drawing.Point(74, 183)
        Me.Sts5.Size = New System.Drawing.Size(64, 20)
        Me.Sts5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts5.Text = "-"
        Me.Sts5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts5.ForeColor = System.Drawing.Color.Black
        '
        'Sts4
        '
        Me.Sts4.Name = "Sts4"
        Me.Sts4.Location = New System.Drawing.Point(74, 161)
        Me.Sts4.Size = New System.Drawing.Size(64, 20)
        Me.Sts4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts4.Text = "-"
        Me.Sts4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts4.ForeColor = System.Drawing.Color.Black
        '
        'Sts3
        '
        Me.Sts3.Name = "Sts3"
        Me.Sts3.Location = New System.Drawing.Point(74, 139)
        Me.Sts3.Size = New System.Drawing.Size(64, 20)
        Me.Sts3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts3.Text = "-"
        Me.Sts3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3.ForeColor = System.Drawing.Color.Black
        '
        'Sts2
        '
        Me.Sts2.Name = "Sts2"
        Me.Sts2.Location = New System.Drawing.Point(74, 117)
        Me.Sts2.Size = New System.Drawing.Size(64, 20)
        Me.Sts2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts2.Text = "-"
        Me.Sts2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts2.ForeColor = System.Drawing.Color.Black
        '
        'Sts1
        '
        Me.Sts1.Name = "Sts1"
        Me.Sts1.Location = New System.Drawing.Point(74, 95)
        Me.Sts1.Size = New System.Drawing.Size(64, 20)
        Me.Sts1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts1.Text = "-"
        Me.Sts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts1.ForeColor = System.Drawing.Color.Black
        '
        'StsLine
        '
        Me.StsLine.Name = "StsLine"
        Me.StsLine.Location = New System.Drawing.Point(74, 73)
        Me.StsLine.Size = New System.Drawing.Size(64, 20)
        Me.StsLine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsLine.Text = "-"
        Me.StsLine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsLine.ForeColor = System.Drawing.Color.Black
        '
        'StsSection
        '
        Me.StsSection.Name = "StsSection"
        Me.StsSection.Location = New System.Drawing.Point(74, 51)
        Me.StsSection.Size = New System.Drawing.Size(64, 20)
        Me.StsSection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsSection.Text = "-"
        Me.StsSection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsSection.ForeColor = System.Drawing.Color.Black
        '
        'OpticLevelFailAt
        '
        Me.OpticLevelFailAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelFailAt.Location = New System.Drawing.Point(152, 87)
        Me.OpticLevelFailAt.Name = "OpticLevelFailAt"
        Me.OpticLevelFailAt.Size = New System.Drawing.Size(145, 21)
        Me.OpticLevelFailAt.TabIndex = 8
        Me.OpticLevelFailAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelFailAt.valrevexDpName = "OpticLevelFailAt"
        Me.OpticLevelFailAt.valrevexGrpIndex = 1
        '
        'OpticLevelAlarmAt
        '
        Me.OpticLevelAlarmAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelAlarmAt.Location = New System.Drawing.Point(152, 41)
        Me.OpticLevelAlarmAt.Name = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.Size = New System.Drawing.Size(145, 21)
        Me.OpticLevelAlarmAt.TabIndex = 6
        Me.OpticLevelAlarmAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelAlarmAt.valrevexDpName = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.valrevexGrpIndex = 1
        '
        'CvPfe12
        '
        Me.CvPfe12.Name = "CvPfe12"
        Me.CvPfe12.Location = New System.Drawing.Point(452, 337)
        Me.CvPfe12.Size = New System.Drawing.Size(66, 20)
        Me.CvPfe12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe12.Text = "-"
        Me.CvPfe12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe12.ForeColor = System.Drawing.Color.Black
        '
        'BerPfe12
        '
        Me.BerPfe12.Name = "BerPfe12"
        Me.BerPfe12.Location = New System.Drawing.Point(384, 337)
        Me.BerPfe12.Size = New System.Drawing.Size(66, 20)
        Me.BerPfe12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe12.Text = "-"
        Me.BerPfe12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe12.ForeColor = System.Drawing.Color.Black
        '
        'CvP12
        '
        Me.CvP12.Name = "CvP12"
        Me.CvP12.Location = New System.Drawing.Point(208, 337)
        Me.CvP12.Size = New System.Drawing.Size(66, 20)
        Me.CvP12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP12.Text = "-"
        Me.CvP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP12.ForeColor = System.Drawing.Color.Black
        '
        'BerP12
        '
        Me.BerP12.Name = "BerP12"
        Me.BerP12.Location = New System.Drawing.Point(140, 337)
        Me.BerP12.Size = New System.Drawing.Size(66, 20)
        Me.BerP12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP12.Text = "-"
        Me.BerP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP12.ForeColor = System.Drawing.Color.Black
        '
        'CvPfe11
        '
        Me.CvPfe11.Name = "CvPfe11"
        Me.CvPfe11.Location = New System.Drawing.Point(452, 315)
        Me.CvPfe11.Size = New System.Drawing.Size(66, 20)
        Me.CvPfe11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe11.Text = "-"
        Me.CvPfe11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe11.ForeColor = System.Drawing.Color.Black
        '
        'BerPfe11
        '
        Me.BerPfe11.Name = "BerPfe11"
        Me.BerPfe11.Location = New System.Drawing.Point(384, 315)
        Me.BerPfe11.Size = New System.Drawing.Size(66, 20)
        Me.BerPfe11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe11.Text = "-"
        Me.BerPfe11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe11.ForeColor = System.Drawing.Color.Black
        '
        'CvP11
        '
        Me.CvP11.Name = "CvP11"
        Me.CvP11.Location = New System.Drawing.Point(208, 315)
        Me.CvP11.Size = New System.Drawing.Size(66, 20)
        Me.CvP11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP11.Text = "-"
        Me.CvP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP11.ForeColor = System.Drawing.Color.Black
        '
        'BerP11
        '
        Me.BerP11.Name = "BerP11"
        Me.BerP11.Location = New System.Drawing.Point(140, 315)
        Me.BerP11.Size = New System.Drawing.Size(66, 20)
        Me.BerP11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP11.Text = "-"
        Me.BerP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP11.ForeColor = System.Drawing.Color.Black
        '
        'CvPfe10
        '
        Me.CvPfe10.Name = "CvPfe10"
        Me.CvPfe10.Location = New System.Drawing.Point(452, 293)
        Me.CvPfe10.Size = New System.Drawing.Size(66, 20)
        Me.CvPfe10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe10.Text = "-"
        Me.CvPfe10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe10.ForeColor = System.Drawing.Color.Black
        '
        'BerPfe10
        '
        Me.BerPfe10.Name = "BerPfe10"
        Me.BerPfe10.Location = New System.Drawing.Point(384, 293)
        Me.BerPfe10.Size = New System.Drawing.Size(66, 20)
        Me.BerPfe10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe10.Text = "-"
        Me.BerPfe10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe10.ForeColor = System.Drawing.Color.Black
        '
        'CvP10
        '
        Me.CvP10.Name = "CvP10"
        Me.CvP10.Location = New System.Drawing.Point(208, 293)
        Me.CvP10.Size = New System.Drawing.Size(66, 20)
        Me.CvP10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP10.Text = "-"
        Me.CvP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP10.ForeColor = System.Drawing.Color.Black
        '
        'BerP10
        '
        Me.BerP10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP10.ForeColor = System.Drawing.Color.Black
        Me.BerP10.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP10.Location = New System.Drawing.Point(140, 293)
        Me.BerP10.Name = "BerP10"
        Me.BerP10.Size = New System.Drawing.Size(66, 20)
        Me.BerP10.TabIndex = 279
        Me.BerP10.Text = "-"
        Me.BerP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP10.valrevexDisableBackColor = True
        Me.BerP10.valrevexDisableText = False
        Me.BerP10.valrevexDpArrayIndex = 9
        Me.BerP10.valrevexDpName = "BerP"
        Me.BerP10.valrevexGrpIndex = 4
        '
        'CvPfe9
        '
        Me.CvPfe9.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe9.ForeColor = System.Drawing.Color.Black
        Me.CvPfe9.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe9.Location = New System.Drawing.Point(452, 271)
        Me.CvPfe9.Name = "CvPfe9"
        Me.CvPfe9.Size = New System.Drawing.Size(66, 20)
        Me.CvPfe9.TabIndex = 276
        Me.CvPfe9.Text = "-"
        Me.CvPfe9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe9.valrevexDisableBackColor = True
        Me.CvPfe9.valrevexDisableText = False
        Me.CvPfe9.valrevexDpArrayIndex = 8
        Me.CvPfe9.valrevexDpName = "CvPfe"
        Me.CvPfe9.valrevexGrpIndex = 4
        '
        'BerPfe9
        '
        Me.BerPfe9.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe9.ForeColor = System.Drawing.Color.Black
        Me.BerPfe9.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe9.Location = New System.Drawing.Point(384, 271)
        Me.BerPfe9.Name = "BerPfe9"
        Me.BerPfe9.Size = New System.Drawing.Size(66, 20)
        Me.BerPfe9.TabIndex = 275
        Me.BerPfe9.Text = "-"
        Me.BerPfe9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe9.valrevexDisableBackColor = True
        Me.BerPfe9.valrevexDisableText = False
        Me.BerPfe9.valrevexDpArrayIndex = 8
        Me.BerPfe9.valrevexDpName = "BerPfe"
        Me.BerPfe9.valrevexGrpIndex = 4
        '
        'CvP9
        '
        Me.CvP9.BackColor = System.Drawing.SystemColors.Control
        Me.CvP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP9.ForeColor = System.Drawing.Color.Black
        Me.CvP9.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP9.Location = New System.Drawing.Point(208, 271)
        Me.CvP9.Name = "CvP9"
        Me.CvP9.Size = New System.Drawing.Size(66, 20)
        Me.CvP9.TabIndex = 272
        Me.CvP9.Text = "-"
        Me.CvP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP9.valrevexDisableBackColor = True
        Me.CvP9.valrevexDisableText = False
        Me.CvP9.valrevexDpArrayIndex = 8
        Me.CvP9.valrevexDpName = "CvP"
        Me.CvP9.valrevexGrpIndex = 4
        '
        'BerP9
        '
        Me.BerP9.BackColor = System.Drawing.SystemColors.Control
        Me.BerP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP9.ForeColor = System.Drawing.Color.Black
        Me.BerP9.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP9.Location = New System.Drawing.Point(140, 271)
        Me.BerP9.Name = "BerP9"
        Me.BerP9.Size = New System.Drawing.Size(66, 20)
        Me.BerP9.TabIndex = 271
        Me.BerP9.Text = "-"
        Me.BerP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP9.valrevexDisableBackColor = True
        Me.BerP9.valrevexDisableText = False
        Me.BerP9.valrevexDpArrayIndex = 8
        Me.BerP9.valrevexDpName = "BerP"
        Me.BerP9.valrevexGrpIndex = 4
        '
        'CvPfe8
        '
        Me.CvPfe8.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe8.ForeColor = System.Drawing.Color.Black
        Me.CvPfe8.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe8.Location = New System.Drawing.Point(452, 249)
        Me.CvPfe8.Name = "CvPfe8"
        Me.CvPfe8.Size = New System.Drawing.Size(66, 20)
        Me.CvPfe8.TabIndex = 268
        Me.CvPfe8.Text = "-"
        Me.CvPfe8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe8.valrevexDisableBackColor = True
        Me.CvPfe8.valrevexDisableText = False
        Me.CvPfe8.valrevexDpArrayIndex = 7
        Me.CvPfe8.valrevexDpName = "CvPfe"
        Me.CvPfe8.valrevexGrpIndex = 4
        '
        'BerPfe8
        '
        Me.BerPfe8.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe8.ForeColor = System.Drawing.Color.Black
        Me.BerPfe8.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe8.Location = New System.Drawing.Point(384, 249)
        Me.BerPfe8.Name = "BerPfe8"
        Me.BerPfe8.Size = New System.Drawing.Size(66, 20)
        Me.BerPfe8.TabIndex = 267
        Me.BerPfe8.Text = "-"
        Me.BerPfe8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe8.valrevexDisableBackColor = True
        Me.BerPfe8.valrevexDisableText = False
        Me.BerPfe8.valrevexDpArrayIndex = 7
        Me.BerPfe8.valrevexDpName = "BerPfe"
        Me.BerPfe8.valrevexGrpIndex = 4
        '
        'CvP8
        '
        Me.CvP8.BackColor = System.Drawing.SystemColors.Control
        Me.CvP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP8.ForeColor = System.Drawing.Color.Black
        Me.CvP8.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP8.Location = New System.Drawing.Point(208, 249)
        Me.CvP8.Name = "CvP8"
        Me.CvP8.Size = New System.Drawing.Size(66, 20)
        Me.CvP8.TabIndex = 264
        Me.CvP8.Text = "-"
        Me.CvP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP8.valrevexDisableBackColor = True
        Me.CvP8.valrevexDisableText = False
        Me.CvP8.valrevexDpArrayIndex = 7
        Me.CvP8.valrevexDpName = "CvP"
        Me.CvP8.valrevexGrpIndex = 4
        '
        'BerP8
        '
        Me.BerP8.BackColor = System.Drawing.SystemColors.Control
        Me.BerP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP8.ForeColor = System.Drawing.Color.Black
        Me.BerP8.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP8.Location = New System.Drawing.Point(140, 249)
        Me.BerP8.Name = "BerP8"
        Me.BerP8.Size = New System.Drawing.Size(66, 20)
        Me.BerP8.TabIndex = 263
        Me.BerP8.Text = "-"
        Me.BerP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP8.valrevexDisableBackColor = True
        Me.BerP8.valrevexDisableText = False
        Me.BerP8.valrevexDpArrayIndex = 7
        Me.BerP8.valrevexDpName = "BerP"
        Me.BerP8.valrevexGrpIndex = 4
        '
        'CvPfe7
        '
        Me.CvPfe7.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe7.ForeColor = System.Drawing.Color.Black
        Me.CvPfe7.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe7.Location = New System.Drawing.Point(452, 227)
        Me.CvPfe7.Name = "CvPfe7"
        Me.CvPfe7.Size = New System.Drawing.Size(66, 20)
        Me.CvPfe7.TabIndex = 260
        Me.CvPfe7.Text = "-"
        Me.CvPfe7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe7.valrevexDisableBackColor = True
        Me.CvPfe7.valrevexDisableText = False
        Me.CvPfe7.valrevexDpArrayIndex = 6
        Me.CvPfe7.valrevexDpName = "CvPfe"
        Me.CvPfe7.valrevexGrpIndex = 4
        '
        'BerPfe7
        '
        Me.BerPfe7.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe7.ForeColor = System.Drawing.Color.Black
        Me.BerPfe7.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe7.Location = New System.Drawing.Point(384, 227)
        Me.BerPfe7.Name = "BerPfe7"
        Me.BerPfe7.Size = New System.Drawing.Size(66, 20)
        Me.BerPfe7.TabIndex = 259
        Me.BerPfe7.Text = "-"
        Me.BerPfe7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe7.valrevexDisableBackColor = True
        Me.BerPfe7.valrevexDisableText = False
        Me.BerPfe7.valrevexDpArrayIndex = 6
        Me.BerPfe7.valrevexDpName = "BerPfe"
        Me.BerPfe7.valrevexGrpIndex = 4
        '
        'CvP7
        '
        Me.CvP7.BackColor = System.Drawing.SystemColors.Control
        Me.CvP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP7.ForeColor = System.Drawing.Color.Black
        Me.CvP7.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP7.Location = New System.Drawing.Point(208, 227)
        Me.CvP7.Name = "CvP7"
        Me.CvP7.Size = New System.Drawing.Size(66, 20)
        Me.CvP7.TabIndex = 256
        Me.CvP7.Text = "-"
        Me.CvP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP7.valrevexDisableBackColor = True
        Me.CvP7.valrevexDisableText = False
        Me.CvP7.valrevexDpArrayIndex = 6
        Me.CvP7.valrevexDpName = "CvP"
        Me.CvP7.valrevexGrpIndex = 4
        '
        'BerP7
        '
        Me.BerP7.BackColor = System.Drawing.SystemColors.Control
        Me.BerP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP7.ForeColor = System.Drawing.Color.Black
        Me.BerP7.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP7.Location = New System.Drawing.Point(140, 227)
        Me.BerP7.Name = "BerP7"
        Me.BerP7.Size = New System.Drawing.Size(66, 20)
        Me.BerP7.TabIndex = 255
        Me.BerP7.Text = "-"
        Me.BerP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP7.valrevexDisableBackColor = True
        Me.BerP7.valrevexDisableText = False
        Me.BerP7.valrevexDpArrayIndex = 6
        Me.BerP7.valrevexDpName = "BerP"
        Me.BerP7.valrevexGrpIndex = 4
        '
        'CvPfe6
        '
        Me.CvPfe6.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe6.ForeColor = System.Drawing.Color.Black
        Me.CvPfe6.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe6.Location = New System.Drawing.Point(452, 205)
        Me.CvPfe6.Name = "CvPfe6"
        Me.CvPfe6.Size = New System.Drawing.Size(66, 20)
        Me.CvPfe6.TabIndex = 252
        Me.CvPfe6.Text = "-"
        Me.CvPfe6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe6.valrevexDisableBackColor = True
        Me.CvPfe6.valrevexDisableText = False
        Me.CvPfe6.valrevexDpArrayIndex = 5
        Me.CvPfe6.valrevexDpName = "CvPfe"
        Me.CvPfe6.valrevexGrpIndex = 4
        '
        'BerPfe6
        '
        Me.BerPfe6.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe6.ForeColor = System.Drawing.Color.Black
        Me.BerPfe6.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe6.Location = New System.Drawing.Point(384, 205)
        Me.BerPfe6.Name = "BerPfe6"
        Me.BerPfe6.Size = New System.Drawing.Size(66, 20)
        Me.BerPfe6.TabIndex = 251
        Me.BerPfe6.Text = "-"
        Me.BerPfe6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe6.valrevexDisableBackColor = True
        Me.BerPfe6.valrevexDisableText = False
        Me.BerPfe6.valrevexDpArrayIndex = 5
        Me.BerPfe6.valrevexDpName = "BerPfe"
        Me.BerPfe6.valrevexGrpIndex = 4
        '
        'CvP6
        '
        Me.CvP6.BackColor = System.Drawing.SystemColors.Control
        Me.CvP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP6.ForeColor = System.Drawing.Color.Black
        Me.CvP6.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP6.Location = New System.Drawing.Point(208, 205)
        Me.CvP6.Name = "CvP6"
        Me.CvP6.Size = New System.Drawing.Size(66, 20)
        Me.CvP6.TabIndex = 248
        Me.CvP6.Text = "-"
        Me.CvP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP6.valrevexDisableBackColor = True
        Me.CvP6.valrevexDisableText = False
        Me.CvP6.valrevexDpArrayIndex = 5
        Me.CvP6.valrevexDpName = "CvP"
        Me.CvP6.valrevexGrpIndex = 4
        '
        'BerP6
        '
        Me.BerP6.BackColor = System.Drawing.SystemColors.Control
        Me.BerP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP6.ForeColor = System.Drawing.Color.Black
        Me.BerP6.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP6.Location = New System.Drawing.Point(140, 205)
        Me.BerP6.Name = "BerP6"
        Me.BerP6.Size = New System.Drawing.Size(66, 20)
        Me.BerP6.TabIndex = 247
        Me.BerP6.Text = "-"
        Me.BerP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP6.valrevexDisableBackColor = True
        Me.BerP6.valrevexDisableText = False
        Me.BerP6.valrevexDpArrayIndex = 5
        Me.BerP6.valrevexDpName = "BerP"
        Me.BerP6.valrevexGrpIndex = 4
        '
        'CvPfe5
        '
        Me.CvPfe5.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe5.ForeColor = System.Drawing.Color.Black
        Me.CvPfe5.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe5.Location = New System.Drawing.Point(452, 183)
        Me.CvPfe5.Name = "CvPfe5"
        Me.CvPfe5.Size = New System.Drawing.Size(66, 20)
        Me.CvPfe5.TabIndex = 244
        Me.CvPfe5.Text = "-"
        Me.CvPfe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe5.valrevexDisableBackColor = True
        Me.CvPfe5.valrevexDisableText = False
        Me.CvPfe5.valrevexDpArrayIndex = 4
        Me.CvPfe5.valrevexDpName = "CvPfe"
        Me.CvPfe5.valrevexGrpIndex = 4
        '
        'BerPfe5
        '
        Me.BerPfe5.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe5.ForeColor = System.Drawing.Color.Black
        Me.BerPfe5.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe5.Location = New System.Drawing.Point(384, 183)
        Me.BerPfe5.Name = "BerPfe5"
        Me.BerPfe5.Size = New System.Drawing.Size(66, 20)
        Me.BerPfe5.TabIndex = 243
        Me.BerPfe5.Text = "-"
        Me.BerPfe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe5.valrevexDisableBackColor = True
        Me.BerPfe5.valrevexDisableText = False
        Me.BerPfe5.valrevexDpArrayIndex = 4
        Me.BerPfe5.valrevexDpName = "BerPfe"
        Me.BerPfe5.valrevexGrpIndex = 4
        '
        'CvP5
        '
        Me.CvP5.BackColor = System.Drawing.SystemColors.Control
        Me.CvP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP5.ForeColor = System.Drawing.Color.Black
        Me.CvP5.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP5.Location = New System.Drawing.Point(208, 183)
        Me.CvP5.Name = "CvP5"
        Me.CvP5.Size = New System.Drawing.Size(66, 20)
        Me.CvP5.TabIndex = 240
        Me.CvP5.Text = "-"
        Me.CvP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP5.valrevexDisableBackColor = True
        Me.CvP5.valrevexDisableText = False
        Me.CvP5.valrevexDpArrayIndex = 4
        Me.CvP5.valrevexDpName = "CvP"
        Me.CvP5.valrevexGrpIndex = 4
        '
        'BerP5
        '
        Me.BerP5.BackColor = System.Drawing.SystemColors.Control
        Me.BerP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP5.ForeColor = System.Drawing.Color.Black
        Me.BerP5.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP5.Location = New System.Drawing.Point(140, 183)
        Me.BerP5.Name = "BerP5"
        Me.BerP5.Size = New System.Drawing.Size(66, 20)
        Me.BerP5.TabIndex = 239
        Me.BerP5.Text = "-"
        Me.BerP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP5.valrevexDisableBackColor = True
        Me.BerP5.valrevexDisableText = False
        Me.BerP5.valrevexDpArrayIndex = 4
        Me.BerP5.valrevexDpName = "BerP"
        Me.BerP5.valrevexGrpIndex = 4
        '
        'CvPfe4
        '
        Me.CvPfe4.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe4.ForeColor = System.Drawing.Color.Black
        Me.CvPfe4.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe4.Location = New System.Drawing.Point(452, 161)
        Me.CvPfe4.Name = "CvPfe4"
        Me.CvPfe4.Size = New System.Drawing.Size(66, 20)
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
        Me.BerPfe4.Location = New System.Drawing.Point(384, 161)
        Me.BerPfe4.Name = "BerPfe4"
        Me.BerPfe4.Size = New System.Drawing.Size(66, 20)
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
        Me.CvP4.Location = New System.Drawing.Point(208, 161)
        Me.CvP4.Name = "CvP4"
        Me.CvP4.Size = New System.Drawing.Size(66, 20)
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
        Me.BerP4.Location = New System.Drawing.Point(140, 161)
        Me.BerP4.Name = "BerP4"
        Me.BerP4.Size = New System.Drawing.Size(66, 20)
        Me.BerP4.TabIndex = 231
        Me.BerP4.Text = "-"
        Me.BerP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP4.valrevexDisableBackColor = True
        Me.BerP4.valrevexDisableText = False
        Me.BerP4.valrevexDpArrayIndex = 3
        Me.BerP4.valrevexDpName = "BerP"
        Me.BerP4.valrevexGrpIndex = 4
        '
        'CvPfe3
        '
        Me.CvPfe3.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe3.ForeColor = System.Drawing.Color.Black
        Me.CvPfe3.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe3.Location = New System.Drawing.Point(452, 139)
        Me.CvPfe3.Name = "CvPfe3"
        Me.CvPfe3.Size = New System.Drawing.Size(66, 20)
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
        Me.BerPfe3.Location = New System.Drawing.Point(384, 139)
        Me.BerPfe3.Name = "BerPfe3"
        Me.BerPfe3.Size = New System.Drawing.Size(66, 20)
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
        Me.CvP3.Location = New System.Drawing.Point(208, 139)
        Me.CvP3.Name = "CvP3"
        Me.CvP3.Size = New System.Drawing.Size(66, 20)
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
        Me.BerP3.Location = New System.Drawing.Point(140, 139)
        Me.BerP3.Name = "BerP3"
        Me.BerP3.Size = New System.Drawing.Size(66, 20)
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
        Me.CvPfe2.Location = New System.Drawing.Point(452, 117)
        Me.CvPfe2.Name = "CvPfe2"
        Me.CvPfe2.Size = New System.Drawing.Size(66, 20)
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
        Me.BerPfe2.Location = New System.Drawing.Point(384, 117)
        Me.BerPfe2.Name = "BerPfe2"
        Me.BerPfe2.Size = New System.Drawing.Size(66, 20)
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
        Me.CvP2.Location = New System.Drawing.Point(208, 117)
        Me.CvP2.Name = "CvP2"
        Me.CvP2.Size = New System.Drawing.Size(66, 20)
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
        Me.BerP2.Location = New System.Drawing.Point(140, 117)
        Me.BerP2.Name = "BerP2"
        Me.BerP2.Size = New System.Drawing.Size(66, 20)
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
        Me.CvPfe1.Location = New System.Drawing.Point(452, 95)
        Me.CvPfe1.Name = "CvPfe1"
        Me.CvPfe1.Size = New System.Drawing.Size(66, 20)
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
        Me.BerPfe1.Location = New System.Drawing.Point(384, 95)
        Me.BerPfe1.Name = "BerPfe1"
        Me.BerPfe1.Size = New System.Drawing.Size(66, 20)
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
        Me.CvP1.Location = New System.Drawing.Point(208, 95)
        Me.CvP1.Name = "CvP1"
        Me.CvP1.Size = New System.Drawing.Size(66, 20)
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
        Me.BerP1.Location = New System.Drawing.Point(140, 95)
        Me.BerP1.Name = "BerP1"
        Me.BerP1.Size = New System.Drawing.Size(66, 20)
        Me.BerP1.TabIndex = 207
        Me.BerP1.Text = "-"
        Me.BerP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP1.valrevexDisableBackColor = True
        Me.BerP1.valrevexDisableText = False
        Me.BerP1.valrevexDpArrayIndex = 0
        Me.BerP1.valrevexDpName = "BerP"
        Me.BerP1.valrevexGrpIndex = 4
        '
        'lblSTS12
        '
        Me.lblSTS12.Location = New System.Drawing.Point(8, 38)
        Me.lblSTS12.Size = New System.Drawing.Size(140, 20)
        Me.lblSTS12.Text = "STS12"
        Me.lblSTS12.Name = "lblSTS12"
        Me.lblSTS12.Visible = False
        '
        'SesP8
        '
        Me.SesP8.BackColor = System.Drawing.SystemColors.Control
        Me.SesP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP8.ForeColor = System.Drawing.Color.Black
        Me.SesP8.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP8.Location = New System.Drawing.Point(330, 249)
        Me.SesP8.Name = "SesP8"
        Me.SesP8.Size = New System.Drawing.Size(52, 20)
        Me.SesP8.TabIndex = 266
        Me.SesP8.Text = "-"
        Me.SesP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP8.valrevexDisableBackColor = True
        Me.SesP8.valrevexDisableText = False
        Me.SesP8.valrevexDpArrayIndex = 7
        Me.SesP8.valrevexDpName = "SesP"
        Me.SesP8.valrevexGrpIndex = 4
        '
        'EsP8
        '
        Me.EsP8.BackColor = System.Drawing.SystemColors.Control
        Me.EsP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP8.ForeColor = System.Drawing.Color.Black
        Me.EsP8.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP8.Location = New System.Drawing.Point(276, 249)
        Me.EsP8.Name = "EsP8"
        Me.EsP8.Size = New System.Drawing.Size(52, 20)
        Me.EsP8.TabIndex = 265
        Me.EsP8.Text = "-"
        Me.EsP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP8.valrevexDisableBackColor = True
        Me.EsP8.valrevexDisableText = False
        Me.EsP8.valrevexDpArrayIndex = 7
        Me.EsP8.valrevexDpName = "EsP"
        Me.EsP8.valrevexGrpIndex = 4
        '
        'SesP7
        '
        Me.SesP7.BackColor = System.Drawing.SystemColors.Control
        Me.SesP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP7.ForeColor = System.Drawing.Color.Black
        Me.SesP7.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP7.Location = New System.Drawing.Point(330, 227)
        Me.SesP7.Name = "SesP7"
        Me.SesP7.Size = New System.Drawing.Size(52, 20)
        Me.SesP7.TabIndex = 258
        Me.SesP7.Text = "-"
        Me.SesP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP7.valrevexDisableBackColor = True
        Me.SesP7.valrevexDisableText = False
        Me.SesP7.valrevexDpArrayIndex = 6
        Me.SesP7.valrevexDpName = "SesP"
        Me.SesP7.valrevexGrpIndex = 4
        '
        'EsP7
        '
        Me.EsP7.BackColor = System.Drawing.SystemColors.Control
        Me.EsP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP7.ForeColor = System.Drawing.Color.Black
        Me.EsP7.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP7.Location = New System.Drawing.Point(276, 227)
        Me.EsP7.Name = "EsP7"
        Me.EsP7.Size = New System.Drawing.Size(52, 20)
        Me.EsP7.TabIndex = 257
        Me.EsP7.Text = "-"
        Me.EsP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP7.valrevexDisableBackColor = True
        Me.EsP7.valrevexDisableText = False
        Me.EsP7.valrevexDpArrayIndex = 6
        Me.EsP7.valrevexDpName = "EsP"
        Me.EsP7.valrevexGrpIndex = 4
        '
        'SesP6
        '
        Me.SesP6.BackColor = System.Drawing.SystemColors.Control
        Me.SesP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP6.ForeColor = System.Drawing.Color.Black
        Me.SesP6.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP6.Location = New System.Drawing.Point(330, 205)
        Me.SesP6.Name = "SesP6"
        Me.SesP6.Size = New System.Drawing.Size(52, 20)
        Me.SesP6.TabIndex = 250
        Me.SesP6.Text = "-"
        Me.SesP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP6.valrevexDisableBackColor = True
        Me.SesP6.valrevexDisableText = False
        Me.SesP6.valrevexDpArrayIndex = 5
        Me.SesP6.valrevexDpName = "SesP"
        Me.SesP6.valrevexGrpIndex = 4
        '
        'EsP6
        '
        Me.EsP6.BackColor = System.Drawing.SystemColors.Control
        Me.EsP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP6.ForeColor = System.Drawing.Color.Black
        Me.EsP6.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP6.Location = New System.Drawing.Point(276, 205)
        Me.EsP6.Name = "EsP6"
        Me.EsP6.Size = New System.Drawing.Size(52, 20)
        Me.EsP6.TabIndex = 249
        Me.EsP6.Text = "-"
        Me.EsP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP6.valrevexDisableBackColor = True
        Me.EsP6.valrevexDisableText = False
        Me.EsP6.valrevexDpArrayIndex = 5
        Me.EsP6.valrevexDpName = "EsP"
        Me.EsP6.valrevexGrpIndex = 4
        '
        'SesP5
        '
        Me.SesP5.BackColor = System.Drawing.SystemColors.Control
        Me.SesP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP5.ForeColor = System.Drawing.Color.Black
        Me.SesP5.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP5.Location = New System.Drawing.Point(330, 183)
        Me.SesP5.Name = "SesP5"
        Me.SesP5.Size = New System.Drawing.Size(52, 20)
        Me.SesP5.TabIndex = 242
        Me.SesP5.Text = "-"
        Me.SesP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP5.valrevexDisableBackColor = True
        Me.SesP5.valrevexDisableText = False
        Me.SesP5.valrevexDpArrayIndex = 4
        Me.SesP5.valrevexDpName = "SesP"
        Me.SesP5.valrevexGrpIndex = 4
        '
        'EsP5
        '
        Me.EsP5.BackColor = System.Drawing.SystemColors.Control
        Me.EsP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP5.ForeColor = System.Drawing.Color.Black
        Me.EsP5.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP5.Location = New System.Drawing.Point(276, 183)
        Me.EsP5.Name = "EsP5"
        Me.EsP5.Size = New System.Drawing.Size(52, 20)
        Me.EsP5.TabIndex = 241
        Me.EsP5.Text = "-"
        Me.EsP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP5.valrevexDisableBackColor = True
        Me.EsP5.valrevexDisableText = False
        Me.EsP5.valrevexDpArrayIndex = 4
        Me.EsP5.valrevexDpName = "EsP"
        Me.EsP5.valrevexGrpIndex = 4
        '
        'SesP4
        '
        Me.SesP4.BackColor = System.Drawing.SystemColors.Control
        Me.SesP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP4.ForeColor = System.Drawing.Color.Black
        Me.SesP4.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP4.Location = New System.Drawing.Point(330, 161)
        Me.SesP4.Name = "SesP4"
        Me.SesP4.Size = New System.Drawing.Size(52, 20)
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
        Me.EsP4.Location = New System.Drawing.Point(276, 161)
        Me.EsP4.Name = "EsP4"
        Me.EsP4.Size = New System.Drawing.Size(52, 20)
        Me.EsP4.TabIndex = 233
        Me.EsP4.Text = "-"
        Me.EsP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP4.valrevexDisableBackColor = True
        Me.EsP4.valrevexDisableText = False
        Me.EsP4.valrevexDpArrayIndex = 3
        Me.EsP4.valrevexDpName = "EsP"
        Me.EsP4.valrevexGrpIndex = 4
        '
        'SesP3
        '
        Me.SesP3.BackColor = System.Drawing.SystemColors.Control
        Me.SesP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP3.ForeColor = System.Drawing.Color.Black
        Me.SesP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP3.Location = New System.Drawing.Point(330, 139)
        Me.SesP3.Name = "SesP3"
        Me.SesP3.Size = New System.Drawing.Size(52, 20)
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
        Me.EsP3.Location = New System.Drawing.Point(276, 139)
        Me.EsP3.Name = "EsP3"
        Me.EsP3.Size = New System.Drawing.Size(52, 20)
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
        Me.SesP2.Location = New System.Drawing.Point(330, 117)
        Me.SesP2.Name = "SesP2"
        Me.SesP2.Size = New System.Drawing.Size(52, 20)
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
        Me.EsP2.Location = New System.Drawing.Point(276, 117)
        Me.EsP2.Name = "EsP2"
        Me.EsP2.Size = New System.Drawing.Size(52, 20)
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
        Me.SesP1.Location = New System.Drawing.Point(330, 95)
        Me.SesP1.Name = "SesP1"
        Me.SesP1.Size = New System.Drawing.Size(52, 20)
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
        Me.EsP1.Location = New System.Drawing.Point(276, 95)
        Me.EsP1.Name = "EsP1"
        Me.EsP1.Size = New System.Drawing.Size(52, 20)
        Me.EsP1.TabIndex = 209
        Me.EsP1.Text = "-"
        Me.EsP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP1.valrevexDisableBackColor = True
        Me.EsP1.valrevexDisableText = False
        Me.EsP1.valrevexDpArrayIndex = 0
        Me.EsP1.valrevexDpName = "EsP"
        Me.EsP1.valrevexGrpIndex = 4
        '
        'lblPortX
        '
        Me.lblPortX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortX.Location = New System.Drawing.Point(19, 23)
        Me.lblPortX.Name = "lblPortX"
        Me.lblPortX.Size = New System.Drawing.Size(57, 14)
        Me.lblPortX.TabIndex = 161
        Me.lblPortX.Text = "Port-X"
        Me.lblPortX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwF
        '
        Me.lblCbwF.Location = New System.Drawing.Point(437, 4)
        Me.lblCbwF.Size = New System.Drawing.Size(70, 14)
        Me.lblCbwF.Text = "CBW-F"
        Me.lblCbwF.Name = "lblCbwF"
        Me.lblCbwF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwE
        '
        Me.lblCbwE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwE.Location = New System.Drawing.Point(365, 4)
        Me.lblCbwE.Name = "lblCbwE"
        Me.lblCbwE.Size = New System.Drawing.Size(70, 14)
        Me.lblCbwE.TabIndex = 166
        Me.lblCbwE.Text = "CBW-E"
        Me.lblCbwE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwD
        '
        Me.lblCbwD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwD.Location = New System.Drawing.Point(293, 4)
        Me.lblCbwD.Name = "lblCbwD"
        Me.lblCbwD.Size = New System.Drawing.Size(70, 14)
        Me.lblCbwD.TabIndex = 165
        Me.lblCbwD.Text = "CBW-D"
        Me.lblCbwD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwC
        '
        Me.lblCbwC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwC.Location = New System.Drawing.Point(221, 4)
        Me.lblCbwC.Name = "lblCbwC"
        Me.lblCbwC.Size = New System.Drawing.Size(70, 14)
        Me.lblCbwC.TabIndex = 164
        Me.lblCbwC.Text = "CBW-C"
        Me.lblCbwC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwB
        '
        Me.lblCbwB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwB.Location = New System.Drawing.Point(149, 4)
        Me.lblCbwB.Name = "lblCbwB"
        Me.lblCbwB.Size = New System.Drawing.Size(70, 14)
        Me.lblCbwB.TabIndex = 163
        Me.lblCbwB.Text = "CBW-B"
        Me.lblCbwB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwA
        '
        Me.lblCbwA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwA.Location = New System.Drawing.Point(77, 4)
        Me.lblCbwA.Name = "lblCbwA"
        Me.lblCbwA.Size = New System.Drawing.Size(70, 14)
        Me.lblCbwA.TabIndex = 162
        Me.lblCbwA.Text = "CBW-A"
        Me.lblCbwA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbwStatusF
        '
        Me.CbwStatusF.Location = New System.Drawing.Point(437, 19)
        Me.CbwStatusF.Size = New System.Drawing.Size(70, 21)
        Me.CbwStatusF.valrevexDpName = "CbwStatusF"
        Me.CbwStatusF.valrevexGrpIndex = 3
        Me.CbwStatusF.Name = "CbwStatusF"
        Me.CbwStatusF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbwStatusE
        '
        Me.CbwStatusE.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusE.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusE.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusE.Location = New System.Drawing.Point(365, 19)
        Me.CbwStatusE.Name = "CbwStatusE"
        Me.CbwStatusE.Size = New System.Drawing.Size(70, 21)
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
        Me.CbwStatusD.Location = New System.Drawing.Point(293, 19)
        Me.CbwStatusD.Name = "CbwStatusD"
        Me.CbwStatusD.Size = New System.Drawing.Size(70, 21)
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
        Me.CbwStatusC.Location = New System.Drawing.Point(221, 19)
        Me.CbwStatusC.Name = "CbwStatusC"
        Me.CbwStatusC.Size = New System.Drawing.Size(70, 21)
        Me.CbwStatusC.TabIndex = 170
        Me.CbwStatusC.Text = "-"
        Me.CbwStatusC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusC.valrevexDisableBackColor = False
        Me.CbwStatusC.valrevexDisableText = False
        Me.CbwStatusC.valrevexDpName = "CbwStatusC"
        Me.CbwStatusC.valrevexGrpIndex = 6
        '
        'CbwStatusB
        '
        Me.CbwStatusB.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusB.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusB.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusB.Location = New System.Drawing.Point(149, 19)
        Me.CbwStatusB.Name = "CbwStatusB"
        Me.CbwStatusB.Size = New System.Drawing.Size(70, 21)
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
        Me.CbwStatusA.Location = New System.Drawing.Point(77, 19)
        Me.CbwStatusA.Name = "CbwStatusA"
        Me.CbwStatusA.Size = New System.Drawing.Size(70, 21)
        Me.CbwStatusA.TabIndex = 168
        Me.CbwStatusA.Text = "-"
        Me.CbwStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusA.valrevexDisableBackColor = False
        Me.CbwStatusA.valrevexDisableText = False
        Me.CbwStatusA.valrevexDpName = "CbwStatusA"
        Me.CbwStatusA.valrevexGrpIndex = 6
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
        Me.RestoreTime.Location = New System.Drawing.Point(152, 18)
        Me.RestoreTime.Name = "RestoreTime"
        Me.RestoreTime.Size = New System.Drawing.Size(145, 21)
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
        Me.lblRestoreTime.Size = New System.Drawing.Size(144, 21)
        Me.lblRestoreTime.TabIndex = 29
        Me.lblRestoreTime.Text = "Restore Time"
        Me.lblRestoreTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRestoreTime.valrevexDpName = "RestoreTime"
        Me.lblRestoreTime.valrevexGrpIndex = 1
        '
        'LoopbackModePoh
        '
        Me.LoopbackModePoh.BackColor = System.Drawing.SystemColors.Control
        Me.LoopbackModePoh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LoopbackModePoh.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackModePoh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackModePoh.ForeColor = System.Drawing.Color.Black
        Me.LoopbackModePoh.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LoopbackModePoh.Location = New System.Drawing.Point(152, 18)
        Me.LoopbackModePoh.Name = "LoopbackModePoh"
        Me.LoopbackModePoh.Size = New System.Drawing.Size(145, 21)
        Me.LoopbackModePoh.TabIndex = 35
        Me.LoopbackModePoh.Text = "-"
        Me.LoopbackModePoh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoopbackModePoh.valrevexDisableBackColor = False
        Me.LoopbackModePoh.valrevexDisableText = False
        Me.LoopbackModePoh.valrevexDpName = "Loopback"
        Me.LoopbackModePoh.valrevexGrpIndex = 1
        Me.LoopbackModePoh.Visible = False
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
        Me.VtStatus.Size = New System.Drawing.Size(86, 337)
        Me.VtStatus.TabIndex = 179
        Me.VtStatus.valrevexAppendRowNum = True
        Me.VtStatus.valrevexDpName = "VtStatus"
        Me.VtStatus.valrevexGrpIndex = 5
        Me.VtStatus.valrevexPortIndex = 0
        Me.VtStatus.valrevexRowNumPrefix = "VT#"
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
        Me.VtOnline.Size = New System.Drawing.Size(72, 337)
        Me.VtOnline.TabIndex = 180
        Me.VtOnline.valrevexAppendRowNum = True
        Me.VtOnline.valrevexDpName = "VtOnline"
        Me.VtOnline.valrevexGrpIndex = 5
        Me.VtOnline.valrevexPortIndex = 0
        Me.VtOnline.valrevexRowNumPrefix = "VT#"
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
        Me.VtRdi.Size = New System.Drawing.Size(29, 337)
        Me.VtRdi.TabIndex = 181
        Me.VtRdi.valrevexAppendRowNum = True
        Me.VtRdi.valrevexDpName = "VtRdi"
        Me.VtRdi.valrevexGrpIndex = 5
        Me.VtRdi.valrevexPortIndex = 0
        Me.VtRdi.valrevexRowNumPrefix = "VT#"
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
        Me.VtTest.Size = New System.Drawing.Size(50, 337)
        Me.VtTest.TabIndex = 182
        Me.VtTest.valrevexAppendRowNum = True
        Me.VtTest.valrevexDpName = "VtTest"
        Me.VtTest.valrevexGrpIndex = 5
        Me.VtTest.valrevexPortIndex = 0
        Me.VtTest.valrevexRowNumPrefix = "VT#"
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
        Me.VtType.Size = New System.Drawing.Size(78, 337)
        Me.VtType.TabIndex = 183
        Me.VtType.valrevexAppendRowNum = True
        Me.VtType.valrevexDpName = "VtType"
        Me.VtType.valrevexGrpIndex = 5
        Me.VtType.valrevexPortIndex = 0
        Me.VtType.valrevexRowNumPrefix = "VT#"
        '
        'VtJifPortSlot
        '
        Me.VtJifPortSlot.BlockMode = False
        Me.VtJifPortSlot.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtJifPortSlot.ColumnHeight = 0
        Me.VtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtJifPortSlot.ItemHeight = 12
        Me.VtJifPortSlot.Location = New System.Drawing.Point(403, 30)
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
        Me.VtJifPort.Size = New System.Drawing.Size(42, 337)
        Me.VtJifPort.TabIndex = 185
        Me.VtJifPort.valrevexAppendRowNum = True
        Me.VtJifPort.valrevexDpName = "VtJifPort"
        Me.VtJifPort.valrevexGrpIndex = 5
        Me.VtJifPort.valrevexPortIndex = 0
        Me.VtJifPort.valrevexRowNumPrefix = "VT#"
        '
        'lblVtStatus
        '
        Me.lblVtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtStatus.Location = New System.Drawing.Point(42, 14)
        Me.lblVtStatus.Name = "lblVtStatus"
        Me.lblVtStatus.Size = New System.Drawing.Size(86, 17)
        Me.lblVtStatus.TabIndex = 186
        Me.lblVtStatus.Text = "Status"
        Me.lblVtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtStatus.valrevexDpName = "VtStatus"
        Me.lblVtStatus.valrevexGrpIndex = 5
        '
        'lblVtOnline
        '
        Me.lblVtOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtOnline.Location = New System.Drawing.Point(130, 14)
        Me.lblVtOnline.Name = "lblVtOnline"
        Me.lblVtOnline.Size = New System.Drawing.Size(72, 17)
        Me.lblVtOnline.TabIndex = 187
        Me.lblVtOnline.Text = "On-Line"
        Me.lblVtOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtOnline.valrevexDpName = "VtOnline"
        Me.lblVtOnline.valrevexGrpIndex = 5
        '
        'lblVtRdi
        '
        Me.lblVtRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtRdi.Location = New System.Drawing.Point(199, 14)
        Me.lblVtRdi.Name = "lblVtRdi"
        Me.lblVtRdi.Size = New System.Drawing.Size(29, 17)
        Me.lblVtRdi.TabIndex = 188
        Me.lblVtRdi.Text = "RDI"
        Me.lblVtRdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtRdi.valrevexDpName = "VtRdi"
        Me.lblVtRdi.valrevexGrpIndex = 5
        '
        'lblVtTest
        '
        Me.lblVtTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtTest.Location = New System.Drawing.Point(227, 14)
        Me.lblVtTest.Name = "lblVtTest"
        Me.lblVtTest.Size = New System.Drawing.Size(50, 17)
        Me.lblVtTest.TabIndex = 189
        Me.lblVtTest.Text = "Test"
        Me.lblVtTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtTest.valrevexDpName = "VtTest"
        Me.lblVtTest.valrevexGrpIndex = 5
        '
        'lblVtType
        '
        Me.lblVtType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtType.Location = New System.Drawing.Point(276, 14)
        Me.lblVtType.Name = "lblVtType"
        Me.lblVtType.Size = New System.Drawing.Size(78, 17)
        Me.lblVtType.TabIndex = 190
        Me.lblVtType.Text = "Unit"
        Me.lblVtType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtType.valrevexDpName = "VtType"
        Me.lblVtType.valrevexGrpIndex = 5
        '
        'lblVtJifPort
        '
        Me.lblVtJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPort.Location = New System.Drawing.Point(353, 14)
        Me.lblVtJifPort.Name = "lblVtJifPort"
        Me.lblVtJifPort.Size = New System.Drawing.Size(48, 17)
        Me.lblVtJifPort.TabIndex = 191
        Me.lblVtJifPort.Text = "JIFport"
        Me.lblVtJifPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPort.valrevexDpName = "VtJifPort"
        Me.lblVtJifPort.valrevexGrpIndex = 5
        '
        'lblVtJifPortSlot
        '
        Me.lblVtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPortSlot.Location = New System.Drawing.Point(403, 14)
        Me.lblVtJifPortSlot.Name = "lblVtJifPortSlot"
        Me.lblVtJifPortSlot.Size = New System.Drawing.Size(42, 17)
        Me.lblVtJifPortSlot.TabIndex = 192
        Me.lblVtJifPortSlot.Text = "Slot"
        Me.lblVtJifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPortSlot.valrevexDpName = "VtJifPortSlot"
        Me.lblVtJifPortSlot.valrevexGrpIndex = 5
        '
        'lblvt
        '
        Me.lblvt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt.Location = New System.Drawing.Point(18, 14)
        Me.lblvt.Name = "lblvt"
        Me.lblvt.Size = New System.Drawing.Size(27, 16)
        Me.lblvt.TabIndex = 301
        Me.lblvt.Text = "VT"
        Me.lblvt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'SsmCompanion
        '
        Me.SsmCompanion.BackColor = System.Drawing.SystemColors.Control
        Me.SsmCompanion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmCompanion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmCompanion.ForeColor = System.Drawing.Color.Black
        Me.SsmCompanion.FormatToType = valrevexLabel.FormatType.None
        Me.SsmCompanion.Location = New System.Drawing.Point(152, 110)
        Me.SsmCompanion.Name = "SsmCompanion"
        Me.SsmCompanion.Size = New System.Drawing.Size(145, 21)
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
        Me.lblSsmCompanion.Location = New System.Drawing.Point(8, 110)
        Me.lblSsmCompanion.Name = "lblSsmCompanion"
        Me.lblSsmCompanion.Size = New System.Drawing.Size(144, 21)
        Me.lblSsmCompanion.TabIndex = 58
        Me.lblSsmCompanion.Text = "Companion SSM"
        Me.lblSsmCompanion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmCompanion.valrevexDpName = "SsmCompanion"
        Me.lblSsmCompanion.valrevexGrpIndex = 1
        '
        'lblSTS1
        '
        Me.lblSTS1.Location = New System.Drawing.Point(8, 20)
        Me.lblSTS1.Size = New System.Drawing.Size(40, 16)
        Me.lblSTS1.Text = "STS"
        Me.lblSTS1.Name = "lblSTS1"
        Me.lblSTS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStsNum12
        '
        Me.lblStsNum12.Location = New System.Drawing.Point(8, 291)
        Me.lblStsNum12.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum12.Text = "12"
        Me.lblStsNum12.Name = "lblStsNum12"
        Me.lblStsNum12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum11
        '
        Me.lblStsNum11.Location = New System.Drawing.Point(8, 268)
        Me.lblStsNum11.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum11.Text = "11"
        Me.lblStsNum11.Name = "lblStsNum11"
        Me.lblStsNum11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum10
        '
        Me.lblStsNum10.Location = New System.Drawing.Point(8, 245)
        Me.lblStsNum10.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum10.Text = "10"
        Me.lblStsNum10.Name = "lblStsNum10"
        Me.lblStsNum10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum9
        '
        Me.lblStsNum9.Location = New System.Drawing.Point(8, 222)
        Me.lblStsNum9.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum9.Text = "9"
        Me.lblStsNum9.Name = "lblStsNum9"
        Me.lblStsNum9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum8
        '
        Me.lblStsNum8.Location = New System.Drawing.Point(8, 199)
        Me.lblStsNum8.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum8.Text = "8"
        Me.lblStsNum8.Name = "lblStsNum8"
        Me.lblStsNum8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum7
        '
        Me.lblStsNum7.Location = New System.Drawing.Point(8, 176)
        Me.lblStsNum7.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum7.Text = "7"
        Me.lblStsNum7.Name = "lblStsNum7"
        Me.lblStsNum7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum6
        '
        Me.lblStsNum6.Location = New System.Drawing.Point(8, 153)
        Me.lblStsNum6.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum6.Text = "6"
        Me.lblStsNum6.Name = "lblStsNum6"
        Me.lblStsNum6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum5
        '
        Me.lblStsNum5.Location = New System.Drawing.Point(8, 130)
        Me.lblStsNum5.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum5.Text = "5"
        Me.lblStsNum5.Name = "lblStsNum5"
        Me.lblStsNum5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum4
        '
        Me.lblStsNum4.Location = New System.Drawing.Point(8, 107)
        Me.lblStsNum4.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum4.Text = "4"
        Me.lblStsNum4.Name = "lblStsNum4"
        Me.lblStsNum4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum3
        '
        Me.lblStsNum3.Location = New System.Drawing.Point(8, 84)
        Me.lblStsNum3.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum3.Text = "3"
        Me.lblStsNum3.Name = "lblStsNum3"
        Me.lblStsNum3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum2
        '
        Me.lblStsNum2.Location = New System.Drawing.Point(8, 61)
        Me.lblStsNum2.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum2.Text = "2"
        Me.lblStsNum2.Name = "lblStsNum2"
        Me.lblStsNum2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsNum1
        '
        Me.lblStsNum1.Location = New System.Drawing.Point(8, 38)
        Me.lblStsNum1.Size = New System.Drawing.Size(40, 20)
        Me.lblStsNum1.Text = "1"
        Me.lblStsNum1.Name = "lblStsNum1"
        Me.lblStsNum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsNum1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblStsType
        '
        Me.lblStsType.Location = New System.Drawing.Point(50, 20)
        Me.lblStsType.Size = New System.Drawing.Size(110, 16)
        Me.lblStsType.Text = "Type"
        Me.lblStsType.Name = "lblStsType"
        Me.lblStsType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStsStatus
        '
        Me.lblStsStatus.Location = New System.Drawing.Point(162, 20)
        Me.lblStsStatus.Size = New System.Drawing.Size(84, 16)
        Me.lblStsStatus.Text = "Status"
        Me.lblStsStatus.Name = "lblStsStatus"
        Me.lblStsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StsType12
        '
        Me.StsType12.Location = New System.Drawing.Point(50, 291)
        Me.StsType12.Size = New System.Drawing.Size(110, 20)
        Me.StsType12.valrevexDpName = "StsType"
        Me.StsType12.valrevexDpArrayIndex = 11
        Me.StsType12.valrevexGrpIndex = 2
        Me.StsType12.Name = "StsType12"
        Me.StsType12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType11
        '
        Me.StsType11.Location = New System.Drawing.Point(50, 268)
        Me.StsType11.Size = New System.Drawing.Size(110, 20)
        Me.StsType11.valrevexDpName = "StsType"
        Me.StsType11.valrevexDpArrayIndex = 10
        Me.StsType11.valrevexGrpIndex = 2
        Me.StsType11.Name = "StsType11"
        Me.StsType11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType10
        '
        Me.StsType10.Location = New System.Drawing.Point(50, 245)
        Me.StsType10.Size = New System.Drawing.Size(110, 20)
        Me.StsType10.valrevexDpName = "StsType"
        Me.StsType10.valrevexDpArrayIndex = 9
        Me.StsType10.valrevexGrpIndex = 2
        Me.StsType10.Name = "StsType10"
        Me.StsType10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType9
        '
        Me.StsType9.Location = New System.Drawing.Point(50, 222)
        Me.StsType9.Size = New System.Drawing.Size(110, 20)
        Me.StsType9.valrevexDpName = "StsType"
        Me.StsType9.valrevexDpArrayIndex = 8
        Me.StsType9.valrevexGrpIndex = 2
        Me.StsType9.Name = "StsType9"
        Me.StsType9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType8
        '
        Me.StsType8.Location = New System.Drawing.Point(50, 199)
        Me.StsType8.Size = New System.Drawing.Size(110, 20)
        Me.StsType8.valrevexDpName = "StsType"
        Me.StsType8.valrevexDpArrayIndex = 7
        Me.StsType8.valrevexGrpIndex = 2
        Me.StsType8.Name = "StsType8"
        Me.StsType8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType7
        '
        Me.StsType7.Location = New System.Drawing.Point(50, 176)
        Me.StsType7.Size = New System.Drawing.Size(110, 20)
        Me.StsType7.valrevexDpName = "StsType"
        Me.StsType7.valrevexDpArrayIndex = 6
        Me.StsType7.valrevexGrpIndex = 2
        Me.StsType7.Name = "StsType7"
        Me.StsType7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType6
        '
        Me.StsType6.Location = New System.Drawing.Point(50, 153)
        Me.StsType6.Size = New System.Drawing.Size(110, 20)
        Me.StsType6.valrevexDpName = "StsType"
        Me.StsType6.valrevexDpArrayIndex = 5
        Me.StsType6.valrevexGrpIndex = 2
        Me.StsType6.Name = "StsType6"
        Me.StsType6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType5
        '
        Me.StsType5.Location = New System.Drawing.Point(50, 130)
        Me.StsType5.Size = New System.Drawing.Size(110, 20)
        Me.StsType5.valrevexDpName = "StsType"
        Me.StsType5.valrevexDpArrayIndex = 4
        Me.StsType5.valrevexGrpIndex = 2
        Me.StsType5.Name = "StsType5"
        Me.StsType5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType4
        '
        Me.StsType4.Location = New System.Drawing.Point(50, 107)
        Me.StsType4.Size = New System.Drawing.Size(110, 20)
        Me.StsType4.valrevexDpName = "StsType"
        Me.StsType4.valrevexDpArrayIndex = 3
        Me.StsType4.valrevexGrpIndex = 2
        Me.StsType4.Name = "StsType4"
        Me.StsType4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType3
        '
        Me.StsType3.Location = New System.Drawing.Point(50, 84)
        Me.StsType3.Size = New System.Drawing.Size(110, 20)
        Me.StsType3.valrevexDpName = "StsType"
        Me.StsType3.valrevexDpArrayIndex = 2
        Me.StsType3.valrevexGrpIndex = 2
        Me.StsType3.Name = "StsType3"
        Me.StsType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType2
        '
        Me.StsType2.Location = New System.Drawing.Point(50, 61)
        Me.StsType2.Size = New System.Drawing.Size(110, 20)
        Me.StsType2.valrevexDpName = "StsType"
        Me.StsType2.valrevexDpArrayIndex = 1
        Me.StsType2.valrevexGrpIndex = 2
        Me.StsType2.Name = "StsType2"
        Me.StsType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsType1
        '
        Me.StsType1.Location = New System.Drawing.Point(50, 38)
        Me.StsType1.Size = New System.Drawing.Size(110, 20)
        Me.StsType1.valrevexDpName = "StsType"
        Me.StsType1.valrevexGrpIndex = 2
        Me.StsType1.Name = "StsType1"
        Me.StsType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'StsStatus12
        '
        Me.StsStatus12.Location = New System.Drawing.Point(162, 291)
        Me.StsStatus12.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus12.valrevexDpName = "StsStatus"
        Me.StsStatus12.valrevexDpArrayIndex = 11
        Me.StsStatus12.valrevexGrpIndex = 2
        Me.StsStatus12.Name = "StsStatus12"
        Me.StsStatus12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus12.Text = "-"
        Me.StsStatus12.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus11
        '
        Me.StsStatus11.Location = New System.Drawing.Point(162, 268)
        Me.StsStatus11.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus11.valrevexDpName = "StsStatus"
        Me.StsStatus11.valrevexDpArrayIndex = 10
        Me.StsStatus11.valrevexGrpIndex = 2
        Me.StsStatus11.Name = "StsStatus11"
        Me.StsStatus11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus11.Text = "-"
        Me.StsStatus11.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus10
        '
        Me.StsStatus10.Location = New System.Drawing.Point(162, 245)
        Me.StsStatus10.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus10.valrevexDpName = "StsStatus"
        Me.StsStatus10.valrevexDpArrayIndex = 9
        Me.StsStatus10.valrevexGrpIndex = 2
        Me.StsStatus10.Name = "StsStatus10"
        Me.StsStatus10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus10.Text = "-"
        Me.StsStatus10.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus9
        '
        Me.StsStatus9.Location = New System.Drawing.Point(162, 222)
        Me.StsStatus9.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus9.valrevexDpName = "StsStatus"
        Me.StsStatus9.valrevexDpArrayIndex = 8
        Me.StsStatus9.valrevexGrpIndex = 2
        Me.StsStatus9.Name = "StsStatus9"
        Me.StsStatus9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus9.Text = "-"
        Me.StsStatus9.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus8
        '
        Me.StsStatus8.Location = New System.Drawing.Point(162, 199)
        Me.StsStatus8.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus8.valrevexDpName = "StsStatus"
        Me.StsStatus8.valrevexDpArrayIndex = 7
        Me.StsStatus8.valrevexGrpIndex = 2
        Me.StsStatus8.Name = "StsStatus8"
        Me.StsStatus8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus8.Text = "-"
        Me.StsStatus8.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus7
        '
        Me.StsStatus7.Location = New System.Drawing.Point(162, 176)
        Me.StsStatus7.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus7.valrevexDpName = "StsStatus"
        Me.StsStatus7.valrevexDpArrayIndex = 6
        Me.StsStatus7.valrevexGrpIndex = 2
        Me.StsStatus7.Name = "StsStatus7"
        Me.StsStatus7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus7.Text = "-"
        Me.StsStatus7.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus6
        '
        Me.StsStatus6.Location = New System.Drawing.Point(162, 153)
        Me.StsStatus6.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus6.valrevexDpName = "StsStatus"
        Me.StsStatus6.valrevexDpArrayIndex = 5
        Me.StsStatus6.valrevexGrpIndex = 2
        Me.StsStatus6.Name = "StsStatus6"
        Me.StsStatus6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus6.Text = "-"
        Me.StsStatus6.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus5
        '
        Me.StsStatus5.Location = New System.Drawing.Point(162, 130)
        Me.StsStatus5.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus5.valrevexDpName = "StsStatus"
        Me.StsStatus5.valrevexDpArrayIndex = 4
        Me.StsStatus5.valrevexGrpIndex = 2
        Me.StsStatus5.Name = "StsStatus5"
        Me.StsStatus5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus5.Text = "-"
        Me.StsStatus5.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus4
        '
        Me.StsStatus4.Location = New System.Drawing.Point(162, 107)
        Me.StsStatus4.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus4.valrevexDpName = "StsStatus"
        Me.StsStatus4.valrevexDpArrayIndex = 3
        Me.StsStatus4.valrevexGrpIndex = 2
        Me.StsStatus4.Name = "StsStatus4"
        Me.StsStatus4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus4.Text = "-"
        Me.StsStatus4.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus3
        '
        Me.StsStatus3.Location = New System.Drawing.Point(162, 84)
        Me.StsStatus3.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus3.valrevexDpName = "StsStatus"
        Me.StsStatus3.valrevexDpArrayIndex = 2
        Me.StsStatus3.valrevexGrpIndex = 2
        Me.StsStatus3.Name = "StsStatus3"
        Me.StsStatus3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus3.Text = "-"
        Me.StsStatus3.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus2
        '
        Me.StsStatus2.Location = New System.Drawing.Point(162, 61)
        Me.StsStatus2.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus2.valrevexDpName = "StsStatus"
        Me.StsStatus2.valrevexDpArrayIndex = 1
        Me.StsStatus2.valrevexGrpIndex = 2
        Me.StsStatus2.Name = "StsStatus2"
        Me.StsStatus2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus2.Text = "-"
        Me.StsStatus2.ForeColor = System.Drawing.Color.Black
        '
        'StsStatus1
        '
        Me.StsStatus1.Location = New System.Drawing.Point(162, 38)
        Me.StsStatus1.Size = New System.Drawing.Size(84, 20)
        Me.StsStatus1.valrevexDpName = "StsStatus"
        Me.StsStatus1.valrevexGrpIndex = 2
        Me.StsStatus1.Name = "StsStatus1"
        Me.StsStatus1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsStatus1.Text = "-"
        Me.StsStatus1.ForeColor = System.Drawing.Color.Black
        '
        'lblStsCbwSlot
        '
        Me.lblStsCbwSlot.Location = New System.Drawing.Point(310, 20)
        Me.lblStsCbwSlot.Size = New System.Drawing.Size(60, 16)
        Me.lblStsCbwSlot.Text = "CBW Slot"
        Me.lblStsCbwSlot.Name = "lblStsCbwSlot"
        Me.lblStsCbwSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStsCbw
        '
        Me.lblStsCbw.Location = New System.Drawing.Point(248, 20)
        Me.lblStsCbw.Size = New System.Drawing.Size(60, 16)
        Me.lblStsCbw.Text = "CBW"
        Me.lblStsCbw.Name = "lblStsCbw"
        Me.lblStsCbw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StsCbwSlot12
        '
        Me.StsCbwSlot12.Location = New System.Drawing.Point(310, 291)
        Me.StsCbwSlot12.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot12.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot12.valrevexDpArrayIndex = 11
        Me.StsCbwSlot12.valrevexGrpIndex = 2
        Me.StsCbwSlot12.Name = "StsCbwSlot12"
        Me.StsCbwSlot12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot12.Text = "-"
        Me.StsCbwSlot12.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw12
        '
        Me.StsCbw12.Location = New System.Drawing.Point(248, 291)
        Me.StsCbw12.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw12.valrevexDpName = "StsCbw"
        Me.StsCbw12.valrevexDpArrayIndex = 11
        Me.StsCbw12.valrevexGrpIndex = 2
        Me.StsCbw12.Name = "StsCbw12"
        Me.StsCbw12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw12.Text = "-"
        Me.StsCbw12.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot11
        '
        Me.StsCbwSlot11.Location = New System.Drawing.Point(310, 268)
        Me.StsCbwSlot11.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot11.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot11.valrevexDpArrayIndex = 10
        Me.StsCbwSlot11.valrevexGrpIndex = 2
        Me.StsCbwSlot11.Name = "StsCbwSlot11"
        Me.StsCbwSlot11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot11.Text = "-"
        Me.StsCbwSlot11.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw11
        '
        Me.StsCbw11.Location = New System.Drawing.Point(248, 268)
        Me.StsCbw11.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw11.valrevexDpName = "StsCbw"
        Me.StsCbw11.valrevexDpArrayIndex = 10
        Me.StsCbw11.valrevexGrpIndex = 2
        Me.StsCbw11.Name = "StsCbw11"
        Me.StsCbw11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw11.Text = "-"
        Me.StsCbw11.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot10
        '
        Me.StsCbwSlot10.Location = New System.Drawing.Point(310, 245)
        Me.StsCbwSlot10.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot10.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot10.valrevexDpArrayIndex = 9
        Me.StsCbwSlot10.valrevexGrpIndex = 2
        Me.StsCbwSlot10.Name = "StsCbwSlot10"
        Me.StsCbwSlot10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot10.Text = "-"
        Me.StsCbwSlot10.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw10
        '
        Me.StsCbw10.Location = New System.Drawing.Point(248, 245)
        Me.StsCbw10.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw10.valrevexDpName = "StsCbw"
        Me.StsCbw10.valrevexDpArrayIndex = 9
        Me.StsCbw10.valrevexGrpIndex = 2
        Me.StsCbw10.Name = "StsCbw10"
        Me.StsCbw10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw10.Text = "-"
        Me.StsCbw10.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot9
        '
        Me.StsCbwSlot9.Location = New System.Drawing.Point(310, 222)
        Me.StsCbwSlot9.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot9.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot9.valrevexDpArrayIndex = 8
        Me.StsCbwSlot9.valrevexGrpIndex = 2
        Me.StsCbwSlot9.Name = "StsCbwSlot9"
        Me.StsCbwSlot9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot9.Text = "-"
        Me.StsCbwSlot9.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw9
        '
        Me.StsCbw9.Location = New System.Drawing.Point(248, 222)
        Me.StsCbw9.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw9.valrevexDpName = "StsCbw"
        Me.StsCbw9.valrevexDpArrayIndex = 8
        Me.StsCbw9.valrevexGrpIndex = 2
        Me.StsCbw9.Name = "StsCbw9"
        Me.StsCbw9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw9.Text = "-"
        Me.StsCbw9.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot8
        '
        Me.StsCbwSlot8.Location = New System.Drawing.Point(310, 199)
        Me.StsCbwSlot8.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot8.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot8.valrevexDpArrayIndex = 7
        Me.StsCbwSlot8.valrevexGrpIndex = 2
        Me.StsCbwSlot8.Name = "StsCbwSlot8"
        Me.StsCbwSlot8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot8.Text = "-"
        Me.StsCbwSlot8.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw8
        '
        Me.StsCbw8.Location = New System.Drawing.Point(248, 199)
        Me.StsCbw8.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw8.valrevexDpName = "StsCbw"
        Me.StsCbw8.valrevexDpArrayIndex = 7
        Me.StsCbw8.valrevexGrpIndex = 2
        Me.StsCbw8.Name = "StsCbw8"
        Me.StsCbw8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw8.Text = "-"
        Me.StsCbw8.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot7
        '
        Me.StsCbwSlot7.Location = New System.Drawing.Point(310, 176)
        Me.StsCbwSlot7.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot7.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot7.valrevexDpArrayIndex = 6
        Me.StsCbwSlot7.valrevexGrpIndex = 2
        Me.StsCbwSlot7.Name = "StsCbwSlot7"
        Me.StsCbwSlot7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot7.Text = "-"
        Me.StsCbwSlot7.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw7
        '
        Me.StsCbw7.Location = New System.Drawing.Point(248, 176)
        Me.StsCbw7.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw7.valrevexDpName = "StsCbw"
        Me.StsCbw7.valrevexDpArrayIndex = 6
        Me.StsCbw7.valrevexGrpIndex = 2
        Me.StsCbw7.Name = "StsCbw7"
        Me.StsCbw7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw7.Text = "-"
        Me.StsCbw7.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot6
        '
        Me.StsCbwSlot6.Location = New System.Drawing.Point(310, 153)
        Me.StsCbwSlot6.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot6.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot6.valrevexDpArrayIndex = 5
        Me.StsCbwSlot6.valrevexGrpIndex = 2
        Me.StsCbwSlot6.Name = "StsCbwSlot6"
        Me.StsCbwSlot6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot6.Text = "-"
        Me.StsCbwSlot6.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw6
        '
        Me.StsCbw6.Location = New System.Drawing.Point(248, 153)
        Me.StsCbw6.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw6.valrevexDpName = "StsCbw"
        Me.StsCbw6.valrevexDpArrayIndex = 5
        Me.StsCbw6.valrevexGrpIndex = 2
        Me.StsCbw6.Name = "StsCbw6"
        Me.StsCbw6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw6.Text = "-"
        Me.StsCbw6.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot5
        '
        Me.StsCbwSlot5.Location = New System.Drawing.Point(310, 130)
        Me.StsCbwSlot5.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot5.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot5.valrevexDpArrayIndex = 4
        Me.StsCbwSlot5.valrevexGrpIndex = 2
        Me.StsCbwSlot5.Name = "StsCbwSlot5"
        Me.StsCbwSlot5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot5.Text = "-"
        Me.StsCbwSlot5.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw5
        '
        Me.StsCbw5.Location = New System.Drawing.Point(248, 130)
        Me.StsCbw5.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw5.valrevexDpName = "StsCbw"
        Me.StsCbw5.valrevexDpArrayIndex = 4
        Me.StsCbw5.valrevexGrpIndex = 2
        Me.StsCbw5.Name = "StsCbw5"
        Me.StsCbw5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw5.Text = "-"
        Me.StsCbw5.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot4
        '
        Me.StsCbwSlot4.Location = New System.Drawing.Point(310, 107)
        Me.StsCbwSlot4.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot4.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot4.valrevexDpArrayIndex = 3
        Me.StsCbwSlot4.valrevexGrpIndex = 2
        Me.StsCbwSlot4.Name = "StsCbwSlot4"
        Me.StsCbwSlot4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot4.Text = "-"
        Me.StsCbwSlot4.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw4
        '
        Me.StsCbw4.Location = New System.Drawing.Point(248, 107)
        Me.StsCbw4.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw4.valrevexDpName = "StsCbw"
        Me.StsCbw4.valrevexDpArrayIndex = 3
        Me.StsCbw4.valrevexGrpIndex = 2
        Me.StsCbw4.Name = "StsCbw4"
        Me.StsCbw4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw4.Text = "-"
        Me.StsCbw4.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot3
        '
        Me.StsCbwSlot3.Location = New System.Drawing.Point(310, 84)
        Me.StsCbwSlot3.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot3.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot3.valrevexDpArrayIndex = 2
        Me.StsCbwSlot3.valrevexGrpIndex = 2
        Me.StsCbwSlot3.Name = "StsCbwSlot3"
        Me.StsCbwSlot3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot3.Text = "-"
        Me.StsCbwSlot3.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw3
        '
        Me.StsCbw3.Location = New System.Drawing.Point(248, 84)
        Me.StsCbw3.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw3.valrevexDpName = "StsCbw"
        Me.StsCbw3.valrevexDpArrayIndex = 2
        Me.StsCbw3.valrevexGrpIndex = 2
        Me.StsCbw3.Name = "StsCbw3"
        Me.StsCbw3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw3.Text = "-"
        Me.StsCbw3.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot2
        '
        Me.StsCbwSlot2.Location = New System.Drawing.Point(310, 61)
        Me.StsCbwSlot2.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot2.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot2.valrevexDpArrayIndex = 1
        Me.StsCbwSlot2.valrevexGrpIndex = 2
        Me.StsCbwSlot2.Name = "StsCbwSlot2"
        Me.StsCbwSlot2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot2.Text = "-"
        Me.StsCbwSlot2.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw2
        '
        Me.StsCbw2.Location = New System.Drawing.Point(248, 61)
        Me.StsCbw2.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw2.valrevexDpName = "StsCbw"
        Me.StsCbw2.valrevexDpArrayIndex = 1
        Me.StsCbw2.valrevexGrpIndex = 2
        Me.StsCbw2.Name = "StsCbw2"
        Me.StsCbw2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw2.Text = "-"
        Me.StsCbw2.ForeColor = System.Drawing.Color.Black
        '
        'StsCbwSlot1
        '
        Me.StsCbwSlot1.Location = New System.Drawing.Point(310, 38)
        Me.StsCbwSlot1.Size = New System.Drawing.Size(60, 20)
        Me.StsCbwSlot1.valrevexDpName = "StsCbwSlot"
        Me.StsCbwSlot1.valrevexGrpIndex = 2
        Me.StsCbwSlot1.Name = "StsCbwSlot1"
        Me.StsCbwSlot1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbwSlot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbwSlot1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbwSlot1.Text = "-"
        Me.StsCbwSlot1.ForeColor = System.Drawing.Color.Black
        '
        'StsCbw1
        '
        Me.StsCbw1.Location = New System.Drawing.Point(248, 38)
        Me.StsCbw1.Size = New System.Drawing.Size(60, 20)
        Me.StsCbw1.valrevexDpName = "StsCbw"
        Me.StsCbw1.valrevexGrpIndex = 2
        Me.StsCbw1.Name = "StsCbw1"
        Me.StsCbw1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StsCbw1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StsCbw1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StsCbw1.Text = "-"
        Me.StsCbw1.ForeColor = System.Drawing.Color.Black
        '
        'ForceAisPath12
        '
        Me.ForceAisPath12.Location = New System.Drawing.Point(478, 291)
        Me.ForceAisPath12.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath12.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath12.valrevexDpArrayIndex = 11
        Me.ForceAisPath12.valrevexGrpIndex = 2
        Me.ForceAisPath12.Name = "ForceAisPath12"
        Me.ForceAisPath12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath12
        '
        Me.LoopbackPath12.Location = New System.Drawing.Point(372, 291)
        Me.LoopbackPath12.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath12.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath12.valrevexDpArrayIndex = 11
        Me.LoopbackPath12.valrevexGrpIndex = 2
        Me.LoopbackPath12.Name = "LoopbackPath12"
        Me.LoopbackPath12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath11
        '
        Me.ForceAisPath11.Location = New System.Drawing.Point(478, 268)
        Me.ForceAisPath11.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath11.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath11.valrevexDpArrayIndex = 10
        Me.ForceAisPath11.valrevexGrpIndex = 2
        Me.ForceAisPath11.Name = "ForceAisPath11"
        Me.ForceAisPath11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath11
        '
        Me.LoopbackPath11.Location = New System.Drawing.Point(372, 268)
        Me.LoopbackPath11.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath11.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath11.valrevexDpArrayIndex = 10
        Me.LoopbackPath11.valrevexGrpIndex = 2
        Me.LoopbackPath11.Name = "LoopbackPath11"
        Me.LoopbackPath11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath10
        '
        Me.ForceAisPath10.Location = New System.Drawing.Point(478, 245)
        Me.ForceAisPath10.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath10.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath10.valrevexDpArrayIndex = 9
        Me.ForceAisPath10.valrevexGrpIndex = 2
        Me.ForceAisPath10.Name = "ForceAisPath10"
        Me.ForceAisPath10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath10
        '
        Me.LoopbackPath10.Location = New System.Drawing.Point(372, 245)
        Me.LoopbackPath10.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath10.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath10.valrevexDpArrayIndex = 9
        Me.LoopbackPath10.valrevexGrpIndex = 2
        Me.LoopbackPath10.Name = "LoopbackPath10"
        Me.LoopbackPath10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath9
        '
        Me.ForceAisPath9.Location = New System.Drawing.Point(478, 222)
        Me.ForceAisPath9.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath9.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath9.valrevexDpArrayIndex = 8
        Me.ForceAisPath9.valrevexGrpIndex = 2
        Me.ForceAisPath9.Name = "ForceAisPath9"
        Me.ForceAisPath9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath9
        '
        Me.LoopbackPath9.Location = New System.Drawing.Point(372, 222)
        Me.LoopbackPath9.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath9.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath9.valrevexDpArrayIndex = 8
        Me.LoopbackPath9.valrevexGrpIndex = 2
        Me.LoopbackPath9.Name = "LoopbackPath9"
        Me.LoopbackPath9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath8
        '
        Me.ForceAisPath8.Location = New System.Drawing.Point(478, 199)
        Me.ForceAisPath8.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath8.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath8.valrevexDpArrayIndex = 7
        Me.ForceAisPath8.valrevexGrpIndex = 2
        Me.ForceAisPath8.Name = "ForceAisPath8"
        Me.ForceAisPath8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath8
        '
        Me.LoopbackPath8.Location = New System.Drawing.Point(372, 199)
        Me.LoopbackPath8.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath8.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath8.valrevexDpArrayIndex = 7
        Me.LoopbackPath8.valrevexGrpIndex = 2
        Me.LoopbackPath8.Name = "LoopbackPath8"
        Me.LoopbackPath8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath7
        '
        Me.ForceAisPath7.Location = New System.Drawing.Point(478, 176)
        Me.ForceAisPath7.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath7.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath7.valrevexDpArrayIndex = 6
        Me.ForceAisPath7.valrevexGrpIndex = 2
        Me.ForceAisPath7.Name = "ForceAisPath7"
        Me.ForceAisPath7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath7
        '
        Me.LoopbackPath7.Location = New System.Drawing.Point(372, 176)
        Me.LoopbackPath7.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath7.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath7.valrevexDpArrayIndex = 6
        Me.LoopbackPath7.valrevexGrpIndex = 2
        Me.LoopbackPath7.Name = "LoopbackPath7"
        Me.LoopbackPath7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath6
        '
        Me.ForceAisPath6.Location = New System.Drawing.Point(478, 153)
        Me.ForceAisPath6.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath6.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath6.valrevexDpArrayIndex = 5
        Me.ForceAisPath6.valrevexGrpIndex = 2
        Me.ForceAisPath6.Name = "ForceAisPath6"
        Me.ForceAisPath6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath6
        '
        Me.LoopbackPath6.Location = New System.Drawing.Point(372, 153)
        Me.LoopbackPath6.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath6.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath6.valrevexDpArrayIndex = 5
        Me.LoopbackPath6.valrevexGrpIndex = 2
        Me.LoopbackPath6.Name = "LoopbackPath6"
        Me.LoopbackPath6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath5
        '
        Me.ForceAisPath5.Location = New System.Drawing.Point(478, 130)
        Me.ForceAisPath5.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath5.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath5.valrevexDpArrayIndex = 4
        Me.ForceAisPath5.valrevexGrpIndex = 2
        Me.ForceAisPath5.Name = "ForceAisPath5"
        Me.ForceAisPath5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath5
        '
        Me.LoopbackPath5.Location = New System.Drawing.Point(372, 130)
        Me.LoopbackPath5.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath5.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath5.valrevexDpArrayIndex = 4
        Me.LoopbackPath5.valrevexGrpIndex = 2
        Me.LoopbackPath5.Name = "LoopbackPath5"
        Me.LoopbackPath5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath4
        '
        Me.ForceAisPath4.Location = New System.Drawing.Point(478, 107)
        Me.ForceAisPath4.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath4.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath4.valrevexDpArrayIndex = 3
        Me.ForceAisPath4.valrevexGrpIndex = 2
        Me.ForceAisPath4.Name = "ForceAisPath4"
        Me.ForceAisPath4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath4
        '
        Me.LoopbackPath4.Location = New System.Drawing.Point(372, 107)
        Me.LoopbackPath4.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath4.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath4.valrevexDpArrayIndex = 3
        Me.LoopbackPath4.valrevexGrpIndex = 2
        Me.LoopbackPath4.Name = "LoopbackPath4"
        Me.LoopbackPath4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath3
        '
        Me.ForceAisPath3.Location = New System.Drawing.Point(478, 84)
        Me.ForceAisPath3.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath3.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath3.valrevexDpArrayIndex = 2
        Me.ForceAisPath3.valrevexGrpIndex = 2
        Me.ForceAisPath3.Name = "ForceAisPath3"
        Me.ForceAisPath3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath3
        '
        Me.LoopbackPath3.Location = New System.Drawing.Point(372, 84)
        Me.LoopbackPath3.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath3.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath3.valrevexDpArrayIndex = 2
        Me.LoopbackPath3.valrevexGrpIndex = 2
        Me.LoopbackPath3.Name = "LoopbackPath3"
        Me.LoopbackPath3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ForceAisPath2
        '
        Me.ForceAisPath2.Location = New System.Drawing.Point(478, 61)
        Me.ForceAisPath2.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath2.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath2.valrevexDpArrayIndex = 1
        Me.ForceAisPath2.valrevexGrpIndex = 2
        Me.ForceAisPath2.Name = "ForceAisPath2"
        Me.ForceAisPath2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath2
        '
        Me.LoopbackPath2.Location = New System.Drawing.Point(372, 61)
        Me.LoopbackPath2.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath2.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath2.valrevexDpArrayIndex = 1
        Me.LoopbackPath2.valrevexGrpIndex = 2
        Me.LoopbackPath2.Name = "LoopbackPath2"
        Me.LoopbackPath2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblForceAisPath
        '
        Me.lblForceAisPath.Location = New System.Drawing.Point(478, 20)
        Me.lblForceAisPath.Size = New System.Drawing.Size(104, 16)
        Me.lblForceAisPath.Text = "Force AIS"
        Me.lblForceAisPath.Name = "lblForceAisPath"
        Me.lblForceAisPath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ForceAisPath1
        '
        Me.ForceAisPath1.Location = New System.Drawing.Point(478, 38)
        Me.ForceAisPath1.Size = New System.Drawing.Size(104, 20)
        Me.ForceAisPath1.valrevexDpName = "ForceAisPath"
        Me.ForceAisPath1.valrevexGrpIndex = 2
        Me.ForceAisPath1.Name = "ForceAisPath1"
        Me.ForceAisPath1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LoopbackPath1
        '
        Me.LoopbackPath1.Location = New System.Drawing.Point(372, 38)
        Me.LoopbackPath1.Size = New System.Drawing.Size(104, 20)
        Me.LoopbackPath1.valrevexDpName = "LoopbackPath"
        Me.LoopbackPath1.valrevexGrpIndex = 2
        Me.LoopbackPath1.Name = "LoopbackPath1"
        Me.LoopbackPath1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SesP12
        '
        Me.SesP12.Name = "SesP12"
        Me.SesP12.Location = New System.Drawing.Point(330, 337)
        Me.SesP12.Size = New System.Drawing.Size(52, 20)
        Me.SesP12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP12.Text = "-"
        Me.SesP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP12.ForeColor = System.Drawing.Color.Black
        '
        'EsP12
        '
        Me.EsP12.Name = "EsP12"
        Me.EsP12.Location = New System.Drawing.Point(276, 337)
        Me.EsP12.Size = New System.Drawing.Size(52, 20)
        Me.EsP12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP12.Text = "-"
        Me.EsP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP12.ForeColor = System.Drawing.Color.Black
        '
        'SesP11
        '
        Me.SesP11.Name = "SesP11"
        Me.SesP11.Location = New System.Drawing.Point(330, 315)
        Me.SesP11.Size = New System.Drawing.Size(52, 20)
        Me.SesP11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP11.Text = "-"
        Me.SesP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP11.ForeColor = System.Drawing.Color.Black
        '
        'EsP11
        '
        Me.EsP11.Name = "EsP11"
        Me.EsP11.Location = New System.Drawing.Point(276, 315)
        Me.EsP11.Size = New System.Drawing.Size(52, 20)
        Me.EsP11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP11.Text = "-"
        Me.EsP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP11.ForeColor = System.Drawing.Color.Black
        '
        'SesP10
        '
        Me.SesP10.Name = "SesP10"
        Me.SesP10.Location = New System.Drawing.Point(330, 293)
        Me.SesP10.Size = New System.Drawing.Size(52, 20)
        Me.SesP10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP10.Text = "-"
        Me.SesP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP10.ForeColor = System.Drawing.Color.Black
        '
        'EsP10
        '
        Me.EsP10.Name = "EsP10"
        Me.EsP10.Location = New System.Drawing.Point(276, 293)
        Me.EsP10.Size = New System.Drawing.Size(52, 20)
        Me.EsP10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP10.Text = "-"
        Me.EsP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP10.ForeColor = System.Drawing.Color.Black
        '
        'SesP9
        '
        Me.SesP9.BackColor = System.Drawing.SystemColors.Control
        Me.SesP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP9.ForeColor = System.Drawing.Color.Black
        Me.SesP9.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP9.Location = New System.Drawing.Point(330, 271)
        Me.SesP9.Name = "SesP9"
        Me.SesP9.Size = New System.Drawing.Size(52, 20)
        Me.SesP9.TabIndex = 274
        Me.SesP9.Text = "-"
        Me.SesP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP9.valrevexDisableBackColor = True
        Me.SesP9.valrevexDisableText = False
        Me.SesP9.valrevexDpArrayIndex = 8
        Me.SesP9.valrevexDpName = "SesP"
        Me.SesP9.valrevexGrpIndex = 4
        '
        'EsP9
        '
        Me.EsP9.BackColor = System.Drawing.SystemColors.Control
        Me.EsP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP9.ForeColor = System.Drawing.Color.Black
        Me.EsP9.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP9.Location = New System.Drawing.Point(276, 271)
        Me.EsP9.Name = "EsP9"
        Me.EsP9.Size = New System.Drawing.Size(52, 20)
        Me.EsP9.TabIndex = 273
        Me.EsP9.Text = "-"
        Me.EsP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP9.valrevexDisableBackColor = True
        Me.EsP9.valrevexDisableText = False
        Me.EsP9.valrevexDpArrayIndex = 8
        Me.EsP9.valrevexDpName = "EsP"
        Me.EsP9.valrevexGrpIndex = 4
        '
        'OC12
        '
        Me.lblUnitName.Size = New System.Drawing.Size(644, 24)
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 582)
        Me.lblHelp.Size = New System.Drawing.Size(644, 63)
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "OC12"
        Me.Size = New System.Drawing.Size(644, 645)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.grpVTinfo.ResumeLayout(False)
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
        Me.ResumeLayout(False)
    End Sub

End Class
