Partial Class T1NMS
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader17 = New valrevexHeader()
        Me.CDAXEquipEn2 = New valrevexLabel()
        Me.ValrevexHeader14 = New valrevexHeader()
        Me.CDAXEquipEn1 = New valrevexLabel()
        Me.ValrevexLabel1 = New valrevexLabel()
        Me.ValrevexHeader12 = New valrevexHeader()
        Me.ValrevexLabel2 = New valrevexLabel()
        Me.ValrevexHeader11 = New valrevexHeader()
        Me.Node2 = New valrevexLabel()
        Me.Node1 = New valrevexLabel()
        Me.ValrevexHeader10 = New valrevexHeader()
        Me.Group1 = New valrevexLabel()
        Me.Group2 = New valrevexLabel()
        Me.ValrevexHeader9 = New valrevexHeader()
        Me.grbTiming = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader22 = New valrevexHeader()
        Me.TimingStatus = New valrevexLabel()
        Me.ValrevexHeader8 = New valrevexHeader()
        Me.ClockSource = New valrevexLabel()
        Me.grbUnitStat = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader16 = New valrevexHeader()
        Me.ValrevexHeader15 = New valrevexHeader()
        Me.ValrevexLabel14 = New valrevexLabel()
        Me.Unitstat = New valrevexLabel()
        Me.grbUnitInfo = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader7 = New valrevexHeader()
        Me.ValrevexHeader6 = New valrevexHeader()
        Me.ValrevexHeader5 = New valrevexHeader()
        Me.ValrevexSpinBoxInt3 = New valrevexSpinBoxInt()
        Me.ValrevexSpinBoxInt2 = New valrevexSpinBoxInt()
        Me.ValrevexSpinBoxInt1 = New valrevexSpinBoxInt()
        Me.grbAlarmstat = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader13 = New valrevexHeader()
        Me.ValrevexHeader2 = New valrevexHeader()
        Me.RTCAlarmEnable = New valrevexCheckBox()
        Me.StorageThreshold = New valrevexCheckBox()
        Me.AlarmPercent = New FullLevelBar()
        Me.lblNonDownloadedAlarms = New valrevexHeader()
        Me.lblTotalAlarms = New valrevexHeader()
        Me.NonDownloadedAlarm = New valrevexLabel()
        Me.TotalAlarms = New valrevexLabel()
        Me.ValrevexHeader18 = New valrevexHeader()
        Me.grbNetwork = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader1 = New valrevexHeader()
        Me.IPAddressMode = New valrevexCheckBox()
        Me.EtherStatus = New valrevexLabel()
        Me.DNSIP = New valrevexIP()
        Me.Gateway = New valrevexIP()
        Me.subnetMask = New valrevexIP()
        Me.IPAddressVal = New valrevexIP()
        Me.ValrevexHeader24 = New valrevexHeader()
        Me.ValrevexHeader46 = New valrevexHeader()
        Me.ValrevexHeader23 = New valrevexHeader()
        Me.ValrevexHeader21 = New valrevexHeader()
        Me.ValrevexHeader20 = New valrevexHeader()
        Me.ValrevexHeader19 = New valrevexHeader()
        Me.DNSname = New valrevexTextBox()
        Me.DHCPIP = New valrevexIP()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.grbStatus = New System.Windows.Forms.GroupBox()
        Me.lblRTClockStatus = New valrevexHeader()
        Me.ClockSourceinTiming = New valrevexLabel()
        Me.grbSNTP = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader26 = New valrevexHeader()
        Me.ValrevexHeader27 = New valrevexHeader()
        Me.ValrevexComboBox3 = New valrevexComboBox()
        Me.ValrevexIP2SNTP = New valrevexIP()
        Me.ValrevexIP1SNTP = New valrevexIP()
        Me.ValrevexHeader4 = New valrevexHeader()
        Me.ValrevexHeader3 = New valrevexHeader()
        Me.CbSntpEnableLOS = New valrevexCheckBox()
        Me.grbIRIGB = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader25 = New valrevexHeader()
        Me.CbIrigEnableAlarm = New valrevexCheckBox()
        Me.grbSetTimeDate = New System.Windows.Forms.GroupBox()
        Me.lblDate2 = New valrevexHeader()
        Me.lblTime2 = New valrevexHeader()
        Me.ConfiguredDateTimeFlag = New valrevexCheckBox()
        Me.ReadonlySec = New valrevexLabel()
        Me.ReadonlyMin = New valrevexLabel()
        Me.ReadonlyHour = New valrevexLabel()
        Me.ReadonlyDay = New valrevexLabel()
        Me.ReadonlyMonth = New valrevexLabel()
        Me.ReadonlyYear = New valrevexLabel()
        Me.CopyTodayDateTime = New valrevexCheckBox()
        Me.RTCClkSecond = New valrevexSpinBoxInt()
        Me.RTCClkMinute = New valrevexSpinBoxInt()
        Me.RTCClkHour = New valrevexSpinBoxInt()
        Me.RTCClkDay = New valrevexSpinBoxInt()
        Me.RTCClkYear = New valrevexSpinBoxInt()
        Me.lblTime = New valrevexHeader()
        Me.lblDate = New valrevexHeader()
        Me.RTCMonth = New valrevexSpinBoxText()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ValrevexHeader31 = New valrevexHeader()
        Me.grbOutContact = New System.Windows.Forms.GroupBox()
        Me.ValrevexComboBox2 = New valrevexComboBox()
        Me.ValrevexComboBox1 = New valrevexComboBox()
        Me.ValrevexComboBox10 = New valrevexComboBox()
        Me.ValrevexComboBox12 = New valrevexComboBox()
        Me.ValrevexHeader44 = New valrevexHeader()
        Me.ValrevexHeader42 = New valrevexHeader()
        Me.ValrevexHeader41 = New valrevexHeader()
        Me.ValrevexHeader40 = New valrevexHeader()
        Me.ValrevexHeader39 = New valrevexHeader()
        Me.ValrevexHeader38 = New valrevexHeader()
        Me.ValrevexHeader37 = New valrevexHeader()
        Me.ValrevexCheckBox21 = New valrevexCheckBox()
        Me.ValrevexCheckBox20 = New valrevexCheckBox()
        Me.ValrevexComboBox11 = New valrevexComboBox()
        Me.ValrevexCheckBox13 = New valrevexCheckBox()
        Me.ValrevexCheckBox12 = New valrevexCheckBox()
        Me.ValrevexLabel21 = New valrevexLabel()
        Me.ValrevexTextBox10 = New valrevexTextBox()
        Me.ValrevexTextBox9 = New valrevexTextBox()
        Me.ValrevexHeader32 = New valrevexHeader()
        Me.InputCont1Force = New valrevexComboBox()
        Me.grbInputCont = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader45 = New valrevexHeader()
        Me.ValrevexHeader34 = New valrevexHeader()
        Me.ValrevexHeader30 = New valrevexHeader()
        Me.ValrevexHeader29 = New valrevexHeader()
        Me.InputCont4Force = New valrevexComboBox()
        Me.Contact4label = New valrevexHeader()
        Me.Contact3label = New valrevexHeader()
        Me.Contact2label = New valrevexHeader()
        Me.Contact1label = New valrevexHeader()
        Me.Cont4declarState = New valrevexLabel()
        Me.Cont3declarState = New valrevexLabel()
        Me.Cont2declarState = New valrevexLabel()
        Me.Cont1declarState = New valrevexLabel()
        Me.InInvert4 = New valrevexCheckBox()
        Me.InInvert3 = New valrevexCheckBox()
        Me.InInvert2 = New valrevexCheckBox()
        Me.InInvert1 = New valrevexCheckBox()
        Me.InputCont4ExtIn = New valrevexLabel()
        Me.InputCont3ExtIn = New valrevexLabel()
        Me.InputCont2ExtIn = New valrevexLabel()
        Me.InputCont1ExtIn = New valrevexLabel()
        Me.InputCont4Alias = New valrevexTextBox()
        Me.InputCont3Alias = New valrevexTextBox()
        Me.InputCont2Alias = New valrevexTextBox()
        Me.InputCont1Alias = New valrevexTextBox()
        Me.InputCont3Force = New valrevexComboBox()
        Me.ValrevexCheckBox18 = New valrevexCheckBox()
        Me.InputCont2Force = New valrevexComboBox()
        Me.ValrevexCheckBox19 = New valrevexCheckBox()
        Me.ValrevexHeader43 = New valrevexHeader()
        Me.ValrevexHeader36 = New valrevexHeader()
        Me.ValrevexHeader35 = New valrevexHeader()
        Me.ValrevexHeader33 = New valrevexHeader()
        Me.InputCont4state = New valrevexLabel()
        Me.Insnmp1 = New valrevexCheckBox()
        Me.InputCont3state = New valrevexLabel()
        Me.Insnmp2 = New valrevexCheckBox()
        Me.InputCont2state = New valrevexLabel()
        Me.Insnmp3 = New valrevexCheckBox()
        Me.InputCont1state = New valrevexLabel()
        Me.Insnmp4 = New valrevexCheckBox()
        Me.InCont1NMSAlert = New valrevexCheckBox()
        Me.InCont2NMSAlert = New valrevexCheckBox()
        Me.InCont3NMSAlert = New valrevexCheckBox()
        Me.InCont4NMSAlert = New valrevexCheckBox()
        Me.InputCont1Delay = New valrevexComboBox()
        Me.InputCont2Delay = New valrevexComboBox()
        Me.InputCont3Delay = New valrevexComboBox()
        Me.InputCont4Delay = New valrevexComboBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.grpAlarmClear = New System.Windows.Forms.GroupBox()
        Me.CheckBoxClearAlrm = New valrevexCheckBox()
        Me.grpAlarmDownload = New System.Windows.Forms.GroupBox()
        Me.CheckBoxDownloadAlarm = New valrevexCheckBox()
        Me.AlrmDownload_BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.MainTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbTiming.SuspendLayout()
        Me.grbUnitStat.SuspendLayout()
        Me.grbUnitInfo.SuspendLayout()
        CType(Me.ValrevexSpinBoxInt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValrevexSpinBoxInt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValrevexSpinBoxInt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbAlarmstat.SuspendLayout()
        Me.grbNetwork.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.grbStatus.SuspendLayout()
        Me.grbSNTP.SuspendLayout()
        Me.grbIRIGB.SuspendLayout()
        Me.grbSetTimeDate.SuspendLayout()
        CType(Me.RTCClkSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTCClkMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTCClkHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTCClkDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTCClkYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.grbOutContact.SuspendLayout()
        Me.grbInputCont.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.grpAlarmClear.SuspendLayout()
        Me.grpAlarmDownload.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(650, 24)
        Me.lblUnitName.Text = "NMX"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 544)
        Me.lblHelp.Size = New System.Drawing.Size(647, 82)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabPage1)
        Me.MainTabControl.Controls.Add(Me.TabPage2)
        Me.MainTabControl.Controls.Add(Me.TabPage3)
        Me.MainTabControl.Controls.Add(Me.TabPage4)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 27)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(647, 514)
        Me.MainTabControl.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.grbTiming)
        Me.TabPage1.Controls.Add(Me.grbUnitStat)
        Me.TabPage1.Controls.Add(Me.grbUnitInfo)
        Me.TabPage1.Controls.Add(Me.grbAlarmstat)
        Me.TabPage1.Controls.Add(Me.grbNetwork)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(639, 487)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Main"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ValrevexHeader17)
        Me.GroupBox1.Controls.Add(Me.CDAXEquipEn2)
        Me.GroupBox1.Controls.Add(Me.ValrevexHeader14)
        Me.GroupBox1.Controls.Add(Me.CDAXEquipEn1)
        Me.GroupBox1.Controls.Add(Me.ValrevexLabel1)
        Me.GroupBox1.Controls.Add(Me.ValrevexHeader12)
        Me.GroupBox1.Controls.Add(Me.ValrevexLabel2)
        Me.GroupBox1.Controls.Add(Me.ValrevexHeader11)
        Me.GroupBox1.Controls.Add(Me.Node2)
        Me.GroupBox1.Controls.Add(Me.Node1)
        Me.GroupBox1.Controls.Add(Me.ValrevexHeader10)
        Me.GroupBox1.Controls.Add(Me.Group1)
        Me.GroupBox1.Controls.Add(Me.Group2)
        Me.GroupBox1.Controls.Add(Me.ValrevexHeader9)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(289, 222)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(331, 154)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CDAX Connectivity"
        '
        'ValrevexHeader17
        '
        Me.ValrevexHeader17.AutoSize = True
        Me.ValrevexHeader17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader17.Location = New System.Drawing.Point(9, 36)
        Me.ValrevexHeader17.Name = "ValrevexHeader17"
        Me.ValrevexHeader17.Size = New System.Drawing.Size(58, 14)
        Me.ValrevexHeader17.TabIndex = 18
        Me.ValrevexHeader17.Text = "Equipped"
        Me.ValrevexHeader17.valrevexDpName = "CdaxEquipEn"
        Me.ValrevexHeader17.valrevexGrpIndex = CType(1, Short)
        '
        'CDAXEquipEn2
        '
        Me.CDAXEquipEn2.BackColor = System.Drawing.SystemColors.Control
        Me.CDAXEquipEn2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CDAXEquipEn2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDAXEquipEn2.ForeColor = System.Drawing.Color.Black
        Me.CDAXEquipEn2.FormatToType = valrevexLabel.FormatType.None
        Me.CDAXEquipEn2.Location = New System.Drawing.Point(215, 36)
        Me.CDAXEquipEn2.Name = "CDAXEquipEn2"
        Me.CDAXEquipEn2.Size = New System.Drawing.Size(90, 20)
        Me.CDAXEquipEn2.TabIndex = 20
        Me.CDAXEquipEn2.Text = "-"
        Me.CDAXEquipEn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CDAXEquipEn2.valrevexDisableBackColor = False
        Me.CDAXEquipEn2.valrevexDisableText = False
        Me.CDAXEquipEn2.valrevexDpName = "CdaxEquipEn2"
        Me.CDAXEquipEn2.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader14
        '
        Me.ValrevexHeader14.AutoSize = True
        Me.ValrevexHeader14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader14.Location = New System.Drawing.Point(9, 122)
        Me.ValrevexHeader14.Name = "ValrevexHeader14"
        Me.ValrevexHeader14.Size = New System.Drawing.Size(49, 14)
        Me.ValrevexHeader14.TabIndex = 15
        Me.ValrevexHeader14.Text = "Node #"
        Me.ValrevexHeader14.valrevexDpName = "Cdaxnode"
        Me.ValrevexHeader14.valrevexGrpIndex = CType(1, Short)
        '
        'CDAXEquipEn1
        '
        Me.CDAXEquipEn1.BackColor = System.Drawing.SystemColors.Control
        Me.CDAXEquipEn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CDAXEquipEn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDAXEquipEn1.ForeColor = System.Drawing.Color.Black
        Me.CDAXEquipEn1.FormatToType = valrevexLabel.FormatType.None
        Me.CDAXEquipEn1.Location = New System.Drawing.Point(90, 36)
        Me.CDAXEquipEn1.Name = "CDAXEquipEn1"
        Me.CDAXEquipEn1.Size = New System.Drawing.Size(90, 20)
        Me.CDAXEquipEn1.TabIndex = 19
        Me.CDAXEquipEn1.Text = "-"
        Me.CDAXEquipEn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CDAXEquipEn1.valrevexDisableBackColor = False
        Me.CDAXEquipEn1.valrevexDisableText = False
        Me.CDAXEquipEn1.valrevexDpName = "CdaxEquipEn1"
        Me.CDAXEquipEn1.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(90, 64)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(90, 21)
        Me.ValrevexLabel1.TabIndex = 2
        Me.ValrevexLabel1.Text = "-"
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "CdaxOnlineStat1"
        Me.ValrevexLabel1.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader12
        '
        Me.ValrevexHeader12.AutoSize = True
        Me.ValrevexHeader12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader12.Location = New System.Drawing.Point(240, 14)
        Me.ValrevexHeader12.Name = "ValrevexHeader12"
        Me.ValrevexHeader12.Size = New System.Drawing.Size(37, 14)
        Me.ValrevexHeader12.TabIndex = 7
        Me.ValrevexHeader12.Text = "Pair 2"
        Me.ValrevexHeader12.valrevexDpName = Nothing
        '
        'ValrevexLabel2
        '
        Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel2.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel2.Location = New System.Drawing.Point(215, 64)
        Me.ValrevexLabel2.Name = "ValrevexLabel2"
        Me.ValrevexLabel2.Size = New System.Drawing.Size(90, 21)
        Me.ValrevexLabel2.TabIndex = 3
        Me.ValrevexLabel2.Text = "-"
        Me.ValrevexLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel2.valrevexDisableBackColor = False
        Me.ValrevexLabel2.valrevexDisableText = False
        Me.ValrevexLabel2.valrevexDpName = "CdaxOnlineStat2"
        Me.ValrevexLabel2.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader11
        '
        Me.ValrevexHeader11.AutoSize = True
        Me.ValrevexHeader11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader11.Location = New System.Drawing.Point(118, 14)
        Me.ValrevexHeader11.Name = "ValrevexHeader11"
        Me.ValrevexHeader11.Size = New System.Drawing.Size(37, 14)
        Me.ValrevexHeader11.TabIndex = 6
        Me.ValrevexHeader11.Text = "Pair 1"
        Me.ValrevexHeader11.valrevexDpName = Nothing
        '
        'Node2
        '
        Me.Node2.BackColor = System.Drawing.SystemColors.Control
        Me.Node2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Node2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Node2.ForeColor = System.Drawing.Color.Black
        Me.Node2.FormatToType = valrevexLabel.FormatType.None
        Me.Node2.Location = New System.Drawing.Point(215, 122)
        Me.Node2.Name = "Node2"
        Me.Node2.Size = New System.Drawing.Size(90, 21)
        Me.Node2.TabIndex = 11
        Me.Node2.Text = "-"
        Me.Node2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Node2.valrevexDisableBackColor = False
        Me.Node2.valrevexDisableText = False
        Me.Node2.valrevexDpArrayIndex = CType(1, Short)
        Me.Node2.valrevexDpName = "Cdaxnode"
        Me.Node2.valrevexGrpIndex = CType(1, Short)
        '
        'Node1
        '
        Me.Node1.BackColor = System.Drawing.SystemColors.Control
        Me.Node1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Node1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Node1.ForeColor = System.Drawing.Color.Black
        Me.Node1.FormatToType = valrevexLabel.FormatType.None
        Me.Node1.Location = New System.Drawing.Point(90, 122)
        Me.Node1.Name = "Node1"
        Me.Node1.Size = New System.Drawing.Size(90, 21)
        Me.Node1.TabIndex = 12
        Me.Node1.Text = "-"
        Me.Node1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Node1.valrevexDisableBackColor = False
        Me.Node1.valrevexDisableText = False
        Me.Node1.valrevexDpName = "Cdaxnode"
        Me.Node1.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader10
        '
        Me.ValrevexHeader10.AutoSize = True
        Me.ValrevexHeader10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader10.Location = New System.Drawing.Point(9, 64)
        Me.ValrevexHeader10.Name = "ValrevexHeader10"
        Me.ValrevexHeader10.Size = New System.Drawing.Size(67, 14)
        Me.ValrevexHeader10.TabIndex = 5
        Me.ValrevexHeader10.Text = "Online Unit"
        Me.ValrevexHeader10.valrevexDpName = "CdaxOnlineStat1"
        Me.ValrevexHeader10.valrevexGrpIndex = CType(1, Short)
        '
        'Group1
        '
        Me.Group1.BackColor = System.Drawing.SystemColors.Control
        Me.Group1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Group1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group1.ForeColor = System.Drawing.Color.Black
        Me.Group1.FormatToType = valrevexLabel.FormatType.None
        Me.Group1.Location = New System.Drawing.Point(90, 93)
        Me.Group1.Name = "Group1"
        Me.Group1.Size = New System.Drawing.Size(90, 21)
        Me.Group1.TabIndex = 9
        Me.Group1.Text = "-"
        Me.Group1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Group1.valrevexDisableBackColor = False
        Me.Group1.valrevexDisableText = False
        Me.Group1.valrevexDpName = "Cdaxgroup"
        Me.Group1.valrevexGrpIndex = CType(1, Short)
        '
        'Group2
        '
        Me.Group2.BackColor = System.Drawing.SystemColors.Control
        Me.Group2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Group2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group2.ForeColor = System.Drawing.Color.Black
        Me.Group2.FormatToType = valrevexLabel.FormatType.None
        Me.Group2.Location = New System.Drawing.Point(215, 93)
        Me.Group2.Name = "Group2"
        Me.Group2.Size = New System.Drawing.Size(90, 21)
        Me.Group2.TabIndex = 10
        Me.Group2.Text = "-"
        Me.Group2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Group2.valrevexDisableBackColor = False
        Me.Group2.valrevexDisableText = False
        Me.Group2.valrevexDpArrayIndex = CType(1, Short)
        Me.Group2.valrevexDpName = "Cdaxgroup"
        Me.Group2.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader9
        '
        Me.ValrevexHeader9.AutoSize = True
        Me.ValrevexHeader9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader9.Location = New System.Drawing.Point(9, 93)
        Me.ValrevexHeader9.Name = "ValrevexHeader9"
        Me.ValrevexHeader9.Size = New System.Drawing.Size(53, 14)
        Me.ValrevexHeader9.TabIndex = 4
        Me.ValrevexHeader9.Text = "Group #"
        Me.ValrevexHeader9.valrevexDpName = "Cdaxgroup"
        Me.ValrevexHeader9.valrevexGrpIndex = CType(1, Short)
        '
        'grbTiming
        '
        Me.grbTiming.Controls.Add(Me.ValrevexHeader22)
        Me.grbTiming.Controls.Add(Me.TimingStatus)
        Me.grbTiming.Controls.Add(Me.ValrevexHeader8)
        Me.grbTiming.Controls.Add(Me.ClockSource)
        Me.grbTiming.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTiming.Location = New System.Drawing.Point(20, 301)
        Me.grbTiming.Name = "grbTiming"
        Me.grbTiming.Size = New System.Drawing.Size(252, 96)
        Me.grbTiming.TabIndex = 4
        Me.grbTiming.TabStop = False
        Me.grbTiming.Text = "Timing"
        '
        'ValrevexHeader22
        '
        Me.ValrevexHeader22.AutoSize = True
        Me.ValrevexHeader22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader22.Location = New System.Drawing.Point(9, 61)
        Me.ValrevexHeader22.Name = "ValrevexHeader22"
        Me.ValrevexHeader22.Size = New System.Drawing.Size(82, 14)
        Me.ValrevexHeader22.TabIndex = 3
        Me.ValrevexHeader22.Text = "Timing Status"
        Me.ValrevexHeader22.valrevexDpName = "TimingStatus"
        Me.ValrevexHeader22.valrevexGrpIndex = CType(1, Short)
        '
        'TimingStatus
        '
        Me.TimingStatus.BackColor = System.Drawing.SystemColors.Control
        Me.TimingStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TimingStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimingStatus.ForeColor = System.Drawing.Color.Black
        Me.TimingStatus.FormatToType = valrevexLabel.FormatType.None
        Me.TimingStatus.Location = New System.Drawing.Point(97, 60)
        Me.TimingStatus.Name = "TimingStatus"
        Me.TimingStatus.Size = New System.Drawing.Size(146, 21)
        Me.TimingStatus.TabIndex = 2
        Me.TimingStatus.Text = "-"
        Me.TimingStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TimingStatus.valrevexDisableBackColor = False
        Me.TimingStatus.valrevexDisableText = False
        Me.TimingStatus.valrevexDpName = "TimingStatus"
        Me.TimingStatus.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader8
        '
        Me.ValrevexHeader8.AutoSize = True
        Me.ValrevexHeader8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader8.Location = New System.Drawing.Point(9, 26)
        Me.ValrevexHeader8.Name = "ValrevexHeader8"
        Me.ValrevexHeader8.Size = New System.Drawing.Size(85, 14)
        Me.ValrevexHeader8.TabIndex = 1
        Me.ValrevexHeader8.Text = "Timing Source"
        Me.ValrevexHeader8.valrevexDpName = "ClkSource"
        Me.ValrevexHeader8.valrevexGrpIndex = CType(1, Short)
        '
        'ClockSource
        '
        Me.ClockSource.BackColor = System.Drawing.SystemColors.Control
        Me.ClockSource.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClockSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClockSource.ForeColor = System.Drawing.Color.Black
        Me.ClockSource.FormatToType = valrevexLabel.FormatType.None
        Me.ClockSource.Location = New System.Drawing.Point(97, 23)
        Me.ClockSource.Name = "ClockSource"
        Me.ClockSource.Size = New System.Drawing.Size(146, 21)
        Me.ClockSource.TabIndex = 0
        Me.ClockSource.Text = "-"
        Me.ClockSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClockSource.valrevexDisableBackColor = False
        Me.ClockSource.valrevexDisableText = False
        Me.ClockSource.valrevexDpName = "ClkSource"
        Me.ClockSource.valrevexGrpIndex = CType(1, Short)
        '
        'grbUnitStat
        '
        Me.grbUnitStat.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.grbUnitStat.Controls.Add(Me.ValrevexHeader16)
        Me.grbUnitStat.Controls.Add(Me.ValrevexHeader15)
        Me.grbUnitStat.Controls.Add(Me.ValrevexLabel14)
        Me.grbUnitStat.Controls.Add(Me.Unitstat)
        Me.grbUnitStat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitStat.Location = New System.Drawing.Point(289, 385)
        Me.grbUnitStat.Name = "grbUnitStat"
        Me.grbUnitStat.Size = New System.Drawing.Size(331, 90)
        Me.grbUnitStat.TabIndex = 3
        Me.grbUnitStat.TabStop = False
        Me.grbUnitStat.Text = "Unit Status"
        '
        'ValrevexHeader16
        '
        Me.ValrevexHeader16.AutoSize = True
        Me.ValrevexHeader16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader16.Location = New System.Drawing.Point(9, 57)
        Me.ValrevexHeader16.Name = "ValrevexHeader16"
        Me.ValrevexHeader16.Size = New System.Drawing.Size(65, 14)
        Me.ValrevexHeader16.TabIndex = 17
        Me.ValrevexHeader16.Text = "Unit Temp"
        Me.ValrevexHeader16.valrevexDpName = "UnitTemperature"
        Me.ValrevexHeader16.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader15
        '
        Me.ValrevexHeader15.AutoSize = True
        Me.ValrevexHeader15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader15.Location = New System.Drawing.Point(9, 24)
        Me.ValrevexHeader15.Name = "ValrevexHeader15"
        Me.ValrevexHeader15.Size = New System.Drawing.Size(68, 14)
        Me.ValrevexHeader15.TabIndex = 16
        Me.ValrevexHeader15.Text = "Unit Status"
        Me.ValrevexHeader15.valrevexDpName = "UnitStatus"
        Me.ValrevexHeader15.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexLabel14
        '
        Me.ValrevexLabel14.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel14.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel14.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel14.Location = New System.Drawing.Point(142, 57)
        Me.ValrevexLabel14.Name = "ValrevexLabel14"
        Me.ValrevexLabel14.Size = New System.Drawing.Size(163, 21)
        Me.ValrevexLabel14.TabIndex = 14
        Me.ValrevexLabel14.Text = "-"
        Me.ValrevexLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel14.valrevexDisableBackColor = False
        Me.ValrevexLabel14.valrevexDisableText = False
        Me.ValrevexLabel14.valrevexDpName = "UnitTemperature"
        Me.ValrevexLabel14.valrevexGrpIndex = CType(1, Short)
        '
        'Unitstat
        '
        Me.Unitstat.BackColor = System.Drawing.SystemColors.Control
        Me.Unitstat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Unitstat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unitstat.ForeColor = System.Drawing.Color.Black
        Me.Unitstat.FormatToType = valrevexLabel.FormatType.None
        Me.Unitstat.Location = New System.Drawing.Point(142, 22)
        Me.Unitstat.Name = "Unitstat"
        Me.Unitstat.Size = New System.Drawing.Size(163, 21)
        Me.Unitstat.TabIndex = 13
        Me.Unitstat.Text = "-"
        Me.Unitstat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Unitstat.valrevexDisableBackColor = False
        Me.Unitstat.valrevexDisableText = False
        Me.Unitstat.valrevexDpName = "UnitStatus"
        Me.Unitstat.valrevexGrpIndex = CType(1, Short)
        '
        'grbUnitInfo
        '
        Me.grbUnitInfo.Controls.Add(Me.ValrevexHeader7)
        Me.grbUnitInfo.Controls.Add(Me.ValrevexHeader6)
        Me.grbUnitInfo.Controls.Add(Me.ValrevexHeader5)
        Me.grbUnitInfo.Controls.Add(Me.ValrevexSpinBoxInt3)
        Me.grbUnitInfo.Controls.Add(Me.ValrevexSpinBoxInt2)
        Me.grbUnitInfo.Controls.Add(Me.ValrevexSpinBoxInt1)
        Me.grbUnitInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbUnitInfo.Location = New System.Drawing.Point(20, 411)
        Me.grbUnitInfo.Name = "grbUnitInfo"
        Me.grbUnitInfo.Size = New System.Drawing.Size(252, 64)
        Me.grbUnitInfo.TabIndex = 2
        Me.grbUnitInfo.TabStop = False
        Me.grbUnitInfo.Text = "Unit Location"
        '
        'ValrevexHeader7
        '
        Me.ValrevexHeader7.AutoSize = True
        Me.ValrevexHeader7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader7.Location = New System.Drawing.Point(2, 30)
        Me.ValrevexHeader7.Name = "ValrevexHeader7"
        Me.ValrevexHeader7.Size = New System.Drawing.Size(32, 14)
        Me.ValrevexHeader7.TabIndex = 0
        Me.ValrevexHeader7.Text = "Rack"
        Me.ValrevexHeader7.valrevexDpName = "Rack"
        Me.ValrevexHeader7.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader6
        '
        Me.ValrevexHeader6.AutoSize = True
        Me.ValrevexHeader6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader6.Location = New System.Drawing.Point(81, 30)
        Me.ValrevexHeader6.Name = "ValrevexHeader6"
        Me.ValrevexHeader6.Size = New System.Drawing.Size(34, 14)
        Me.ValrevexHeader6.TabIndex = 4
        Me.ValrevexHeader6.Text = "Shelf"
        Me.ValrevexHeader6.valrevexDpName = "Shelf"
        Me.ValrevexHeader6.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader5
        '
        Me.ValrevexHeader5.AutoSize = True
        Me.ValrevexHeader5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader5.Location = New System.Drawing.Point(167, 30)
        Me.ValrevexHeader5.Name = "ValrevexHeader5"
        Me.ValrevexHeader5.Size = New System.Drawing.Size(28, 14)
        Me.ValrevexHeader5.TabIndex = 3
        Me.ValrevexHeader5.Text = "Slot"
        Me.ValrevexHeader5.valrevexDpName = "Slot"
        Me.ValrevexHeader5.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexSpinBoxInt3
        '
        Me.ValrevexSpinBoxInt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexSpinBoxInt3.Location = New System.Drawing.Point(201, 27)
        Me.ValrevexSpinBoxInt3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ValrevexSpinBoxInt3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ValrevexSpinBoxInt3.Name = "ValrevexSpinBoxInt3"
        Me.ValrevexSpinBoxInt3.Size = New System.Drawing.Size(45, 21)
        Me.ValrevexSpinBoxInt3.TabIndex = 2
        Me.ValrevexSpinBoxInt3.valrevexDpMax = 64
        Me.ValrevexSpinBoxInt3.valrevexDpMin = 1
        Me.ValrevexSpinBoxInt3.valrevexDpName = "Slot"
        Me.ValrevexSpinBoxInt3.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexSpinBoxInt2
        '
        Me.ValrevexSpinBoxInt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexSpinBoxInt2.Location = New System.Drawing.Point(117, 27)
        Me.ValrevexSpinBoxInt2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ValrevexSpinBoxInt2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ValrevexSpinBoxInt2.Name = "ValrevexSpinBoxInt2"
        Me.ValrevexSpinBoxInt2.Size = New System.Drawing.Size(44, 21)
        Me.ValrevexSpinBoxInt2.TabIndex = 1
        Me.ValrevexSpinBoxInt2.valrevexDpMax = 64
        Me.ValrevexSpinBoxInt2.valrevexDpMin = 1
        Me.ValrevexSpinBoxInt2.valrevexDpName = "Shelf"
        Me.ValrevexSpinBoxInt2.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexSpinBoxInt1
        '
        Me.ValrevexSpinBoxInt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexSpinBoxInt1.Location = New System.Drawing.Point(34, 27)
        Me.ValrevexSpinBoxInt1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ValrevexSpinBoxInt1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ValrevexSpinBoxInt1.Name = "ValrevexSpinBoxInt1"
        Me.ValrevexSpinBoxInt1.Size = New System.Drawing.Size(40, 21)
        Me.ValrevexSpinBoxInt1.TabIndex = 0
        Me.ValrevexSpinBoxInt1.valrevexDpMax = 64
        Me.ValrevexSpinBoxInt1.valrevexDpMin = 1
        Me.ValrevexSpinBoxInt1.valrevexDpName = "Rack"
        Me.ValrevexSpinBoxInt1.valrevexGrpIndex = CType(1, Short)
        '
        'grbAlarmstat
        '
        Me.grbAlarmstat.Controls.Add(Me.ValrevexHeader13)
        Me.grbAlarmstat.Controls.Add(Me.ValrevexHeader2)
        Me.grbAlarmstat.Controls.Add(Me.RTCAlarmEnable)
        Me.grbAlarmstat.Controls.Add(Me.StorageThreshold)
        Me.grbAlarmstat.Controls.Add(Me.AlarmPercent)
        Me.grbAlarmstat.Controls.Add(Me.lblNonDownloadedAlarms)
        Me.grbAlarmstat.Controls.Add(Me.lblTotalAlarms)
        Me.grbAlarmstat.Controls.Add(Me.NonDownloadedAlarm)
        Me.grbAlarmstat.Controls.Add(Me.TotalAlarms)
        Me.grbAlarmstat.Controls.Add(Me.ValrevexHeader18)
        Me.grbAlarmstat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbAlarmstat.Location = New System.Drawing.Point(289, 19)
        Me.grbAlarmstat.Name = "grbAlarmstat"
        Me.grbAlarmstat.Size = New System.Drawing.Size(331, 193)
        Me.grbAlarmstat.TabIndex = 1
        Me.grbAlarmstat.TabStop = False
        Me.grbAlarmstat.Text = "Alarm Storage"
        '
        'ValrevexHeader13
        '
        Me.ValrevexHeader13.AutoSize = True
        Me.ValrevexHeader13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader13.Location = New System.Drawing.Point(21, 31)
        Me.ValrevexHeader13.Name = "ValrevexHeader13"
        Me.ValrevexHeader13.Size = New System.Drawing.Size(153, 14)
        Me.ValrevexHeader13.TabIndex = 12
        Me.ValrevexHeader13.Text = "Alert at Storage Threshold"
        Me.ValrevexHeader13.valrevexDpName = Nothing
        Me.ValrevexHeader13.Visible = False
        '
        'ValrevexHeader2
        '
        Me.ValrevexHeader2.AutoSize = True
        Me.ValrevexHeader2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader2.Location = New System.Drawing.Point(9, 161)
        Me.ValrevexHeader2.Name = "ValrevexHeader2"
        Me.ValrevexHeader2.Size = New System.Drawing.Size(168, 14)
        Me.ValrevexHeader2.TabIndex = 11
        Me.ValrevexHeader2.Text = "Alert on Low Internal Battery"
        Me.ValrevexHeader2.valrevexDpName = "RTCAlarmEn"
        Me.ValrevexHeader2.valrevexGrpIndex = CType(1, Short)
        '
        'RTCAlarmEnable
        '
        Me.RTCAlarmEnable.AutoSize = True
        Me.RTCAlarmEnable.Location = New System.Drawing.Point(215, 161)
        Me.RTCAlarmEnable.Name = "RTCAlarmEnable"
        Me.RTCAlarmEnable.Size = New System.Drawing.Size(15, 14)
        Me.RTCAlarmEnable.TabIndex = 10
        Me.RTCAlarmEnable.UseVisualStyleBackColor = True
        Me.RTCAlarmEnable.valrevexDisableBackColor = False
        Me.RTCAlarmEnable.valrevexDisableText = False
        Me.RTCAlarmEnable.valrevexDpName = "RTCAlarmEn"
        Me.RTCAlarmEnable.valrevexGrpIndex = CType(1, Short)
        '
        'StorageThreshold
        '
        Me.StorageThreshold.AutoSize = True
        Me.StorageThreshold.BackColor = System.Drawing.SystemColors.Control
        Me.StorageThreshold.Enabled = False
        Me.StorageThreshold.Location = New System.Drawing.Point(199, 34)
        Me.StorageThreshold.Name = "StorageThreshold"
        Me.StorageThreshold.Size = New System.Drawing.Size(15, 14)
        Me.StorageThreshold.TabIndex = 9
        Me.StorageThreshold.UseVisualStyleBackColor = False
        Me.StorageThreshold.valrevexDisableBackColor = False
        Me.StorageThreshold.valrevexDisableText = True
        Me.StorageThreshold.valrevexDpName = Nothing
        Me.StorageThreshold.Visible = False
        '
        'AlarmPercent
        '
        Me.AlarmPercent.FillColor = System.Drawing.Color.Green
        Me.AlarmPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmPercent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AlarmPercent.Location = New System.Drawing.Point(236, 34)
        Me.AlarmPercent.Name = "AlarmPercent"
        Me.AlarmPercent.Percent = 0
        Me.AlarmPercent.PercentageInRed = True
        Me.AlarmPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlarmPercent.Scaling = FullLevelBar.BarScale.Percent
        Me.AlarmPercent.Size = New System.Drawing.Size(89, 128)
        Me.AlarmPercent.TabIndex = 0
        Me.AlarmPercent.valrevexDisableText = False
        Me.AlarmPercent.valrevexDpArrayIndex = CType(0, Short)
        Me.AlarmPercent.valrevexDpName = "AlarmPercent"
        Me.AlarmPercent.valrevexGrpIndex = CType(1, Short)
        Me.AlarmPercent.valrevexSpareGroupIndex = CType(0, Short)
        '
        'lblNonDownloadedAlarms
        '
        Me.lblNonDownloadedAlarms.AutoSize = True
        Me.lblNonDownloadedAlarms.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNonDownloadedAlarms.Location = New System.Drawing.Point(9, 109)
        Me.lblNonDownloadedAlarms.Name = "lblNonDownloadedAlarms"
        Me.lblNonDownloadedAlarms.Size = New System.Drawing.Size(71, 14)
        Me.lblNonDownloadedAlarms.TabIndex = 8
        Me.lblNonDownloadedAlarms.Text = "New Alarms"
        Me.lblNonDownloadedAlarms.valrevexDpName = "NewAlarms"
        Me.lblNonDownloadedAlarms.valrevexGrpIndex = CType(1, Short)
        '
        'lblTotalAlarms
        '
        Me.lblTotalAlarms.AutoSize = True
        Me.lblTotalAlarms.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAlarms.Location = New System.Drawing.Point(9, 69)
        Me.lblTotalAlarms.Name = "lblTotalAlarms"
        Me.lblTotalAlarms.Size = New System.Drawing.Size(74, 14)
        Me.lblTotalAlarms.TabIndex = 7
        Me.lblTotalAlarms.Text = "Total Alarms"
        Me.lblTotalAlarms.valrevexDpName = "TotalAlarms"
        Me.lblTotalAlarms.valrevexGrpIndex = CType(1, Short)
        '
        'NonDownloadedAlarm
        '
        Me.NonDownloadedAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.NonDownloadedAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NonDownloadedAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonDownloadedAlarm.ForeColor = System.Drawing.Color.Black
        Me.NonDownloadedAlarm.FormatToType = valrevexLabel.FormatType.None
        Me.NonDownloadedAlarm.Location = New System.Drawing.Point(140, 106)
        Me.NonDownloadedAlarm.Name = "NonDownloadedAlarm"
        Me.NonDownloadedAlarm.Size = New System.Drawing.Size(90, 21)
        Me.NonDownloadedAlarm.TabIndex = 6
        Me.NonDownloadedAlarm.Text = "-"
        Me.NonDownloadedAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NonDownloadedAlarm.valrevexDisableBackColor = False
        Me.NonDownloadedAlarm.valrevexDisableText = False
        Me.NonDownloadedAlarm.valrevexDpName = "NewAlarms"
        Me.NonDownloadedAlarm.valrevexGrpIndex = CType(1, Short)
        '
        'TotalAlarms
        '
        Me.TotalAlarms.BackColor = System.Drawing.SystemColors.Control
        Me.TotalAlarms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalAlarms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAlarms.ForeColor = System.Drawing.Color.Black
        Me.TotalAlarms.FormatToType = valrevexLabel.FormatType.None
        Me.TotalAlarms.Location = New System.Drawing.Point(140, 66)
        Me.TotalAlarms.Name = "TotalAlarms"
        Me.TotalAlarms.Size = New System.Drawing.Size(90, 21)
        Me.TotalAlarms.TabIndex = 5
        Me.TotalAlarms.Text = "-"
        Me.TotalAlarms.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalAlarms.valrevexDisableBackColor = False
        Me.TotalAlarms.valrevexDisableText = False
        Me.TotalAlarms.valrevexDpName = "TotalAlarms"
        Me.TotalAlarms.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader18
        '
        Me.ValrevexHeader18.AutoSize = True
        Me.ValrevexHeader18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader18.Location = New System.Drawing.Point(168, 17)
        Me.ValrevexHeader18.Name = "ValrevexHeader18"
        Me.ValrevexHeader18.Size = New System.Drawing.Size(137, 14)
        Me.ValrevexHeader18.TabIndex = 2
        Me.ValrevexHeader18.Text = "Alarm Storage Full Level"
        Me.ValrevexHeader18.valrevexDpName = "AlarmPercent"
        Me.ValrevexHeader18.valrevexGrpIndex = CType(1, Short)
        '
        'grbNetwork
        '
        Me.grbNetwork.Controls.Add(Me.ValrevexHeader1)
        Me.grbNetwork.Controls.Add(Me.IPAddressMode)
        Me.grbNetwork.Controls.Add(Me.EtherStatus)
        Me.grbNetwork.Controls.Add(Me.DNSIP)
        Me.grbNetwork.Controls.Add(Me.Gateway)
        Me.grbNetwork.Controls.Add(Me.subnetMask)
        Me.grbNetwork.Controls.Add(Me.IPAddressVal)
        Me.grbNetwork.Controls.Add(Me.ValrevexHeader24)
        Me.grbNetwork.Controls.Add(Me.ValrevexHeader46)
        Me.grbNetwork.Controls.Add(Me.ValrevexHeader23)
        Me.grbNetwork.Controls.Add(Me.ValrevexHeader21)
        Me.grbNetwork.Controls.Add(Me.ValrevexHeader20)
        Me.grbNetwork.Controls.Add(Me.ValrevexHeader19)
        Me.grbNetwork.Controls.Add(Me.DNSname)
        Me.grbNetwork.Controls.Add(Me.DHCPIP)
        Me.grbNetwork.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbNetwork.Location = New System.Drawing.Point(20, 19)
        Me.grbNetwork.Name = "grbNetwork"
        Me.grbNetwork.Size = New System.Drawing.Size(252, 269)
        Me.grbNetwork.TabIndex = 0
        Me.grbNetwork.TabStop = False
        Me.grbNetwork.Text = "Network Setup"
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.AutoSize = True
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(9, 45)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(95, 14)
        Me.ValrevexHeader1.TabIndex = 30
        Me.ValrevexHeader1.Text = "Ethernet Status"
        Me.ValrevexHeader1.valrevexDpName = "EtherStatus"
        Me.ValrevexHeader1.valrevexGrpIndex = CType(1, Short)
        '
        'IPAddressMode
        '
        Me.IPAddressMode.AutoSize = True
        Me.IPAddressMode.Location = New System.Drawing.Point(117, 88)
        Me.IPAddressMode.Name = "IPAddressMode"
        Me.IPAddressMode.Size = New System.Drawing.Size(15, 14)
        Me.IPAddressMode.TabIndex = 29
        Me.IPAddressMode.UseVisualStyleBackColor = True
        Me.IPAddressMode.valrevexDisableBackColor = False
        Me.IPAddressMode.valrevexDisableText = False
        Me.IPAddressMode.valrevexDpName = "IPAddressMode"
        Me.IPAddressMode.valrevexGrpIndex = CType(1, Short)
        '
        'EtherStatus
        '
        Me.EtherStatus.BackColor = System.Drawing.SystemColors.Control
        Me.EtherStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtherStatus.ForeColor = System.Drawing.Color.Black
        Me.EtherStatus.FormatToType = valrevexLabel.FormatType.None
        Me.EtherStatus.Location = New System.Drawing.Point(117, 45)
        Me.EtherStatus.Name = "EtherStatus"
        Me.EtherStatus.Size = New System.Drawing.Size(110, 21)
        Me.EtherStatus.TabIndex = 28
        Me.EtherStatus.Text = "-"
        Me.EtherStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtherStatus.valrevexDisableBackColor = False
        Me.EtherStatus.valrevexDisableText = False
        Me.EtherStatus.valrevexDpName = "EtherStatus"
        Me.EtherStatus.valrevexGrpIndex = CType(1, Short)
        '
        'DNSIP
        '
        Me.DNSIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DNSIP.Location = New System.Drawing.Point(93, 10)
        Me.DNSIP.Name = "DNSIP"
        Me.DNSIP.Size = New System.Drawing.Size(110, 21)
        Me.DNSIP.TabIndex = 27
        Me.DNSIP.valrevexDisableBackColor = False
        Me.DNSIP.valrevexDpName = "DNSIP"
        Me.DNSIP.valrevexGrpIndex = CType(1, Short)
        Me.DNSIP.Visible = False
        '
        'Gateway
        '
        Me.Gateway.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gateway.Location = New System.Drawing.Point(115, 222)
        Me.Gateway.Name = "Gateway"
        Me.Gateway.Size = New System.Drawing.Size(110, 23)
        Me.Gateway.TabIndex = 26
        Me.Gateway.valrevexDisableBackColor = True
        Me.Gateway.valrevexDpName = "Gateway"
        Me.Gateway.valrevexGrpIndex = CType(1, Short)
        '
        'subnetMask
        '
        Me.subnetMask.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.subnetMask.Location = New System.Drawing.Point(115, 176)
        Me.subnetMask.Name = "subnetMask"
        Me.subnetMask.Size = New System.Drawing.Size(110, 21)
        Me.subnetMask.TabIndex = 25
        Me.subnetMask.valrevexDisableBackColor = True
        Me.subnetMask.valrevexDpName = "subnetMask"
        Me.subnetMask.valrevexGrpIndex = CType(1, Short)
        '
        'IPAddressVal
        '
        Me.IPAddressVal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPAddressVal.Location = New System.Drawing.Point(115, 127)
        Me.IPAddressVal.Name = "IPAddressVal"
        Me.IPAddressVal.Size = New System.Drawing.Size(110, 21)
        Me.IPAddressVal.TabIndex = 24
        Me.IPAddressVal.valrevexDisableBackColor = True
        Me.IPAddressVal.valrevexDpName = "IPAddressVal"
        Me.IPAddressVal.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader24
        '
        Me.ValrevexHeader24.AutoSize = True
        Me.ValrevexHeader24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader24.Location = New System.Drawing.Point(9, 231)
        Me.ValrevexHeader24.Name = "ValrevexHeader24"
        Me.ValrevexHeader24.Size = New System.Drawing.Size(55, 14)
        Me.ValrevexHeader24.TabIndex = 12
        Me.ValrevexHeader24.Text = "Gateway"
        Me.ValrevexHeader24.valrevexDpName = "Gateway"
        Me.ValrevexHeader24.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader46
        '
        Me.ValrevexHeader46.AutoSize = True
        Me.ValrevexHeader46.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader46.Location = New System.Drawing.Point(9, 134)
        Me.ValrevexHeader46.Name = "ValrevexHeader46"
        Me.ValrevexHeader46.Size = New System.Drawing.Size(65, 14)
        Me.ValrevexHeader46.TabIndex = 22
        Me.ValrevexHeader46.Text = "IP Address"
        Me.ValrevexHeader46.valrevexDpName = "IPAddressVal"
        Me.ValrevexHeader46.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader23
        '
        Me.ValrevexHeader23.AutoSize = True
        Me.ValrevexHeader23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader23.Location = New System.Drawing.Point(9, 183)
        Me.ValrevexHeader23.Name = "ValrevexHeader23"
        Me.ValrevexHeader23.Size = New System.Drawing.Size(77, 14)
        Me.ValrevexHeader23.TabIndex = 11
        Me.ValrevexHeader23.Text = "Subnet Mask"
        Me.ValrevexHeader23.valrevexDpName = "subnetMask"
        Me.ValrevexHeader23.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader21
        '
        Me.ValrevexHeader21.AutoSize = True
        Me.ValrevexHeader21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader21.Location = New System.Drawing.Point(19, 17)
        Me.ValrevexHeader21.Name = "ValrevexHeader21"
        Me.ValrevexHeader21.Size = New System.Drawing.Size(45, 14)
        Me.ValrevexHeader21.TabIndex = 9
        Me.ValrevexHeader21.Text = "DNS IP"
        Me.ValrevexHeader21.valrevexDpName = Nothing
        Me.ValrevexHeader21.Visible = False
        '
        'ValrevexHeader20
        '
        Me.ValrevexHeader20.AutoSize = True
        Me.ValrevexHeader20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader20.Location = New System.Drawing.Point(19, 31)
        Me.ValrevexHeader20.Name = "ValrevexHeader20"
        Me.ValrevexHeader20.Size = New System.Drawing.Size(65, 14)
        Me.ValrevexHeader20.TabIndex = 8
        Me.ValrevexHeader20.Text = "DNS Name"
        Me.ValrevexHeader20.valrevexDpName = Nothing
        Me.ValrevexHeader20.Visible = False
        '
        'ValrevexHeader19
        '
        Me.ValrevexHeader19.AutoSize = True
        Me.ValrevexHeader19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader19.Location = New System.Drawing.Point(9, 86)
        Me.ValrevexHeader19.Name = "ValrevexHeader19"
        Me.ValrevexHeader19.Size = New System.Drawing.Size(37, 14)
        Me.ValrevexHeader19.TabIndex = 7
        Me.ValrevexHeader19.Text = "DHCP"
        Me.ValrevexHeader19.valrevexDpName = "IPAddressMode"
        Me.ValrevexHeader19.valrevexGrpIndex = CType(1, Short)
        '
        'DNSname
        '
        Me.DNSname.BackColor = System.Drawing.SystemColors.Window
        Me.DNSname.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DNSname.ForeColor = System.Drawing.Color.Black
        Me.DNSname.FormatToType = valrevexTextBox.FormatType.None
        Me.DNSname.Location = New System.Drawing.Point(122, 10)
        Me.DNSname.MaxLength = 20
        Me.DNSname.Name = "DNSname"
        Me.DNSname.Size = New System.Drawing.Size(141, 21)
        Me.DNSname.TabIndex = 2
        Me.DNSname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DNSname.valrevexDisableText = False
        Me.DNSname.valrevexDpName = "DNSname"
        Me.DNSname.valrevexGrpIndex = CType(1, Short)
        Me.DNSname.Visible = False
        '
        'DHCPIP
        '
        Me.DHCPIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DHCPIP.Location = New System.Drawing.Point(115, 127)
        Me.DHCPIP.Name = "DHCPIP"
        Me.DHCPIP.Size = New System.Drawing.Size(110, 21)
        Me.DHCPIP.TabIndex = 31
        Me.DHCPIP.valrevexDisableBackColor = False
        Me.DHCPIP.valrevexDpName = "DHCPIPAddr"
        Me.DHCPIP.valrevexGrpIndex = CType(1, Short)
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.grbStatus)
        Me.TabPage2.Controls.Add(Me.grbSNTP)
        Me.TabPage2.Controls.Add(Me.grbIRIGB)
        Me.TabPage2.Controls.Add(Me.grbSetTimeDate)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(639, 487)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "Timing"
        '
        'grbStatus
        '
        Me.grbStatus.Controls.Add(Me.lblRTClockStatus)
        Me.grbStatus.Controls.Add(Me.ClockSourceinTiming)
        Me.grbStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatus.Location = New System.Drawing.Point(34, 13)
        Me.grbStatus.Name = "grbStatus"
        Me.grbStatus.Size = New System.Drawing.Size(565, 70)
        Me.grbStatus.TabIndex = 16
        Me.grbStatus.TabStop = False
        Me.grbStatus.Text = "Status"
        '
        'lblRTClockStatus
        '
        Me.lblRTClockStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTClockStatus.Location = New System.Drawing.Point(9, 30)
        Me.lblRTClockStatus.Name = "lblRTClockStatus"
        Me.lblRTClockStatus.Size = New System.Drawing.Size(77, 14)
        Me.lblRTClockStatus.TabIndex = 14
        Me.lblRTClockStatus.Text = "Clock Source"
        Me.lblRTClockStatus.valrevexDpName = "ClkSourceInTiming"
        Me.lblRTClockStatus.valrevexGrpIndex = CType(2, Short)
        '
        'ClockSourceinTiming
        '
        Me.ClockSourceinTiming.BackColor = System.Drawing.SystemColors.Control
        Me.ClockSourceinTiming.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClockSourceinTiming.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClockSourceinTiming.ForeColor = System.Drawing.Color.Black
        Me.ClockSourceinTiming.FormatToType = valrevexLabel.FormatType.None
        Me.ClockSourceinTiming.Location = New System.Drawing.Point(141, 30)
        Me.ClockSourceinTiming.Name = "ClockSourceinTiming"
        Me.ClockSourceinTiming.Size = New System.Drawing.Size(144, 20)
        Me.ClockSourceinTiming.TabIndex = 13
        Me.ClockSourceinTiming.Text = "-"
        Me.ClockSourceinTiming.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClockSourceinTiming.valrevexDisableBackColor = False
        Me.ClockSourceinTiming.valrevexDisableText = False
        Me.ClockSourceinTiming.valrevexDpName = "ClkSourceInTiming"
        Me.ClockSourceinTiming.valrevexGrpIndex = CType(2, Short)
        '
        'grbSNTP
        '
        Me.grbSNTP.Controls.Add(Me.ValrevexHeader26)
        Me.grbSNTP.Controls.Add(Me.ValrevexHeader27)
        Me.grbSNTP.Controls.Add(Me.ValrevexComboBox3)
        Me.grbSNTP.Controls.Add(Me.ValrevexIP2SNTP)
        Me.grbSNTP.Controls.Add(Me.ValrevexIP1SNTP)
        Me.grbSNTP.Controls.Add(Me.ValrevexHeader4)
        Me.grbSNTP.Controls.Add(Me.ValrevexHeader3)
        Me.grbSNTP.Controls.Add(Me.CbSntpEnableLOS)
        Me.grbSNTP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSNTP.Location = New System.Drawing.Point(37, 178)
        Me.grbSNTP.Name = "grbSNTP"
        Me.grbSNTP.Size = New System.Drawing.Size(562, 152)
        Me.grbSNTP.TabIndex = 6
        Me.grbSNTP.TabStop = False
        Me.grbSNTP.Text = "SNTP"
        '
        'ValrevexHeader26
        '
        Me.ValrevexHeader26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader26.Location = New System.Drawing.Point(9, 29)
        Me.ValrevexHeader26.Name = "ValrevexHeader26"
        Me.ValrevexHeader26.Size = New System.Drawing.Size(161, 14)
        Me.ValrevexHeader26.TabIndex = 18
        Me.ValrevexHeader26.Text = "Alarm on Loss of SNTP Sync"
        Me.ValrevexHeader26.valrevexDpName = "SNTPAlarmEn"
        Me.ValrevexHeader26.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexHeader27
        '
        Me.ValrevexHeader27.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader27.Location = New System.Drawing.Point(9, 110)
        Me.ValrevexHeader27.Name = "ValrevexHeader27"
        Me.ValrevexHeader27.Size = New System.Drawing.Size(93, 14)
        Me.ValrevexHeader27.TabIndex = 17
        Me.ValrevexHeader27.Text = "UTC Time Zone"
        Me.ValrevexHeader27.valrevexDpName = "UTCtimeZone"
        Me.ValrevexHeader27.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexComboBox3
        '
        Me.ValrevexComboBox3.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox3.FormattingEnabled = True
        Me.ValrevexComboBox3.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox3.Location = New System.Drawing.Point(141, 108)
        Me.ValrevexComboBox3.Name = "ValrevexComboBox3"
        Me.ValrevexComboBox3.Size = New System.Drawing.Size(235, 20)
        Me.ValrevexComboBox3.TabIndex = 16
        Me.ValrevexComboBox3.valrevexDisableText = False
        Me.ValrevexComboBox3.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox3.valrevexDpMax = 0
        Me.ValrevexComboBox3.valrevexDpMin = 0
        Me.ValrevexComboBox3.valrevexDpName = "UTCtimeZone"
        Me.ValrevexComboBox3.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexIP2SNTP
        '
        Me.ValrevexIP2SNTP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexIP2SNTP.Location = New System.Drawing.Point(413, 68)
        Me.ValrevexIP2SNTP.Name = "ValrevexIP2SNTP"
        Me.ValrevexIP2SNTP.Size = New System.Drawing.Size(110, 21)
        Me.ValrevexIP2SNTP.TabIndex = 12
        Me.ValrevexIP2SNTP.valrevexDisableBackColor = True
        Me.ValrevexIP2SNTP.valrevexDpName = "SntpSecSrcIP"
        Me.ValrevexIP2SNTP.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexIP1SNTP
        '
        Me.ValrevexIP1SNTP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexIP1SNTP.Location = New System.Drawing.Point(141, 68)
        Me.ValrevexIP1SNTP.Name = "ValrevexIP1SNTP"
        Me.ValrevexIP1SNTP.Size = New System.Drawing.Size(115, 22)
        Me.ValrevexIP1SNTP.TabIndex = 11
        Me.ValrevexIP1SNTP.valrevexDisableBackColor = True
        Me.ValrevexIP1SNTP.valrevexDpName = "SntpPrimSrcIP"
        Me.ValrevexIP1SNTP.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexHeader4
        '
        Me.ValrevexHeader4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader4.Location = New System.Drawing.Point(277, 71)
        Me.ValrevexHeader4.Name = "ValrevexHeader4"
        Me.ValrevexHeader4.Size = New System.Drawing.Size(121, 14)
        Me.ValrevexHeader4.TabIndex = 8
        Me.ValrevexHeader4.Text = "Secondary Source IP"
        Me.ValrevexHeader4.valrevexDpName = "SntpSecSrcIP"
        Me.ValrevexHeader4.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexHeader3
        '
        Me.ValrevexHeader3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader3.Location = New System.Drawing.Point(9, 71)
        Me.ValrevexHeader3.Name = "ValrevexHeader3"
        Me.ValrevexHeader3.Size = New System.Drawing.Size(103, 14)
        Me.ValrevexHeader3.TabIndex = 7
        Me.ValrevexHeader3.Text = "Primary Source IP"
        Me.ValrevexHeader3.valrevexDpName = "SntpPrimSrcIP"
        Me.ValrevexHeader3.valrevexGrpIndex = CType(2, Short)
        '
        'CbSntpEnableLOS
        '
        Me.CbSntpEnableLOS.AutoSize = True
        Me.CbSntpEnableLOS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CbSntpEnableLOS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbSntpEnableLOS.Location = New System.Drawing.Point(210, 29)
        Me.CbSntpEnableLOS.Name = "CbSntpEnableLOS"
        Me.CbSntpEnableLOS.Size = New System.Drawing.Size(15, 14)
        Me.CbSntpEnableLOS.TabIndex = 2
        Me.CbSntpEnableLOS.UseVisualStyleBackColor = True
        Me.CbSntpEnableLOS.valrevexDisableBackColor = False
        Me.CbSntpEnableLOS.valrevexDisableText = False
        Me.CbSntpEnableLOS.valrevexDpName = "SNTPAlarmEn"
        Me.CbSntpEnableLOS.valrevexGrpIndex = CType(2, Short)
        '
        'grbIRIGB
        '
        Me.grbIRIGB.Controls.Add(Me.ValrevexHeader25)
        Me.grbIRIGB.Controls.Add(Me.CbIrigEnableAlarm)
        Me.grbIRIGB.Enabled = False
        Me.grbIRIGB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbIRIGB.Location = New System.Drawing.Point(34, 100)
        Me.grbIRIGB.Name = "grbIRIGB"
        Me.grbIRIGB.Size = New System.Drawing.Size(565, 60)
        Me.grbIRIGB.TabIndex = 3
        Me.grbIRIGB.TabStop = False
        Me.grbIRIGB.Text = "IRIG-B"
        '
        'ValrevexHeader25
        '
        Me.ValrevexHeader25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader25.Location = New System.Drawing.Point(9, 28)
        Me.ValrevexHeader25.Name = "ValrevexHeader25"
        Me.ValrevexHeader25.Size = New System.Drawing.Size(186, 15)
        Me.ValrevexHeader25.TabIndex = 1
        Me.ValrevexHeader25.Text = "Alarm on Loss of IRIG-B Input"
        Me.ValrevexHeader25.valrevexDpName = "IRIGAlarmEn"
        Me.ValrevexHeader25.valrevexGrpIndex = CType(2, Short)
        '
        'CbIrigEnableAlarm
        '
        Me.CbIrigEnableAlarm.AutoSize = True
        Me.CbIrigEnableAlarm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CbIrigEnableAlarm.Cursor = System.Windows.Forms.Cursors.Default
        Me.CbIrigEnableAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbIrigEnableAlarm.Location = New System.Drawing.Point(213, 29)
        Me.CbIrigEnableAlarm.Name = "CbIrigEnableAlarm"
        Me.CbIrigEnableAlarm.Size = New System.Drawing.Size(15, 14)
        Me.CbIrigEnableAlarm.TabIndex = 0
        Me.CbIrigEnableAlarm.UseVisualStyleBackColor = True
        Me.CbIrigEnableAlarm.valrevexDisableBackColor = False
        Me.CbIrigEnableAlarm.valrevexDisableText = False
        Me.CbIrigEnableAlarm.valrevexDpName = "IRIGAlarmEn"
        Me.CbIrigEnableAlarm.valrevexGrpIndex = CType(2, Short)
        '
        'grbSetTimeDate
        '
        Me.grbSetTimeDate.Controls.Add(Me.lblDate2)
        Me.grbSetTimeDate.Controls.Add(Me.lblTime2)
        Me.grbSetTimeDate.Controls.Add(Me.ConfiguredDateTimeFlag)
        Me.grbSetTimeDate.Controls.Add(Me.ReadonlySec)
        Me.grbSetTimeDate.Controls.Add(Me.ReadonlyMin)
        Me.grbSetTimeDate.Controls.Add(Me.ReadonlyHour)
        Me.grbSetTimeDate.Controls.Add(Me.ReadonlyDay)
        Me.grbSetTimeDate.Controls.Add(Me.ReadonlyMonth)
        Me.grbSetTimeDate.Controls.Add(Me.ReadonlyYear)
        Me.grbSetTimeDate.Controls.Add(Me.CopyTodayDateTime)
        Me.grbSetTimeDate.Controls.Add(Me.RTCClkSecond)
        Me.grbSetTimeDate.Controls.Add(Me.RTCClkMinute)
        Me.grbSetTimeDate.Controls.Add(Me.RTCClkHour)
        Me.grbSetTimeDate.Controls.Add(Me.RTCClkDay)
        Me.grbSetTimeDate.Controls.Add(Me.RTCClkYear)
        Me.grbSetTimeDate.Controls.Add(Me.lblTime)
        Me.grbSetTimeDate.Controls.Add(Me.lblDate)
        Me.grbSetTimeDate.Controls.Add(Me.RTCMonth)
        Me.grbSetTimeDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSetTimeDate.Location = New System.Drawing.Point(37, 347)
        Me.grbSetTimeDate.Name = "grbSetTimeDate"
        Me.grbSetTimeDate.Size = New System.Drawing.Size(562, 120)
        Me.grbSetTimeDate.TabIndex = 5
        Me.grbSetTimeDate.TabStop = False
        Me.grbSetTimeDate.Text = "Date and Time"
        '
        'lblDate2
        '
        Me.lblDate2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate2.Location = New System.Drawing.Point(9, 42)
        Me.lblDate2.Name = "lblDate2"
        Me.lblDate2.Size = New System.Drawing.Size(33, 14)
        Me.lblDate2.TabIndex = 32
        Me.lblDate2.Text = "Date"
        Me.lblDate2.valrevexDpName = "RTCClkYear"
        Me.lblDate2.valrevexGrpIndex = CType(2, Short)
        '
        'lblTime2
        '
        Me.lblTime2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime2.Location = New System.Drawing.Point(9, 81)
        Me.lblTime2.Name = "lblTime2"
        Me.lblTime2.Size = New System.Drawing.Size(34, 14)
        Me.lblTime2.TabIndex = 31
        Me.lblTime2.Text = "Time"
        Me.lblTime2.valrevexDpName = "RTCClkHour"
        Me.lblTime2.valrevexGrpIndex = CType(2, Short)
        '
        'ConfiguredDateTimeFlag
        '
        Me.ConfiguredDateTimeFlag.AutoSize = True
        Me.ConfiguredDateTimeFlag.Location = New System.Drawing.Point(400, 87)
        Me.ConfiguredDateTimeFlag.Name = "ConfiguredDateTimeFlag"
        Me.ConfiguredDateTimeFlag.Size = New System.Drawing.Size(140, 17)
        Me.ConfiguredDateTimeFlag.TabIndex = 29
        Me.ConfiguredDateTimeFlag.Text = "hiddenDateTimeflag"
        Me.ConfiguredDateTimeFlag.UseVisualStyleBackColor = True
        Me.ConfiguredDateTimeFlag.valrevexDisableBackColor = False
        Me.ConfiguredDateTimeFlag.valrevexDisableText = False
        Me.ConfiguredDateTimeFlag.valrevexDpName = "DateTimeFlag"
        Me.ConfiguredDateTimeFlag.valrevexGrpIndex = CType(2, Short)
        Me.ConfiguredDateTimeFlag.Visible = False
        '
        'ReadonlySec
        '
        Me.ReadonlySec.BackColor = System.Drawing.SystemColors.Control
        Me.ReadonlySec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadonlySec.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadonlySec.ForeColor = System.Drawing.Color.Black
        Me.ReadonlySec.FormatToType = valrevexLabel.FormatType.None
        Me.ReadonlySec.Location = New System.Drawing.Point(310, 77)
        Me.ReadonlySec.Name = "ReadonlySec"
        Me.ReadonlySec.Size = New System.Drawing.Size(44, 20)
        Me.ReadonlySec.TabIndex = 28
        Me.ReadonlySec.Text = "-"
        Me.ReadonlySec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadonlySec.valrevexDisableBackColor = False
        Me.ReadonlySec.valrevexDisableText = False
        Me.ReadonlySec.valrevexDpName = "ReadonlySec"
        Me.ReadonlySec.valrevexGrpIndex = CType(2, Short)
        '
        'ReadonlyMin
        '
        Me.ReadonlyMin.BackColor = System.Drawing.SystemColors.Control
        Me.ReadonlyMin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadonlyMin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadonlyMin.ForeColor = System.Drawing.Color.Black
        Me.ReadonlyMin.FormatToType = valrevexLabel.FormatType.None
        Me.ReadonlyMin.Location = New System.Drawing.Point(213, 77)
        Me.ReadonlyMin.Name = "ReadonlyMin"
        Me.ReadonlyMin.Size = New System.Drawing.Size(65, 20)
        Me.ReadonlyMin.TabIndex = 27
        Me.ReadonlyMin.Text = "-"
        Me.ReadonlyMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadonlyMin.valrevexDisableBackColor = False
        Me.ReadonlyMin.valrevexDisableText = False
        Me.ReadonlyMin.valrevexDpName = "ReadonlyMin"
        Me.ReadonlyMin.valrevexGrpIndex = CType(2, Short)
        '
        'ReadonlyHour
        '
        Me.ReadonlyHour.BackColor = System.Drawing.SystemColors.Control
        Me.ReadonlyHour.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadonlyHour.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadonlyHour.ForeColor = System.Drawing.Color.Black
        Me.ReadonlyHour.FormatToType = valrevexLabel.FormatType.None
        Me.ReadonlyHour.Location = New System.Drawing.Point(141, 77)
        Me.ReadonlyHour.Name = "ReadonlyHour"
        Me.ReadonlyHour.Size = New System.Drawing.Size(52, 20)
        Me.ReadonlyHour.TabIndex = 26
        Me.ReadonlyHour.Text = "-"
        Me.ReadonlyHour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadonlyHour.valrevexDisableBackColor = False
        Me.ReadonlyHour.valrevexDisableText = False
        Me.ReadonlyHour.valrevexDpName = "ReadonlyHour"
        Me.ReadonlyHour.valrevexGrpIndex = CType(2, Short)
        '
        'ReadonlyDay
        '
        Me.ReadonlyDay.BackColor = System.Drawing.SystemColors.Control
        Me.ReadonlyDay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadonlyDay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadonlyDay.ForeColor = System.Drawing.Color.Black
        Me.ReadonlyDay.FormatToType = valrevexLabel.FormatType.None
        Me.ReadonlyDay.Location = New System.Drawing.Point(310, 40)
        Me.ReadonlyDay.Name = "ReadonlyDay"
        Me.ReadonlyDay.Size = New System.Drawing.Size(44, 20)
        Me.ReadonlyDay.TabIndex = 25
        Me.ReadonlyDay.Text = "-"
        Me.ReadonlyDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadonlyDay.valrevexDisableBackColor = False
        Me.ReadonlyDay.valrevexDisableText = False
        Me.ReadonlyDay.valrevexDpName = "ReadonlyDay"
        Me.ReadonlyDay.valrevexGrpIndex = CType(2, Short)
        '
        'ReadonlyMonth
        '
        Me.ReadonlyMonth.BackColor = System.Drawing.SystemColors.Control
        Me.ReadonlyMonth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadonlyMonth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadonlyMonth.ForeColor = System.Drawing.Color.Black
        Me.ReadonlyMonth.FormatToType = valrevexLabel.FormatType.None
        Me.ReadonlyMonth.Location = New System.Drawing.Point(213, 40)
        Me.ReadonlyMonth.Name = "ReadonlyMonth"
        Me.ReadonlyMonth.Size = New System.Drawing.Size(66, 20)
        Me.ReadonlyMonth.TabIndex = 24
        Me.ReadonlyMonth.Text = "-"
        Me.ReadonlyMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadonlyMonth.valrevexDisableBackColor = False
        Me.ReadonlyMonth.valrevexDisableText = False
        Me.ReadonlyMonth.valrevexDpName = "ReadonlyMonth"
        Me.ReadonlyMonth.valrevexGrpIndex = CType(2, Short)
        '
        'ReadonlyYear
        '
        Me.ReadonlyYear.BackColor = System.Drawing.SystemColors.Control
        Me.ReadonlyYear.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadonlyYear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadonlyYear.ForeColor = System.Drawing.Color.Black
        Me.ReadonlyYear.FormatToType = valrevexLabel.FormatType.None
        Me.ReadonlyYear.Location = New System.Drawing.Point(141, 40)
        Me.ReadonlyYear.Name = "ReadonlyYear"
        Me.ReadonlyYear.Size = New System.Drawing.Size(51, 20)
        Me.ReadonlyYear.TabIndex = 23
        Me.ReadonlyYear.Text = "-"
        Me.ReadonlyYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadonlyYear.valrevexDisableBackColor = False
        Me.ReadonlyYear.valrevexDisableText = False
        Me.ReadonlyYear.valrevexDpName = "ReadonlyYear"
        Me.ReadonlyYear.valrevexGrpIndex = CType(2, Short)
        '
        'CopyTodayDateTime
        '
        Me.CopyTodayDateTime.Appearance = System.Windows.Forms.Appearance.Button
        Me.CopyTodayDateTime.AutoSize = True
        Me.CopyTodayDateTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyTodayDateTime.Location = New System.Drawing.Point(367, 54)
        Me.CopyTodayDateTime.Name = "CopyTodayDateTime"
        Me.CopyTodayDateTime.Size = New System.Drawing.Size(182, 23)
        Me.CopyTodayDateTime.TabIndex = 22
        Me.CopyTodayDateTime.Text = "Copy Date and Time from Local PC"
        Me.CopyTodayDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CopyTodayDateTime.UseVisualStyleBackColor = True
        Me.CopyTodayDateTime.valrevexDisableBackColor = False
        Me.CopyTodayDateTime.valrevexDisableText = False
        Me.CopyTodayDateTime.valrevexDpName = ""
        Me.CopyTodayDateTime.valrevexGrpIndex = CType(2, Short)
        '
        'RTCClkSecond
        '
        Me.RTCClkSecond.BackColor = System.Drawing.SystemColors.Window
        Me.RTCClkSecond.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTCClkSecond.ForeColor = System.Drawing.Color.Black
        Me.RTCClkSecond.Location = New System.Drawing.Point(316, 78)
        Me.RTCClkSecond.Name = "RTCClkSecond"
        Me.RTCClkSecond.Size = New System.Drawing.Size(45, 21)
        Me.RTCClkSecond.TabIndex = 21
        Me.RTCClkSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RTCClkSecond.valrevexDpMax = 59
        Me.RTCClkSecond.valrevexDpMin = 0
        Me.RTCClkSecond.valrevexDpName = "RTCClkSecond"
        Me.RTCClkSecond.valrevexGrpIndex = CType(2, Short)
        '
        'RTCClkMinute
        '
        Me.RTCClkMinute.BackColor = System.Drawing.SystemColors.Window
        Me.RTCClkMinute.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTCClkMinute.ForeColor = System.Drawing.Color.Black
        Me.RTCClkMinute.Location = New System.Drawing.Point(213, 78)
        Me.RTCClkMinute.Name = "RTCClkMinute"
        Me.RTCClkMinute.Size = New System.Drawing.Size(79, 21)
        Me.RTCClkMinute.TabIndex = 20
        Me.RTCClkMinute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RTCClkMinute.valrevexDpMax = 59
        Me.RTCClkMinute.valrevexDpMin = 0
        Me.RTCClkMinute.valrevexDpName = "RTCClkMinute"
        Me.RTCClkMinute.valrevexGrpIndex = CType(2, Short)
        '
        'RTCClkHour
        '
        Me.RTCClkHour.BackColor = System.Drawing.SystemColors.Window
        Me.RTCClkHour.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTCClkHour.ForeColor = System.Drawing.Color.Black
        Me.RTCClkHour.Location = New System.Drawing.Point(141, 78)
        Me.RTCClkHour.Name = "RTCClkHour"
        Me.RTCClkHour.Size = New System.Drawing.Size(52, 21)
        Me.RTCClkHour.TabIndex = 19
        Me.RTCClkHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RTCClkHour.valrevexDpMax = 23
        Me.RTCClkHour.valrevexDpMin = 0
        Me.RTCClkHour.valrevexDpName = "RTCClkHour"
        Me.RTCClkHour.valrevexGrpIndex = CType(2, Short)
        '
        'RTCClkDay
        '
        Me.RTCClkDay.BackColor = System.Drawing.SystemColors.Window
        Me.RTCClkDay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTCClkDay.ForeColor = System.Drawing.Color.Black
        Me.RTCClkDay.InterceptArrowKeys = False
        Me.RTCClkDay.Location = New System.Drawing.Point(314, 41)
        Me.RTCClkDay.Name = "RTCClkDay"
        Me.RTCClkDay.Size = New System.Drawing.Size(45, 21)
        Me.RTCClkDay.TabIndex = 18
        Me.RTCClkDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RTCClkDay.valrevexDpMax = 31
        Me.RTCClkDay.valrevexDpMin = 1
        Me.RTCClkDay.valrevexDpName = "RTCClkDay"
        Me.RTCClkDay.valrevexGrpIndex = CType(2, Short)
        '
        'RTCClkYear
        '
        Me.RTCClkYear.BackColor = System.Drawing.SystemColors.Window
        Me.RTCClkYear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTCClkYear.ForeColor = System.Drawing.Color.Black
        Me.RTCClkYear.Location = New System.Drawing.Point(141, 41)
        Me.RTCClkYear.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.RTCClkYear.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.RTCClkYear.Name = "RTCClkYear"
        Me.RTCClkYear.ReadOnly = True
        Me.RTCClkYear.Size = New System.Drawing.Size(52, 21)
        Me.RTCClkYear.TabIndex = 16
        Me.RTCClkYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RTCClkYear.valrevexDpMax = 3000
        Me.RTCClkYear.valrevexDpMin = 1890
        Me.RTCClkYear.valrevexDpName = "RTCClkYear"
        Me.RTCClkYear.valrevexGrpIndex = CType(2, Short)
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(9, 82)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(34, 14)
        Me.lblTime.TabIndex = 10
        Me.lblTime.Text = "Time"
        Me.lblTime.valrevexDpName = "ReadonlyHour"
        Me.lblTime.valrevexGrpIndex = CType(2, Short)
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(10, 41)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(33, 14)
        Me.lblDate.TabIndex = 7
        Me.lblDate.Text = "Date"
        Me.lblDate.valrevexDpName = "ReadonlyYear"
        Me.lblDate.valrevexGrpIndex = CType(2, Short)
        '
        'RTCMonth
        '
        Me.RTCMonth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTCMonth.Location = New System.Drawing.Point(212, 41)
        Me.RTCMonth.Name = "RTCMonth"
        Me.RTCMonth.Size = New System.Drawing.Size(79, 21)
        Me.RTCMonth.TabIndex = 30
        Me.RTCMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RTCMonth.valrevexDpName = "RTCMonthDP"
        Me.RTCMonth.valrevexGrpIndex = CType(2, Short)
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.ValrevexHeader31)
        Me.TabPage3.Controls.Add(Me.grbOutContact)
        Me.TabPage3.Controls.Add(Me.ValrevexHeader32)
        Me.TabPage3.Controls.Add(Me.InputCont1Force)
        Me.TabPage3.Controls.Add(Me.grbInputCont)
        Me.TabPage3.Controls.Add(Me.InputCont3Force)
        Me.TabPage3.Controls.Add(Me.ValrevexCheckBox18)
        Me.TabPage3.Controls.Add(Me.InputCont2Force)
        Me.TabPage3.Controls.Add(Me.ValrevexCheckBox19)
        Me.TabPage3.Controls.Add(Me.ValrevexHeader43)
        Me.TabPage3.Controls.Add(Me.ValrevexHeader36)
        Me.TabPage3.Controls.Add(Me.ValrevexHeader35)
        Me.TabPage3.Controls.Add(Me.ValrevexHeader33)
        Me.TabPage3.Controls.Add(Me.InputCont4state)
        Me.TabPage3.Controls.Add(Me.Insnmp1)
        Me.TabPage3.Controls.Add(Me.InputCont3state)
        Me.TabPage3.Controls.Add(Me.Insnmp2)
        Me.TabPage3.Controls.Add(Me.InputCont2state)
        Me.TabPage3.Controls.Add(Me.Insnmp3)
        Me.TabPage3.Controls.Add(Me.InputCont1state)
        Me.TabPage3.Controls.Add(Me.Insnmp4)
        Me.TabPage3.Controls.Add(Me.InCont1NMSAlert)
        Me.TabPage3.Controls.Add(Me.InCont2NMSAlert)
        Me.TabPage3.Controls.Add(Me.InCont3NMSAlert)
        Me.TabPage3.Controls.Add(Me.InCont4NMSAlert)
        Me.TabPage3.Controls.Add(Me.InputCont1Delay)
        Me.TabPage3.Controls.Add(Me.InputCont2Delay)
        Me.TabPage3.Controls.Add(Me.InputCont3Delay)
        Me.TabPage3.Controls.Add(Me.InputCont4Delay)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(639, 487)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Contact IO"
        '
        'ValrevexHeader31
        '
        Me.ValrevexHeader31.AutoSize = True
        Me.ValrevexHeader31.Enabled = False
        Me.ValrevexHeader31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader31.Location = New System.Drawing.Point(554, -4)
        Me.ValrevexHeader31.Name = "ValrevexHeader31"
        Me.ValrevexHeader31.Size = New System.Drawing.Size(34, 13)
        Me.ValrevexHeader31.TabIndex = 45
        Me.ValrevexHeader31.Text = "Force"
        Me.ValrevexHeader31.valrevexDpName = Nothing
        Me.ValrevexHeader31.Visible = False
        '
        'grbOutContact
        '
        Me.grbOutContact.Controls.Add(Me.ValrevexComboBox2)
        Me.grbOutContact.Controls.Add(Me.ValrevexComboBox1)
        Me.grbOutContact.Controls.Add(Me.ValrevexComboBox10)
        Me.grbOutContact.Controls.Add(Me.ValrevexComboBox12)
        Me.grbOutContact.Controls.Add(Me.ValrevexHeader44)
        Me.grbOutContact.Controls.Add(Me.ValrevexHeader42)
        Me.grbOutContact.Controls.Add(Me.ValrevexHeader41)
        Me.grbOutContact.Controls.Add(Me.ValrevexHeader40)
        Me.grbOutContact.Controls.Add(Me.ValrevexHeader39)
        Me.grbOutContact.Controls.Add(Me.ValrevexHeader38)
        Me.grbOutContact.Controls.Add(Me.ValrevexHeader37)
        Me.grbOutContact.Controls.Add(Me.ValrevexCheckBox21)
        Me.grbOutContact.Controls.Add(Me.ValrevexCheckBox20)
        Me.grbOutContact.Controls.Add(Me.ValrevexComboBox11)
        Me.grbOutContact.Controls.Add(Me.ValrevexCheckBox13)
        Me.grbOutContact.Controls.Add(Me.ValrevexCheckBox12)
        Me.grbOutContact.Controls.Add(Me.ValrevexLabel21)
        Me.grbOutContact.Controls.Add(Me.ValrevexTextBox10)
        Me.grbOutContact.Controls.Add(Me.ValrevexTextBox9)
        Me.grbOutContact.Enabled = False
        Me.grbOutContact.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOutContact.Location = New System.Drawing.Point(34, 290)
        Me.grbOutContact.Name = "grbOutContact"
        Me.grbOutContact.Size = New System.Drawing.Size(565, 140)
        Me.grbOutContact.TabIndex = 1
        Me.grbOutContact.TabStop = False
        Me.grbOutContact.Text = "Output Contact"
        '
        'ValrevexComboBox2
        '
        Me.ValrevexComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox2.FormattingEnabled = True
        Me.ValrevexComboBox2.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox2.Location = New System.Drawing.Point(397, 87)
        Me.ValrevexComboBox2.Name = "ValrevexComboBox2"
        Me.ValrevexComboBox2.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexComboBox2.TabIndex = 26
        Me.ValrevexComboBox2.valrevexDisableText = False
        Me.ValrevexComboBox2.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox2.valrevexDpArrayIndex = CType(1, Short)
        Me.ValrevexComboBox2.valrevexDpMax = 0
        Me.ValrevexComboBox2.valrevexDpMin = 0
        Me.ValrevexComboBox2.valrevexDpName = "OutContoutput"
        Me.ValrevexComboBox2.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexComboBox1
        '
        Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox1.FormattingEnabled = True
        Me.ValrevexComboBox1.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(397, 48)
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexComboBox1.TabIndex = 25
        Me.ValrevexComboBox1.valrevexDisableText = False
        Me.ValrevexComboBox1.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox1.valrevexDpMax = 0
        Me.ValrevexComboBox1.valrevexDpMin = 0
        Me.ValrevexComboBox1.valrevexDpName = "OutContoutput"
        Me.ValrevexComboBox1.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexComboBox10
        '
        Me.ValrevexComboBox10.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox10.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox10.FormattingEnabled = True
        Me.ValrevexComboBox10.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox10.Location = New System.Drawing.Point(177, 48)
        Me.ValrevexComboBox10.Name = "ValrevexComboBox10"
        Me.ValrevexComboBox10.Size = New System.Drawing.Size(100, 21)
        Me.ValrevexComboBox10.TabIndex = 24
        Me.ValrevexComboBox10.valrevexDisableText = False
        Me.ValrevexComboBox10.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox10.valrevexDpMax = 0
        Me.ValrevexComboBox10.valrevexDpMin = 0
        Me.ValrevexComboBox10.valrevexDpName = "OutContSet"
        Me.ValrevexComboBox10.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexComboBox12
        '
        Me.ValrevexComboBox12.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox12.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox12.FormattingEnabled = True
        Me.ValrevexComboBox12.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox12.Location = New System.Drawing.Point(177, 87)
        Me.ValrevexComboBox12.Name = "ValrevexComboBox12"
        Me.ValrevexComboBox12.Size = New System.Drawing.Size(100, 21)
        Me.ValrevexComboBox12.TabIndex = 23
        Me.ValrevexComboBox12.valrevexDisableText = False
        Me.ValrevexComboBox12.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox12.valrevexDpArrayIndex = CType(1, Short)
        Me.ValrevexComboBox12.valrevexDpMax = 0
        Me.ValrevexComboBox12.valrevexDpMin = 0
        Me.ValrevexComboBox12.valrevexDpName = "OutContSet"
        Me.ValrevexComboBox12.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexHeader44
        '
        Me.ValrevexHeader44.AutoSize = True
        Me.ValrevexHeader44.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader44.Location = New System.Drawing.Point(420, 22)
        Me.ValrevexHeader44.Name = "ValrevexHeader44"
        Me.ValrevexHeader44.Size = New System.Drawing.Size(52, 14)
        Me.ValrevexHeader44.TabIndex = 22
        Me.ValrevexHeader44.Text = "Outputs"
        Me.ValrevexHeader44.valrevexDpName = Nothing
        '
        'ValrevexHeader42
        '
        Me.ValrevexHeader42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader42.Location = New System.Drawing.Point(496, 22)
        Me.ValrevexHeader42.Name = "ValrevexHeader42"
        Me.ValrevexHeader42.Size = New System.Drawing.Size(51, 29)
        Me.ValrevexHeader42.TabIndex = 20
        Me.ValrevexHeader42.Text = "NMS Alert"
        Me.ValrevexHeader42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader42.valrevexDpName = Nothing
        '
        'ValrevexHeader41
        '
        Me.ValrevexHeader41.AutoSize = True
        Me.ValrevexHeader41.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader41.Location = New System.Drawing.Point(317, 22)
        Me.ValrevexHeader41.Name = "ValrevexHeader41"
        Me.ValrevexHeader41.Size = New System.Drawing.Size(40, 14)
        Me.ValrevexHeader41.TabIndex = 19
        Me.ValrevexHeader41.Text = "Invert"
        Me.ValrevexHeader41.valrevexDpName = Nothing
        '
        'ValrevexHeader40
        '
        Me.ValrevexHeader40.AutoSize = True
        Me.ValrevexHeader40.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader40.Location = New System.Drawing.Point(215, 22)
        Me.ValrevexHeader40.Name = "ValrevexHeader40"
        Me.ValrevexHeader40.Size = New System.Drawing.Size(26, 14)
        Me.ValrevexHeader40.TabIndex = 18
        Me.ValrevexHeader40.Text = "Set"
        Me.ValrevexHeader40.valrevexDpName = Nothing
        '
        'ValrevexHeader39
        '
        Me.ValrevexHeader39.AutoSize = True
        Me.ValrevexHeader39.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader39.Location = New System.Drawing.Point(59, 22)
        Me.ValrevexHeader39.Name = "ValrevexHeader39"
        Me.ValrevexHeader39.Size = New System.Drawing.Size(30, 14)
        Me.ValrevexHeader39.TabIndex = 17
        Me.ValrevexHeader39.Text = "Alias"
        Me.ValrevexHeader39.valrevexDpName = Nothing
        '
        'ValrevexHeader38
        '
        Me.ValrevexHeader38.AutoSize = True
        Me.ValrevexHeader38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader38.Location = New System.Drawing.Point(9, 92)
        Me.ValrevexHeader38.Name = "ValrevexHeader38"
        Me.ValrevexHeader38.Size = New System.Drawing.Size(21, 13)
        Me.ValrevexHeader38.TabIndex = 16
        Me.ValrevexHeader38.Text = "#2"
        Me.ValrevexHeader38.valrevexDpName = Nothing
        '
        'ValrevexHeader37
        '
        Me.ValrevexHeader37.AutoSize = True
        Me.ValrevexHeader37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader37.Location = New System.Drawing.Point(9, 54)
        Me.ValrevexHeader37.Name = "ValrevexHeader37"
        Me.ValrevexHeader37.Size = New System.Drawing.Size(21, 13)
        Me.ValrevexHeader37.TabIndex = 15
        Me.ValrevexHeader37.Text = "#1"
        Me.ValrevexHeader37.valrevexDpName = Nothing
        '
        'ValrevexCheckBox21
        '
        Me.ValrevexCheckBox21.AutoSize = True
        Me.ValrevexCheckBox21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexCheckBox21.Location = New System.Drawing.Point(328, 89)
        Me.ValrevexCheckBox21.Name = "ValrevexCheckBox21"
        Me.ValrevexCheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.ValrevexCheckBox21.TabIndex = 12
        Me.ValrevexCheckBox21.UseVisualStyleBackColor = True
        Me.ValrevexCheckBox21.valrevexDisableBackColor = False
        Me.ValrevexCheckBox21.valrevexDisableText = False
        Me.ValrevexCheckBox21.valrevexDpArrayIndex = CType(1, Short)
        Me.ValrevexCheckBox21.valrevexDpName = "OutContInvert"
        Me.ValrevexCheckBox21.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexCheckBox20
        '
        Me.ValrevexCheckBox20.AutoSize = True
        Me.ValrevexCheckBox20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexCheckBox20.Location = New System.Drawing.Point(328, 50)
        Me.ValrevexCheckBox20.Name = "ValrevexCheckBox20"
        Me.ValrevexCheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.ValrevexCheckBox20.TabIndex = 11
        Me.ValrevexCheckBox20.UseVisualStyleBackColor = True
        Me.ValrevexCheckBox20.valrevexDisableBackColor = False
        Me.ValrevexCheckBox20.valrevexDisableText = False
        Me.ValrevexCheckBox20.valrevexDpName = "OutContInvert"
        Me.ValrevexCheckBox20.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexComboBox11
        '
        Me.ValrevexComboBox11.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox11.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox11.FormattingEnabled = True
        Me.ValrevexComboBox11.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox11.Location = New System.Drawing.Point(202, 213)
        Me.ValrevexComboBox11.Name = "ValrevexComboBox11"
        Me.ValrevexComboBox11.Size = New System.Drawing.Size(121, 10)
        Me.ValrevexComboBox11.TabIndex = 9
        Me.ValrevexComboBox11.valrevexDisableText = False
        Me.ValrevexComboBox11.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox11.valrevexDpMax = 0
        Me.ValrevexComboBox11.valrevexDpMin = 0
        Me.ValrevexComboBox11.valrevexDpName = Nothing
        '
        'ValrevexCheckBox13
        '
        Me.ValrevexCheckBox13.AutoSize = True
        Me.ValrevexCheckBox13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexCheckBox13.Location = New System.Drawing.Point(517, 90)
        Me.ValrevexCheckBox13.Name = "ValrevexCheckBox13"
        Me.ValrevexCheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.ValrevexCheckBox13.TabIndex = 5
        Me.ValrevexCheckBox13.UseVisualStyleBackColor = True
        Me.ValrevexCheckBox13.valrevexDisableBackColor = False
        Me.ValrevexCheckBox13.valrevexDisableText = False
        Me.ValrevexCheckBox13.valrevexDpArrayIndex = CType(1, Short)
        Me.ValrevexCheckBox13.valrevexDpName = "OutContNMSAlert"
        Me.ValrevexCheckBox13.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexCheckBox12
        '
        Me.ValrevexCheckBox12.AutoSize = True
        Me.ValrevexCheckBox12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexCheckBox12.Location = New System.Drawing.Point(517, 55)
        Me.ValrevexCheckBox12.Name = "ValrevexCheckBox12"
        Me.ValrevexCheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.ValrevexCheckBox12.TabIndex = 4
        Me.ValrevexCheckBox12.UseVisualStyleBackColor = True
        Me.ValrevexCheckBox12.valrevexDisableBackColor = False
        Me.ValrevexCheckBox12.valrevexDisableText = False
        Me.ValrevexCheckBox12.valrevexDpName = "OutContNMSAlert"
        Me.ValrevexCheckBox12.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexLabel21
        '
        Me.ValrevexLabel21.AutoSize = True
        Me.ValrevexLabel21.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel21.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel21.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel21.Location = New System.Drawing.Point(228, 58)
        Me.ValrevexLabel21.Name = "ValrevexLabel21"
        Me.ValrevexLabel21.Size = New System.Drawing.Size(12, 13)
        Me.ValrevexLabel21.TabIndex = 2
        Me.ValrevexLabel21.Text = "-"
        Me.ValrevexLabel21.valrevexDisableBackColor = False
        Me.ValrevexLabel21.valrevexDisableText = False
        Me.ValrevexLabel21.valrevexDpName = Nothing
        '
        'ValrevexTextBox10
        '
        Me.ValrevexTextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexTextBox10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexTextBox10.ForeColor = System.Drawing.Color.Black
        Me.ValrevexTextBox10.FormatToType = valrevexTextBox.FormatType.None
        Me.ValrevexTextBox10.Location = New System.Drawing.Point(35, 87)
        Me.ValrevexTextBox10.MaxLength = 10
        Me.ValrevexTextBox10.Name = "ValrevexTextBox10"
        Me.ValrevexTextBox10.Size = New System.Drawing.Size(84, 21)
        Me.ValrevexTextBox10.TabIndex = 1
        Me.ValrevexTextBox10.valrevexDisableText = False
        Me.ValrevexTextBox10.valrevexDpName = "OutContAlias2"
        Me.ValrevexTextBox10.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexTextBox9
        '
        Me.ValrevexTextBox9.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexTextBox9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexTextBox9.ForeColor = System.Drawing.Color.Black
        Me.ValrevexTextBox9.FormatToType = valrevexTextBox.FormatType.None
        Me.ValrevexTextBox9.Location = New System.Drawing.Point(35, 48)
        Me.ValrevexTextBox9.MaxLength = 10
        Me.ValrevexTextBox9.Name = "ValrevexTextBox9"
        Me.ValrevexTextBox9.Size = New System.Drawing.Size(84, 21)
        Me.ValrevexTextBox9.TabIndex = 0
        Me.ValrevexTextBox9.valrevexDisableText = False
        Me.ValrevexTextBox9.valrevexDpName = "OutContAlias1"
        Me.ValrevexTextBox9.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexHeader32
        '
        Me.ValrevexHeader32.AutoSize = True
        Me.ValrevexHeader32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader32.Location = New System.Drawing.Point(537, 269)
        Me.ValrevexHeader32.Name = "ValrevexHeader32"
        Me.ValrevexHeader32.Size = New System.Drawing.Size(62, 13)
        Me.ValrevexHeader32.TabIndex = 46
        Me.ValrevexHeader32.Text = "Input State"
        Me.ValrevexHeader32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader32.valrevexDpName = Nothing
        Me.ValrevexHeader32.Visible = False
        '
        'InputCont1Force
        '
        Me.InputCont1Force.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont1Force.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InputCont1Force.Enabled = False
        Me.InputCont1Force.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont1Force.ForeColor = System.Drawing.Color.Black
        Me.InputCont1Force.FormattingEnabled = True
        Me.InputCont1Force.FormatToType = valrevexComboBox.FormatType.None
        Me.InputCont1Force.Location = New System.Drawing.Point(517, 18)
        Me.InputCont1Force.Name = "InputCont1Force"
        Me.InputCont1Force.Size = New System.Drawing.Size(116, 21)
        Me.InputCont1Force.TabIndex = 9
        Me.InputCont1Force.Text = "-"
        Me.InputCont1Force.valrevexDisableText = True
        Me.InputCont1Force.valrevexDpAdditionalValue = Nothing
        Me.InputCont1Force.valrevexDpMax = 0
        Me.InputCont1Force.valrevexDpMin = 0
        Me.InputCont1Force.valrevexDpName = "InputContForce"
        Me.InputCont1Force.valrevexGrpIndex = CType(3, Short)
        Me.InputCont1Force.Visible = False
        '
        'grbInputCont
        '
        Me.grbInputCont.Controls.Add(Me.ValrevexHeader45)
        Me.grbInputCont.Controls.Add(Me.ValrevexHeader34)
        Me.grbInputCont.Controls.Add(Me.ValrevexHeader30)
        Me.grbInputCont.Controls.Add(Me.ValrevexHeader29)
        Me.grbInputCont.Controls.Add(Me.InputCont4Force)
        Me.grbInputCont.Controls.Add(Me.Contact4label)
        Me.grbInputCont.Controls.Add(Me.Contact3label)
        Me.grbInputCont.Controls.Add(Me.Contact2label)
        Me.grbInputCont.Controls.Add(Me.Contact1label)
        Me.grbInputCont.Controls.Add(Me.Cont4declarState)
        Me.grbInputCont.Controls.Add(Me.Cont3declarState)
        Me.grbInputCont.Controls.Add(Me.Cont2declarState)
        Me.grbInputCont.Controls.Add(Me.Cont1declarState)
        Me.grbInputCont.Controls.Add(Me.InInvert4)
        Me.grbInputCont.Controls.Add(Me.InInvert3)
        Me.grbInputCont.Controls.Add(Me.InInvert2)
        Me.grbInputCont.Controls.Add(Me.InInvert1)
        Me.grbInputCont.Controls.Add(Me.InputCont4ExtIn)
        Me.grbInputCont.Controls.Add(Me.InputCont3ExtIn)
        Me.grbInputCont.Controls.Add(Me.InputCont2ExtIn)
        Me.grbInputCont.Controls.Add(Me.InputCont1ExtIn)
        Me.grbInputCont.Controls.Add(Me.InputCont4Alias)
        Me.grbInputCont.Controls.Add(Me.InputCont3Alias)
        Me.grbInputCont.Controls.Add(Me.InputCont2Alias)
        Me.grbInputCont.Controls.Add(Me.InputCont1Alias)
        Me.grbInputCont.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbInputCont.Location = New System.Drawing.Point(34, 36)
        Me.grbInputCont.Name = "grbInputCont"
        Me.grbInputCont.Size = New System.Drawing.Size(565, 230)
        Me.grbInputCont.TabIndex = 0
        Me.grbInputCont.TabStop = False
        Me.grbInputCont.Text = "Input Contacts"
        '
        'ValrevexHeader45
        '
        Me.ValrevexHeader45.AutoSize = True
        Me.ValrevexHeader45.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader45.Location = New System.Drawing.Point(317, 31)
        Me.ValrevexHeader45.Name = "ValrevexHeader45"
        Me.ValrevexHeader45.Size = New System.Drawing.Size(40, 14)
        Me.ValrevexHeader45.TabIndex = 50
        Me.ValrevexHeader45.Text = "Invert"
        Me.ValrevexHeader45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader45.valrevexDpName = "InputContInvert"
        Me.ValrevexHeader45.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexHeader34
        '
        Me.ValrevexHeader34.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader34.Location = New System.Drawing.Point(404, 31)
        Me.ValrevexHeader34.Name = "ValrevexHeader34"
        Me.ValrevexHeader34.Size = New System.Drawing.Size(89, 19)
        Me.ValrevexHeader34.TabIndex = 48
        Me.ValrevexHeader34.Text = "Declared State"
        Me.ValrevexHeader34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader34.valrevexDpName = "ContdeclarState"
        Me.ValrevexHeader34.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexHeader30
        '
        Me.ValrevexHeader30.AutoSize = True
        Me.ValrevexHeader30.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader30.Location = New System.Drawing.Point(183, 31)
        Me.ValrevexHeader30.Name = "ValrevexHeader30"
        Me.ValrevexHeader30.Size = New System.Drawing.Size(85, 14)
        Me.ValrevexHeader30.TabIndex = 44
        Me.ValrevexHeader30.Text = "External Input"
        Me.ValrevexHeader30.valrevexDpName = "InputContExtIn"
        Me.ValrevexHeader30.valrevexGrpIndex = CType(3, Short)
        '
        'ValrevexHeader29
        '
        Me.ValrevexHeader29.AutoSize = True
        Me.ValrevexHeader29.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader29.Location = New System.Drawing.Point(59, 31)
        Me.ValrevexHeader29.Name = "ValrevexHeader29"
        Me.ValrevexHeader29.Size = New System.Drawing.Size(30, 14)
        Me.ValrevexHeader29.TabIndex = 43
        Me.ValrevexHeader29.Text = "Alias"
        Me.ValrevexHeader29.valrevexDpName = "InputContAlias1"
        Me.ValrevexHeader29.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont4Force
        '
        Me.InputCont4Force.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont4Force.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InputCont4Force.Enabled = False
        Me.InputCont4Force.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont4Force.ForeColor = System.Drawing.Color.Black
        Me.InputCont4Force.FormattingEnabled = True
        Me.InputCont4Force.FormatToType = valrevexComboBox.FormatType.None
        Me.InputCont4Force.Location = New System.Drawing.Point(496, 20)
        Me.InputCont4Force.Name = "InputCont4Force"
        Me.InputCont4Force.Size = New System.Drawing.Size(116, 21)
        Me.InputCont4Force.TabIndex = 12
        Me.InputCont4Force.Text = "-"
        Me.InputCont4Force.valrevexDisableText = True
        Me.InputCont4Force.valrevexDpAdditionalValue = Nothing
        Me.InputCont4Force.valrevexDpArrayIndex = CType(3, Short)
        Me.InputCont4Force.valrevexDpMax = 0
        Me.InputCont4Force.valrevexDpMin = 0
        Me.InputCont4Force.valrevexDpName = "InputContForce"
        Me.InputCont4Force.valrevexGrpIndex = CType(3, Short)
        Me.InputCont4Force.Visible = False
        '
        'Contact4label
        '
        Me.Contact4label.AutoSize = True
        Me.Contact4label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contact4label.Location = New System.Drawing.Point(9, 181)
        Me.Contact4label.Name = "Contact4label"
        Me.Contact4label.Size = New System.Drawing.Size(21, 13)
        Me.Contact4label.TabIndex = 42
        Me.Contact4label.Text = "#4"
        Me.Contact4label.valrevexDpName = Nothing
        '
        'Contact3label
        '
        Me.Contact3label.AutoSize = True
        Me.Contact3label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contact3label.Location = New System.Drawing.Point(9, 140)
        Me.Contact3label.Name = "Contact3label"
        Me.Contact3label.Size = New System.Drawing.Size(21, 13)
        Me.Contact3label.TabIndex = 41
        Me.Contact3label.Text = "#3"
        Me.Contact3label.valrevexDpName = Nothing
        '
        'Contact2label
        '
        Me.Contact2label.AutoSize = True
        Me.Contact2label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contact2label.Location = New System.Drawing.Point(9, 99)
        Me.Contact2label.Name = "Contact2label"
        Me.Contact2label.Size = New System.Drawing.Size(21, 13)
        Me.Contact2label.TabIndex = 40
        Me.Contact2label.Text = "#2"
        Me.Contact2label.valrevexDpName = Nothing
        '
        'Contact1label
        '
        Me.Contact1label.AutoSize = True
        Me.Contact1label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contact1label.Location = New System.Drawing.Point(9, 59)
        Me.Contact1label.Name = "Contact1label"
        Me.Contact1label.Size = New System.Drawing.Size(21, 13)
        Me.Contact1label.TabIndex = 39
        Me.Contact1label.Text = "#1"
        Me.Contact1label.valrevexDpName = Nothing
        '
        'Cont4declarState
        '
        Me.Cont4declarState.BackColor = System.Drawing.SystemColors.Control
        Me.Cont4declarState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cont4declarState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cont4declarState.ForeColor = System.Drawing.Color.Black
        Me.Cont4declarState.FormatToType = valrevexLabel.FormatType.None
        Me.Cont4declarState.Location = New System.Drawing.Point(397, 181)
        Me.Cont4declarState.Name = "Cont4declarState"
        Me.Cont4declarState.Size = New System.Drawing.Size(104, 21)
        Me.Cont4declarState.TabIndex = 38
        Me.Cont4declarState.Text = "-"
        Me.Cont4declarState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cont4declarState.valrevexDisableBackColor = False
        Me.Cont4declarState.valrevexDisableText = False
        Me.Cont4declarState.valrevexDpArrayIndex = CType(3, Short)
        Me.Cont4declarState.valrevexDpName = "ContdeclarState"
        Me.Cont4declarState.valrevexGrpIndex = CType(3, Short)
        '
        'Cont3declarState
        '
        Me.Cont3declarState.BackColor = System.Drawing.SystemColors.Control
        Me.Cont3declarState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cont3declarState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cont3declarState.ForeColor = System.Drawing.Color.Black
        Me.Cont3declarState.FormatToType = valrevexLabel.FormatType.None
        Me.Cont3declarState.Location = New System.Drawing.Point(397, 140)
        Me.Cont3declarState.Name = "Cont3declarState"
        Me.Cont3declarState.Size = New System.Drawing.Size(104, 22)
        Me.Cont3declarState.TabIndex = 37
        Me.Cont3declarState.Text = "-"
        Me.Cont3declarState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cont3declarState.valrevexDisableBackColor = False
        Me.Cont3declarState.valrevexDisableText = False
        Me.Cont3declarState.valrevexDpArrayIndex = CType(2, Short)
        Me.Cont3declarState.valrevexDpName = "ContdeclarState"
        Me.Cont3declarState.valrevexGrpIndex = CType(3, Short)
        '
        'Cont2declarState
        '
        Me.Cont2declarState.BackColor = System.Drawing.SystemColors.Control
        Me.Cont2declarState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cont2declarState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cont2declarState.ForeColor = System.Drawing.Color.Black
        Me.Cont2declarState.FormatToType = valrevexLabel.FormatType.None
        Me.Cont2declarState.Location = New System.Drawing.Point(397, 99)
        Me.Cont2declarState.Name = "Cont2declarState"
        Me.Cont2declarState.Size = New System.Drawing.Size(104, 21)
        Me.Cont2declarState.TabIndex = 36
        Me.Cont2declarState.Text = "-"
        Me.Cont2declarState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cont2declarState.valrevexDisableBackColor = False
        Me.Cont2declarState.valrevexDisableText = False
        Me.Cont2declarState.valrevexDpArrayIndex = CType(1, Short)
        Me.Cont2declarState.valrevexDpName = "ContdeclarState"
        Me.Cont2declarState.valrevexGrpIndex = CType(3, Short)
        '
        'Cont1declarState
        '
        Me.Cont1declarState.BackColor = System.Drawing.SystemColors.Control
        Me.Cont1declarState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cont1declarState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cont1declarState.ForeColor = System.Drawing.Color.Black
        Me.Cont1declarState.FormatToType = valrevexLabel.FormatType.None
        Me.Cont1declarState.Location = New System.Drawing.Point(397, 59)
        Me.Cont1declarState.Name = "Cont1declarState"
        Me.Cont1declarState.Size = New System.Drawing.Size(104, 22)
        Me.Cont1declarState.TabIndex = 35
        Me.Cont1declarState.Text = "-"
        Me.Cont1declarState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cont1declarState.valrevexDisableBackColor = False
        Me.Cont1declarState.valrevexDisableText = False
        Me.Cont1declarState.valrevexDpName = "ContdeclarState"
        Me.Cont1declarState.valrevexGrpIndex = CType(3, Short)
        '
        'InInvert4
        '
        Me.InInvert4.AutoSize = True
        Me.InInvert4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InInvert4.Location = New System.Drawing.Point(328, 184)
        Me.InInvert4.Name = "InInvert4"
        Me.InInvert4.Size = New System.Drawing.Size(15, 14)
        Me.InInvert4.TabIndex = 17
        Me.InInvert4.UseVisualStyleBackColor = True
        Me.InInvert4.valrevexDisableBackColor = False
        Me.InInvert4.valrevexDisableText = False
        Me.InInvert4.valrevexDpArrayIndex = CType(3, Short)
        Me.InInvert4.valrevexDpName = "InputContInvert"
        Me.InInvert4.valrevexGrpIndex = CType(3, Short)
        '
        'InInvert3
        '
        Me.InInvert3.AutoSize = True
        Me.InInvert3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InInvert3.Location = New System.Drawing.Point(328, 143)
        Me.InInvert3.Name = "InInvert3"
        Me.InInvert3.Size = New System.Drawing.Size(15, 14)
        Me.InInvert3.TabIndex = 16
        Me.InInvert3.UseVisualStyleBackColor = True
        Me.InInvert3.valrevexDisableBackColor = False
        Me.InInvert3.valrevexDisableText = False
        Me.InInvert3.valrevexDpArrayIndex = CType(2, Short)
        Me.InInvert3.valrevexDpName = "InputContInvert"
        Me.InInvert3.valrevexGrpIndex = CType(3, Short)
        '
        'InInvert2
        '
        Me.InInvert2.AutoSize = True
        Me.InInvert2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InInvert2.Location = New System.Drawing.Point(328, 102)
        Me.InInvert2.Name = "InInvert2"
        Me.InInvert2.Size = New System.Drawing.Size(15, 14)
        Me.InInvert2.TabIndex = 15
        Me.InInvert2.UseVisualStyleBackColor = True
        Me.InInvert2.valrevexDisableBackColor = False
        Me.InInvert2.valrevexDisableText = False
        Me.InInvert2.valrevexDpArrayIndex = CType(1, Short)
        Me.InInvert2.valrevexDpName = "InputContInvert"
        Me.InInvert2.valrevexGrpIndex = CType(3, Short)
        '
        'InInvert1
        '
        Me.InInvert1.AutoSize = True
        Me.InInvert1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InInvert1.Location = New System.Drawing.Point(328, 62)
        Me.InInvert1.Name = "InInvert1"
        Me.InInvert1.Size = New System.Drawing.Size(15, 14)
        Me.InInvert1.TabIndex = 14
        Me.InInvert1.UseVisualStyleBackColor = True
        Me.InInvert1.valrevexDisableBackColor = False
        Me.InInvert1.valrevexDisableText = False
        Me.InInvert1.valrevexDpName = "InputContInvert"
        Me.InInvert1.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont4ExtIn
        '
        Me.InputCont4ExtIn.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont4ExtIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputCont4ExtIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont4ExtIn.ForeColor = System.Drawing.Color.Black
        Me.InputCont4ExtIn.FormatToType = valrevexLabel.FormatType.None
        Me.InputCont4ExtIn.Location = New System.Drawing.Point(177, 181)
        Me.InputCont4ExtIn.Name = "InputCont4ExtIn"
        Me.InputCont4ExtIn.Size = New System.Drawing.Size(100, 22)
        Me.InputCont4ExtIn.TabIndex = 8
        Me.InputCont4ExtIn.Text = "-"
        Me.InputCont4ExtIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputCont4ExtIn.valrevexDisableBackColor = False
        Me.InputCont4ExtIn.valrevexDisableText = False
        Me.InputCont4ExtIn.valrevexDpArrayIndex = CType(3, Short)
        Me.InputCont4ExtIn.valrevexDpName = "InputContExtIn"
        Me.InputCont4ExtIn.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont3ExtIn
        '
        Me.InputCont3ExtIn.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont3ExtIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputCont3ExtIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont3ExtIn.ForeColor = System.Drawing.Color.Black
        Me.InputCont3ExtIn.FormatToType = valrevexLabel.FormatType.None
        Me.InputCont3ExtIn.Location = New System.Drawing.Point(177, 140)
        Me.InputCont3ExtIn.Name = "InputCont3ExtIn"
        Me.InputCont3ExtIn.Size = New System.Drawing.Size(100, 21)
        Me.InputCont3ExtIn.TabIndex = 6
        Me.InputCont3ExtIn.Text = "-"
        Me.InputCont3ExtIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputCont3ExtIn.valrevexDisableBackColor = False
        Me.InputCont3ExtIn.valrevexDisableText = False
        Me.InputCont3ExtIn.valrevexDpArrayIndex = CType(2, Short)
        Me.InputCont3ExtIn.valrevexDpName = "InputContExtIn"
        Me.InputCont3ExtIn.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont2ExtIn
        '
        Me.InputCont2ExtIn.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont2ExtIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputCont2ExtIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont2ExtIn.ForeColor = System.Drawing.Color.Black
        Me.InputCont2ExtIn.FormatToType = valrevexLabel.FormatType.None
        Me.InputCont2ExtIn.Location = New System.Drawing.Point(177, 99)
        Me.InputCont2ExtIn.Name = "InputCont2ExtIn"
        Me.InputCont2ExtIn.Size = New System.Drawing.Size(100, 21)
        Me.InputCont2ExtIn.TabIndex = 5
        Me.InputCont2ExtIn.Text = "-"
        Me.InputCont2ExtIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputCont2ExtIn.valrevexDisableBackColor = False
        Me.InputCont2ExtIn.valrevexDisableText = False
        Me.InputCont2ExtIn.valrevexDpArrayIndex = CType(1, Short)
        Me.InputCont2ExtIn.valrevexDpName = "InputContExtIn"
        Me.InputCont2ExtIn.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont1ExtIn
        '
        Me.InputCont1ExtIn.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont1ExtIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputCont1ExtIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont1ExtIn.ForeColor = System.Drawing.Color.Black
        Me.InputCont1ExtIn.FormatToType = valrevexLabel.FormatType.None
        Me.InputCont1ExtIn.Location = New System.Drawing.Point(177, 59)
        Me.InputCont1ExtIn.Name = "InputCont1ExtIn"
        Me.InputCont1ExtIn.Size = New System.Drawing.Size(100, 22)
        Me.InputCont1ExtIn.TabIndex = 4
        Me.InputCont1ExtIn.Text = "-"
        Me.InputCont1ExtIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputCont1ExtIn.valrevexDisableBackColor = False
        Me.InputCont1ExtIn.valrevexDisableText = False
        Me.InputCont1ExtIn.valrevexDpName = "InputContExtIn"
        Me.InputCont1ExtIn.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont4Alias
        '
        Me.InputCont4Alias.BackColor = System.Drawing.SystemColors.Window
        Me.InputCont4Alias.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont4Alias.ForeColor = System.Drawing.Color.Black
        Me.InputCont4Alias.FormatToType = valrevexTextBox.FormatType.None
        Me.InputCont4Alias.Location = New System.Drawing.Point(35, 181)
        Me.InputCont4Alias.MaxLength = 10
        Me.InputCont4Alias.Name = "InputCont4Alias"
        Me.InputCont4Alias.Size = New System.Drawing.Size(84, 21)
        Me.InputCont4Alias.TabIndex = 3
        Me.InputCont4Alias.valrevexDisableText = False
        Me.InputCont4Alias.valrevexDpName = "InputContAlias4"
        Me.InputCont4Alias.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont3Alias
        '
        Me.InputCont3Alias.BackColor = System.Drawing.SystemColors.Window
        Me.InputCont3Alias.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont3Alias.ForeColor = System.Drawing.Color.Black
        Me.InputCont3Alias.FormatToType = valrevexTextBox.FormatType.None
        Me.InputCont3Alias.Location = New System.Drawing.Point(35, 140)
        Me.InputCont3Alias.MaxLength = 10
        Me.InputCont3Alias.Name = "InputCont3Alias"
        Me.InputCont3Alias.Size = New System.Drawing.Size(84, 21)
        Me.InputCont3Alias.TabIndex = 2
        Me.InputCont3Alias.valrevexDisableText = False
        Me.InputCont3Alias.valrevexDpName = "InputContAlias3"
        Me.InputCont3Alias.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont2Alias
        '
        Me.InputCont2Alias.BackColor = System.Drawing.SystemColors.Window
        Me.InputCont2Alias.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont2Alias.ForeColor = System.Drawing.Color.Black
        Me.InputCont2Alias.FormatToType = valrevexTextBox.FormatType.None
        Me.InputCont2Alias.Location = New System.Drawing.Point(35, 99)
        Me.InputCont2Alias.MaxLength = 10
        Me.InputCont2Alias.Name = "InputCont2Alias"
        Me.InputCont2Alias.Size = New System.Drawing.Size(84, 21)
        Me.InputCont2Alias.TabIndex = 1
        Me.InputCont2Alias.valrevexDisableText = False
        Me.InputCont2Alias.valrevexDpName = "InputContAlias2"
        Me.InputCont2Alias.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont1Alias
        '
        Me.InputCont1Alias.BackColor = System.Drawing.SystemColors.Window
        Me.InputCont1Alias.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont1Alias.ForeColor = System.Drawing.Color.Black
        Me.InputCont1Alias.FormatToType = valrevexTextBox.FormatType.None
        Me.InputCont1Alias.Location = New System.Drawing.Point(35, 59)
        Me.InputCont1Alias.MaxLength = 10
        Me.InputCont1Alias.Name = "InputCont1Alias"
        Me.InputCont1Alias.Size = New System.Drawing.Size(84, 21)
        Me.InputCont1Alias.TabIndex = 0
        Me.InputCont1Alias.valrevexDisableText = False
        Me.InputCont1Alias.valrevexDpName = "InputContAlias1"
        Me.InputCont1Alias.valrevexGrpIndex = CType(3, Short)
        '
        'InputCont3Force
        '
        Me.InputCont3Force.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont3Force.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InputCont3Force.Enabled = False
        Me.InputCont3Force.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont3Force.ForeColor = System.Drawing.Color.Black
        Me.InputCont3Force.FormattingEnabled = True
        Me.InputCont3Force.FormatToType = valrevexComboBox.FormatType.None
        Me.InputCont3Force.Location = New System.Drawing.Point(517, 91)
        Me.InputCont3Force.Name = "InputCont3Force"
        Me.InputCont3Force.Size = New System.Drawing.Size(116, 21)
        Me.InputCont3Force.TabIndex = 11
        Me.InputCont3Force.Text = "-"
        Me.InputCont3Force.valrevexDisableText = True
        Me.InputCont3Force.valrevexDpAdditionalValue = Nothing
        Me.InputCont3Force.valrevexDpArrayIndex = CType(2, Short)
        Me.InputCont3Force.valrevexDpMax = 0
        Me.InputCont3Force.valrevexDpMin = 0
        Me.InputCont3Force.valrevexDpName = "InputContForce"
        Me.InputCont3Force.valrevexGrpIndex = CType(3, Short)
        Me.InputCont3Force.Visible = False
        '
        'ValrevexCheckBox18
        '
        Me.ValrevexCheckBox18.AutoSize = True
        Me.ValrevexCheckBox18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexCheckBox18.Location = New System.Drawing.Point(584, 306)
        Me.ValrevexCheckBox18.Name = "ValrevexCheckBox18"
        Me.ValrevexCheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.ValrevexCheckBox18.TabIndex = 6
        Me.ValrevexCheckBox18.UseVisualStyleBackColor = True
        Me.ValrevexCheckBox18.valrevexDisableBackColor = False
        Me.ValrevexCheckBox18.valrevexDisableText = False
        Me.ValrevexCheckBox18.valrevexDpName = "OutContSnmpTrap"
        Me.ValrevexCheckBox18.valrevexGrpIndex = CType(3, Short)
        Me.ValrevexCheckBox18.Visible = False
        '
        'InputCont2Force
        '
        Me.InputCont2Force.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont2Force.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InputCont2Force.Enabled = False
        Me.InputCont2Force.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont2Force.ForeColor = System.Drawing.Color.Black
        Me.InputCont2Force.FormattingEnabled = True
        Me.InputCont2Force.FormatToType = valrevexComboBox.FormatType.None
        Me.InputCont2Force.Location = New System.Drawing.Point(517, 54)
        Me.InputCont2Force.Name = "InputCont2Force"
        Me.InputCont2Force.Size = New System.Drawing.Size(116, 21)
        Me.InputCont2Force.TabIndex = 13
        Me.InputCont2Force.Text = "-"
        Me.InputCont2Force.valrevexDisableText = True
        Me.InputCont2Force.valrevexDpAdditionalValue = Nothing
        Me.InputCont2Force.valrevexDpArrayIndex = CType(1, Short)
        Me.InputCont2Force.valrevexDpMax = 0
        Me.InputCont2Force.valrevexDpMin = 0
        Me.InputCont2Force.valrevexDpName = "InputContForce"
        Me.InputCont2Force.valrevexGrpIndex = CType(3, Short)
        Me.InputCont2Force.Visible = False
        '
        'ValrevexCheckBox19
        '
        Me.ValrevexCheckBox19.AutoSize = True
        Me.ValrevexCheckBox19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexCheckBox19.Location = New System.Drawing.Point(584, 375)
        Me.ValrevexCheckBox19.Name = "ValrevexCheckBox19"
        Me.ValrevexCheckBox19.Size = New System.Drawing.Size(15, 14)
        Me.ValrevexCheckBox19.TabIndex = 7
        Me.ValrevexCheckBox19.UseVisualStyleBackColor = True
        Me.ValrevexCheckBox19.valrevexDisableBackColor = False
        Me.ValrevexCheckBox19.valrevexDisableText = False
        Me.ValrevexCheckBox19.valrevexDpArrayIndex = CType(1, Short)
        Me.ValrevexCheckBox19.valrevexDpName = "OutContSnmpTrap"
        Me.ValrevexCheckBox19.valrevexGrpIndex = CType(3, Short)
        Me.ValrevexCheckBox19.Visible = False
        '
        'ValrevexHeader43
        '
        Me.ValrevexHeader43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader43.Location = New System.Drawing.Point(530, 277)
        Me.ValrevexHeader43.Name = "ValrevexHeader43"
        Me.ValrevexHeader43.Size = New System.Drawing.Size(87, 26)
        Me.ValrevexHeader43.TabIndex = 21
        Me.ValrevexHeader43.Text = "SNMP Trap"
        Me.ValrevexHeader43.valrevexDpName = Nothing
        Me.ValrevexHeader43.Visible = False
        '
        'ValrevexHeader36
        '
        Me.ValrevexHeader36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader36.Location = New System.Drawing.Point(597, 65)
        Me.ValrevexHeader36.Name = "ValrevexHeader36"
        Me.ValrevexHeader36.Size = New System.Drawing.Size(46, 29)
        Me.ValrevexHeader36.TabIndex = 51
        Me.ValrevexHeader36.Text = "SNMP Trap"
        Me.ValrevexHeader36.valrevexDpName = Nothing
        Me.ValrevexHeader36.Visible = False
        '
        'ValrevexHeader35
        '
        Me.ValrevexHeader35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader35.Location = New System.Drawing.Point(554, 66)
        Me.ValrevexHeader35.Name = "ValrevexHeader35"
        Me.ValrevexHeader35.Size = New System.Drawing.Size(45, 29)
        Me.ValrevexHeader35.TabIndex = 49
        Me.ValrevexHeader35.Text = "NMS Alert"
        Me.ValrevexHeader35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader35.valrevexDpName = Nothing
        Me.ValrevexHeader35.Visible = False
        '
        'ValrevexHeader33
        '
        Me.ValrevexHeader33.AutoSize = True
        Me.ValrevexHeader33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader33.Location = New System.Drawing.Point(565, 42)
        Me.ValrevexHeader33.Name = "ValrevexHeader33"
        Me.ValrevexHeader33.Size = New System.Drawing.Size(34, 13)
        Me.ValrevexHeader33.TabIndex = 47
        Me.ValrevexHeader33.Text = "Delay"
        Me.ValrevexHeader33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader33.valrevexDpName = Nothing
        Me.ValrevexHeader33.Visible = False
        '
        'InputCont4state
        '
        Me.InputCont4state.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont4state.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputCont4state.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont4state.ForeColor = System.Drawing.Color.Black
        Me.InputCont4state.FormatToType = valrevexLabel.FormatType.None
        Me.InputCont4state.Location = New System.Drawing.Point(526, 401)
        Me.InputCont4state.Name = "InputCont4state"
        Me.InputCont4state.Size = New System.Drawing.Size(94, 22)
        Me.InputCont4state.TabIndex = 33
        Me.InputCont4state.Text = "-"
        Me.InputCont4state.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputCont4state.valrevexDisableBackColor = False
        Me.InputCont4state.valrevexDisableText = False
        Me.InputCont4state.valrevexDpArrayIndex = CType(3, Short)
        Me.InputCont4state.valrevexDpName = "InputContstate"
        Me.InputCont4state.valrevexGrpIndex = CType(3, Short)
        Me.InputCont4state.Visible = False
        '
        'Insnmp1
        '
        Me.Insnmp1.AutoSize = True
        Me.Insnmp1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Insnmp1.Location = New System.Drawing.Point(605, 104)
        Me.Insnmp1.Name = "Insnmp1"
        Me.Insnmp1.Size = New System.Drawing.Size(15, 14)
        Me.Insnmp1.TabIndex = 23
        Me.Insnmp1.UseVisualStyleBackColor = True
        Me.Insnmp1.valrevexDisableBackColor = False
        Me.Insnmp1.valrevexDisableText = False
        Me.Insnmp1.valrevexDpName = "InContSnmpTrap"
        Me.Insnmp1.valrevexGrpIndex = CType(3, Short)
        Me.Insnmp1.Visible = False
        '
        'InputCont3state
        '
        Me.InputCont3state.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont3state.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputCont3state.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont3state.ForeColor = System.Drawing.Color.Black
        Me.InputCont3state.FormatToType = valrevexLabel.FormatType.None
        Me.InputCont3state.Location = New System.Drawing.Point(526, 365)
        Me.InputCont3state.Name = "InputCont3state"
        Me.InputCont3state.Size = New System.Drawing.Size(94, 21)
        Me.InputCont3state.TabIndex = 32
        Me.InputCont3state.Text = "-"
        Me.InputCont3state.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputCont3state.valrevexDisableBackColor = False
        Me.InputCont3state.valrevexDisableText = False
        Me.InputCont3state.valrevexDpArrayIndex = CType(2, Short)
        Me.InputCont3state.valrevexDpName = "InputContstate"
        Me.InputCont3state.valrevexGrpIndex = CType(3, Short)
        Me.InputCont3state.Visible = False
        '
        'Insnmp2
        '
        Me.Insnmp2.AutoSize = True
        Me.Insnmp2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Insnmp2.Location = New System.Drawing.Point(605, 136)
        Me.Insnmp2.Name = "Insnmp2"
        Me.Insnmp2.Size = New System.Drawing.Size(15, 14)
        Me.Insnmp2.TabIndex = 25
        Me.Insnmp2.UseVisualStyleBackColor = True
        Me.Insnmp2.valrevexDisableBackColor = False
        Me.Insnmp2.valrevexDisableText = False
        Me.Insnmp2.valrevexDpArrayIndex = CType(1, Short)
        Me.Insnmp2.valrevexDpName = "InContSnmpTrap"
        Me.Insnmp2.valrevexGrpIndex = CType(3, Short)
        Me.Insnmp2.Visible = False
        '
        'InputCont2state
        '
        Me.InputCont2state.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont2state.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputCont2state.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont2state.ForeColor = System.Drawing.Color.Black
        Me.InputCont2state.FormatToType = valrevexLabel.FormatType.None
        Me.InputCont2state.Location = New System.Drawing.Point(526, 326)
        Me.InputCont2state.Name = "InputCont2state"
        Me.InputCont2state.Size = New System.Drawing.Size(94, 22)
        Me.InputCont2state.TabIndex = 31
        Me.InputCont2state.Text = "-"
        Me.InputCont2state.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputCont2state.valrevexDisableBackColor = False
        Me.InputCont2state.valrevexDisableText = False
        Me.InputCont2state.valrevexDpArrayIndex = CType(1, Short)
        Me.InputCont2state.valrevexDpName = "InputContstate"
        Me.InputCont2state.valrevexGrpIndex = CType(3, Short)
        Me.InputCont2state.Visible = False
        '
        'Insnmp3
        '
        Me.Insnmp3.AutoSize = True
        Me.Insnmp3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Insnmp3.Location = New System.Drawing.Point(605, 183)
        Me.Insnmp3.Name = "Insnmp3"
        Me.Insnmp3.Size = New System.Drawing.Size(15, 14)
        Me.Insnmp3.TabIndex = 22
        Me.Insnmp3.UseVisualStyleBackColor = True
        Me.Insnmp3.valrevexDisableBackColor = False
        Me.Insnmp3.valrevexDisableText = False
        Me.Insnmp3.valrevexDpArrayIndex = CType(2, Short)
        Me.Insnmp3.valrevexDpName = "InContSnmpTrap"
        Me.Insnmp3.valrevexGrpIndex = CType(3, Short)
        Me.Insnmp3.Visible = False
        '
        'InputCont1state
        '
        Me.InputCont1state.BackColor = System.Drawing.SystemColors.Control
        Me.InputCont1state.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputCont1state.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont1state.ForeColor = System.Drawing.Color.Black
        Me.InputCont1state.FormatToType = valrevexLabel.FormatType.None
        Me.InputCont1state.Location = New System.Drawing.Point(526, 290)
        Me.InputCont1state.Name = "InputCont1state"
        Me.InputCont1state.Size = New System.Drawing.Size(94, 22)
        Me.InputCont1state.TabIndex = 30
        Me.InputCont1state.Text = "-"
        Me.InputCont1state.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputCont1state.valrevexDisableBackColor = False
        Me.InputCont1state.valrevexDisableText = False
        Me.InputCont1state.valrevexDpName = "InputContstate"
        Me.InputCont1state.valrevexGrpIndex = CType(3, Short)
        Me.InputCont1state.Visible = False
        '
        'Insnmp4
        '
        Me.Insnmp4.AutoSize = True
        Me.Insnmp4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Insnmp4.Location = New System.Drawing.Point(605, 222)
        Me.Insnmp4.Name = "Insnmp4"
        Me.Insnmp4.Size = New System.Drawing.Size(15, 14)
        Me.Insnmp4.TabIndex = 24
        Me.Insnmp4.UseVisualStyleBackColor = True
        Me.Insnmp4.valrevexDisableBackColor = False
        Me.Insnmp4.valrevexDisableText = False
        Me.Insnmp4.valrevexDpArrayIndex = CType(3, Short)
        Me.Insnmp4.valrevexDpName = "InContSnmpTrap"
        Me.Insnmp4.valrevexGrpIndex = CType(3, Short)
        Me.Insnmp4.Visible = False
        '
        'InCont1NMSAlert
        '
        Me.InCont1NMSAlert.AutoSize = True
        Me.InCont1NMSAlert.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InCont1NMSAlert.Location = New System.Drawing.Point(576, 104)
        Me.InCont1NMSAlert.Name = "InCont1NMSAlert"
        Me.InCont1NMSAlert.Size = New System.Drawing.Size(15, 14)
        Me.InCont1NMSAlert.TabIndex = 18
        Me.InCont1NMSAlert.UseVisualStyleBackColor = True
        Me.InCont1NMSAlert.valrevexDisableBackColor = False
        Me.InCont1NMSAlert.valrevexDisableText = False
        Me.InCont1NMSAlert.valrevexDpName = "InContNMSAlert"
        Me.InCont1NMSAlert.valrevexGrpIndex = CType(3, Short)
        Me.InCont1NMSAlert.Visible = False
        '
        'InCont2NMSAlert
        '
        Me.InCont2NMSAlert.AutoSize = True
        Me.InCont2NMSAlert.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InCont2NMSAlert.Location = New System.Drawing.Point(574, 143)
        Me.InCont2NMSAlert.Name = "InCont2NMSAlert"
        Me.InCont2NMSAlert.Size = New System.Drawing.Size(15, 14)
        Me.InCont2NMSAlert.TabIndex = 19
        Me.InCont2NMSAlert.UseVisualStyleBackColor = True
        Me.InCont2NMSAlert.valrevexDisableBackColor = False
        Me.InCont2NMSAlert.valrevexDisableText = False
        Me.InCont2NMSAlert.valrevexDpArrayIndex = CType(1, Short)
        Me.InCont2NMSAlert.valrevexDpName = "InContNMSAlert"
        Me.InCont2NMSAlert.valrevexGrpIndex = CType(3, Short)
        Me.InCont2NMSAlert.Visible = False
        '
        'InCont3NMSAlert
        '
        Me.InCont3NMSAlert.AutoSize = True
        Me.InCont3NMSAlert.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InCont3NMSAlert.Location = New System.Drawing.Point(574, 185)
        Me.InCont3NMSAlert.Name = "InCont3NMSAlert"
        Me.InCont3NMSAlert.Size = New System.Drawing.Size(15, 14)
        Me.InCont3NMSAlert.TabIndex = 20
        Me.InCont3NMSAlert.UseVisualStyleBackColor = True
        Me.InCont3NMSAlert.valrevexDisableBackColor = False
        Me.InCont3NMSAlert.valrevexDisableText = False
        Me.InCont3NMSAlert.valrevexDpArrayIndex = CType(2, Short)
        Me.InCont3NMSAlert.valrevexDpName = "InContNMSAlert"
        Me.InCont3NMSAlert.valrevexGrpIndex = CType(3, Short)
        Me.InCont3NMSAlert.Visible = False
        '
        'InCont4NMSAlert
        '
        Me.InCont4NMSAlert.AutoSize = True
        Me.InCont4NMSAlert.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InCont4NMSAlert.Location = New System.Drawing.Point(574, 225)
        Me.InCont4NMSAlert.Name = "InCont4NMSAlert"
        Me.InCont4NMSAlert.Size = New System.Drawing.Size(15, 14)
        Me.InCont4NMSAlert.TabIndex = 21
        Me.InCont4NMSAlert.UseVisualStyleBackColor = True
        Me.InCont4NMSAlert.valrevexDisableBackColor = False
        Me.InCont4NMSAlert.valrevexDisableText = False
        Me.InCont4NMSAlert.valrevexDpArrayIndex = CType(3, Short)
        Me.InCont4NMSAlert.valrevexDpName = "InContNMSAlert"
        Me.InCont4NMSAlert.valrevexGrpIndex = CType(3, Short)
        Me.InCont4NMSAlert.Visible = False
        '
        'InputCont1Delay
        '
        Me.InputCont1Delay.BackColor = System.Drawing.SystemColors.Window
        Me.InputCont1Delay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InputCont1Delay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont1Delay.ForeColor = System.Drawing.Color.Black
        Me.InputCont1Delay.FormattingEnabled = True
        Me.InputCont1Delay.FormatToType = valrevexComboBox.FormatType.None
        Me.InputCont1Delay.Location = New System.Drawing.Point(519, 98)
        Me.InputCont1Delay.Name = "InputCont1Delay"
        Me.InputCont1Delay.Size = New System.Drawing.Size(60, 21)
        Me.InputCont1Delay.TabIndex = 26
        Me.InputCont1Delay.valrevexDisableText = False
        Me.InputCont1Delay.valrevexDpAdditionalValue = Nothing
        Me.InputCont1Delay.valrevexDpMax = 0
        Me.InputCont1Delay.valrevexDpMin = 0
        Me.InputCont1Delay.valrevexDpName = "InputContDelay"
        Me.InputCont1Delay.valrevexGrpIndex = CType(3, Short)
        Me.InputCont1Delay.Visible = False
        '
        'InputCont2Delay
        '
        Me.InputCont2Delay.BackColor = System.Drawing.SystemColors.Window
        Me.InputCont2Delay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InputCont2Delay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont2Delay.ForeColor = System.Drawing.Color.Black
        Me.InputCont2Delay.FormattingEnabled = True
        Me.InputCont2Delay.FormatToType = valrevexComboBox.FormatType.None
        Me.InputCont2Delay.Location = New System.Drawing.Point(519, 132)
        Me.InputCont2Delay.Name = "InputCont2Delay"
        Me.InputCont2Delay.Size = New System.Drawing.Size(60, 21)
        Me.InputCont2Delay.TabIndex = 27
        Me.InputCont2Delay.valrevexDisableText = False
        Me.InputCont2Delay.valrevexDpAdditionalValue = Nothing
        Me.InputCont2Delay.valrevexDpArrayIndex = CType(1, Short)
        Me.InputCont2Delay.valrevexDpMax = 0
        Me.InputCont2Delay.valrevexDpMin = 0
        Me.InputCont2Delay.valrevexDpName = "InputContDelay"
        Me.InputCont2Delay.valrevexGrpIndex = CType(3, Short)
        Me.InputCont2Delay.Visible = False
        '
        'InputCont3Delay
        '
        Me.InputCont3Delay.BackColor = System.Drawing.SystemColors.Window
        Me.InputCont3Delay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InputCont3Delay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont3Delay.ForeColor = System.Drawing.Color.Black
        Me.InputCont3Delay.FormattingEnabled = True
        Me.InputCont3Delay.FormatToType = valrevexComboBox.FormatType.None
        Me.InputCont3Delay.Location = New System.Drawing.Point(519, 172)
        Me.InputCont3Delay.Name = "InputCont3Delay"
        Me.InputCont3Delay.Size = New System.Drawing.Size(60, 21)
        Me.InputCont3Delay.TabIndex = 28
        Me.InputCont3Delay.valrevexDisableText = False
        Me.InputCont3Delay.valrevexDpAdditionalValue = Nothing
        Me.InputCont3Delay.valrevexDpArrayIndex = CType(2, Short)
        Me.InputCont3Delay.valrevexDpMax = 0
        Me.InputCont3Delay.valrevexDpMin = 0
        Me.InputCont3Delay.valrevexDpName = "InputContDelay"
        Me.InputCont3Delay.valrevexGrpIndex = CType(3, Short)
        Me.InputCont3Delay.Visible = False
        '
        'InputCont4Delay
        '
        Me.InputCont4Delay.BackColor = System.Drawing.SystemColors.Window
        Me.InputCont4Delay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InputCont4Delay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCont4Delay.ForeColor = System.Drawing.Color.Black
        Me.InputCont4Delay.FormattingEnabled = True
        Me.InputCont4Delay.FormatToType = valrevexComboBox.FormatType.None
        Me.InputCont4Delay.Location = New System.Drawing.Point(519, 214)
        Me.InputCont4Delay.Name = "InputCont4Delay"
        Me.InputCont4Delay.Size = New System.Drawing.Size(60, 21)
        Me.InputCont4Delay.TabIndex = 29
        Me.InputCont4Delay.valrevexDisableText = False
        Me.InputCont4Delay.valrevexDpAdditionalValue = Nothing
        Me.InputCont4Delay.valrevexDpArrayIndex = CType(3, Short)
        Me.InputCont4Delay.valrevexDpMax = 0
        Me.InputCont4Delay.valrevexDpMin = 0
        Me.InputCont4Delay.valrevexDpName = "InputContDelay"
        Me.InputCont4Delay.valrevexGrpIndex = CType(3, Short)
        Me.InputCont4Delay.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.grpAlarmClear)
        Me.TabPage4.Controls.Add(Me.grpAlarmDownload)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(639, 487)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Alarms"
        '
        'grpAlarmClear
        '
        Me.grpAlarmClear.Controls.Add(Me.CheckBoxClearAlrm)
        Me.grpAlarmClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAlarmClear.Location = New System.Drawing.Point(93, 251)
        Me.grpAlarmClear.Name = "grpAlarmClear"
        Me.grpAlarmClear.Size = New System.Drawing.Size(438, 133)
        Me.grpAlarmClear.TabIndex = 8
        Me.grpAlarmClear.TabStop = False
        Me.grpAlarmClear.Text = "Clear Alarms"
        '
        'CheckBoxClearAlrm
        '
        Me.CheckBoxClearAlrm.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxClearAlrm.AutoSize = True
        Me.CheckBoxClearAlrm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxClearAlrm.Location = New System.Drawing.Point(144, 54)
        Me.CheckBoxClearAlrm.Name = "CheckBoxClearAlrm"
        Me.CheckBoxClearAlrm.Size = New System.Drawing.Size(137, 24)
        Me.CheckBoxClearAlrm.TabIndex = 7
        Me.CheckBoxClearAlrm.Text = "Clear Historical Alarms "
        Me.CheckBoxClearAlrm.UseVisualStyleBackColor = True
        Me.CheckBoxClearAlrm.valrevexDisableBackColor = False
        Me.CheckBoxClearAlrm.valrevexDisableText = False
        Me.CheckBoxClearAlrm.valrevexDpName = "ClearHistAlarm"
        Me.CheckBoxClearAlrm.valrevexGrpIndex = CType(1, Short)
        '
        'grpAlarmDownload
        '
        Me.grpAlarmDownload.Controls.Add(Me.CheckBoxDownloadAlarm)
        Me.grpAlarmDownload.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAlarmDownload.Location = New System.Drawing.Point(93, 84)
        Me.grpAlarmDownload.Name = "grpAlarmDownload"
        Me.grpAlarmDownload.Size = New System.Drawing.Size(438, 133)
        Me.grpAlarmDownload.TabIndex = 7
        Me.grpAlarmDownload.TabStop = False
        Me.grpAlarmDownload.Text = "Alarm Download"
        '
        'CheckBoxDownloadAlarm
        '
        Me.CheckBoxDownloadAlarm.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxDownloadAlarm.AutoSize = True
        Me.CheckBoxDownloadAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxDownloadAlarm.Location = New System.Drawing.Point(122, 60)
        Me.CheckBoxDownloadAlarm.Name = "CheckBoxDownloadAlarm"
        Me.CheckBoxDownloadAlarm.Size = New System.Drawing.Size(198, 24)
        Me.CheckBoxDownloadAlarm.TabIndex = 5
        Me.CheckBoxDownloadAlarm.Text = "Download Historical Alarms to File"
        Me.CheckBoxDownloadAlarm.UseVisualStyleBackColor = True
        Me.CheckBoxDownloadAlarm.valrevexDisableBackColor = False
        Me.CheckBoxDownloadAlarm.valrevexDisableText = False
        Me.CheckBoxDownloadAlarm.valrevexDpName = "DownloadAlarms"
        Me.CheckBoxDownloadAlarm.valrevexGrpIndex = CType(1, Short)
        '
        'AlrmDownload_BackgroundWorker1
        '
        Me.AlrmDownload_BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'T1NMS
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "T1NMS"
        Me.Size = New System.Drawing.Size(650, 626)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grbTiming.ResumeLayout(False)
        Me.grbTiming.PerformLayout()
        Me.grbUnitStat.ResumeLayout(False)
        Me.grbUnitStat.PerformLayout()
        Me.grbUnitInfo.ResumeLayout(False)
        Me.grbUnitInfo.PerformLayout()
        CType(Me.ValrevexSpinBoxInt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValrevexSpinBoxInt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValrevexSpinBoxInt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbAlarmstat.ResumeLayout(False)
        Me.grbAlarmstat.PerformLayout()
        Me.grbNetwork.ResumeLayout(False)
        Me.grbNetwork.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.grbStatus.ResumeLayout(False)
        Me.grbSNTP.ResumeLayout(False)
        Me.grbSNTP.PerformLayout()
        Me.grbIRIGB.ResumeLayout(False)
        Me.grbIRIGB.PerformLayout()
        Me.grbSetTimeDate.ResumeLayout(False)
        Me.grbSetTimeDate.PerformLayout()
        CType(Me.RTCClkSecond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTCClkMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTCClkHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTCClkDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTCClkYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.grbOutContact.ResumeLayout(False)
        Me.grbOutContact.PerformLayout()
        Me.grbInputCont.ResumeLayout(False)
        Me.grbInputCont.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.grpAlarmClear.ResumeLayout(False)
        Me.grpAlarmClear.PerformLayout()
        Me.grpAlarmDownload.ResumeLayout(False)
        Me.grpAlarmDownload.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
