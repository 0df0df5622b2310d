Partial Class ET10
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.TabJvtStatus = New System.Windows.Forms.TabPage
        Me.grbMacTable = New System.Windows.Forms.GroupBox
        Me.clrMacTbl = New valrevexCheckBox
        Me.lblEntries = New valrevexHeader
        Me.Entries = New valrevexLabel
        Me.lblAgeingTime = New valrevexHeader
        Me.AgingTime = New valrevexComboBox
        Me.Aging1 = New System.Windows.Forms.Label
        Me.grbMonitor = New System.Windows.Forms.GroupBox
        Me.lblUnitStatus = New valrevexHeader
        Me.UnitStatus = New valrevexLabel
        Me.lblPdlBrd = New valrevexHeader
        Me.Paddleboard = New valrevexLabel
        Me.Temperature = New valrevexLabel
        Me.lblTemperature = New valrevexHeader
        Me.grbSetup = New System.Windows.Forms.GroupBox
        Me.SiteId = New valrevexComboBox
        Me.LanID = New valrevexComboBox
        Me.lblLanId = New valrevexHeader
        Me.lblSiteId = New valrevexHeader
        Me.grbLocation = New System.Windows.Forms.GroupBox
        Me.lblSlot = New valrevexHeader
        Me.lblShelf = New valrevexHeader
        Me.lblRack = New valrevexHeader
        Me.Slot = New valrevexSpinBoxInt
        Me.Shelf = New valrevexSpinBoxInt
        Me.Rack = New valrevexSpinBoxInt
        Me.grbJvt = New System.Windows.Forms.GroupBox
        Me.lblJvtSlot = New valrevexHeader
        Me.JvtSlot7 = New valrevexCheckBox
        Me.JvtSlot6 = New valrevexCheckBox
        Me.JvtSlot5 = New valrevexCheckBox
        Me.JvtSlot4 = New valrevexCheckBox
        Me.JvtSlot3 = New valrevexCheckBox
        Me.JvtSlot2 = New valrevexCheckBox
        Me.JvtSlot1 = New valrevexCheckBox
        Me.lblS7 = New System.Windows.Forms.Label
        Me.lblS6 = New System.Windows.Forms.Label
        Me.lblS5 = New System.Windows.Forms.Label
        Me.lblS4 = New System.Windows.Forms.Label
        Me.lblS3 = New System.Windows.Forms.Label
        Me.lblS2 = New System.Windows.Forms.Label
        Me.lblS1 = New System.Windows.Forms.Label
        Me.rstBerAll = New valrevexCheckBox
        Me.XmtTest7 = New valrevexComboBox
        Me.XmtTest6 = New valrevexComboBox
        Me.XmtTest5 = New valrevexComboBox
        Me.XmtTest4 = New valrevexComboBox
        Me.XmtTest3 = New valrevexComboBox
        Me.XmtTest2 = New valrevexComboBox
        Me.XmtTest1 = New valrevexComboBox
        Me.Thresh = New valrevexComboBox
        Me.FCnt7 = New valrevexLabel
        Me.LCnt7 = New valrevexLabel
        Me.FBer7 = New valrevexLabel
        Me.LBer7 = New valrevexLabel
        Me.RcvByte7 = New valrevexLabel
        Me.Status7 = New valrevexLabel
        Me.Vt7 = New valrevexLabel
        Me.FCnt6 = New valrevexLabel
        Me.LCnt6 = New valrevexLabel
        Me.FBer6 = New valrevexLabel
        Me.LBer6 = New valrevexLabel
        Me.RcvByte6 = New valrevexLabel
        Me.Status6 = New valrevexLabel
        Me.Vt6 = New valrevexLabel
        Me.FCnt5 = New valrevexLabel
        Me.LCnt5 = New valrevexLabel
        Me.FBer5 = New valrevexLabel
        Me.LBer5 = New valrevexLabel
        Me.RcvByte5 = New valrevexLabel
        Me.Status5 = New valrevexLabel
        Me.Vt5 = New valrevexLabel
        Me.FCnt4 = New valrevexLabel
        Me.LCnt4 = New valrevexLabel
        Me.FBer4 = New valrevexLabel
        Me.LBer4 = New valrevexLabel
        Me.RcvByte4 = New valrevexLabel
        Me.Status4 = New valrevexLabel
        Me.Vt4 = New valrevexLabel
        Me.FCnt3 = New valrevexLabel
        Me.LCnt3 = New valrevexLabel
        Me.FBer3 = New valrevexLabel
        Me.LBer3 = New valrevexLabel
        Me.RcvByte3 = New valrevexLabel
        Me.Status3 = New valrevexLabel
        Me.Vt3 = New valrevexLabel
        Me.FCnt2 = New valrevexLabel
        Me.LCnt2 = New valrevexLabel
        Me.FBer2 = New valrevexLabel
        Me.LBer2 = New valrevexLabel
        Me.RcvByte2 = New valrevexLabel
        Me.Status2 = New valrevexLabel
        Me.Vt2 = New valrevexLabel
        Me.FCnt1 = New valrevexLabel
        Me.LCnt1 = New valrevexLabel
        Me.FBer1 = New valrevexLabel
        Me.LBer1 = New valrevexLabel
        Me.RcvByte1 = New valrevexLabel
        Me.Status1 = New valrevexLabel
        Me.Vt1 = New valrevexLabel
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lblFCnt = New valrevexHeader
        Me.lblLCnt = New valrevexHeader
        Me.lblFBer = New valrevexHeader
        Me.lblLBer = New valrevexHeader
        Me.lblRTest = New valrevexHeader
        Me.lblXTest = New valrevexHeader
        Me.lblJvtStatus = New valrevexHeader
        Me.lblJvtVt = New valrevexHeader
        Me.lblThresh = New valrevexHeader
        Me.TabEther = New System.Windows.Forms.TabPage
        Me.grbFrameCount = New System.Windows.Forms.GroupBox
        Me.clrCounts = New valrevexCheckBox
        Me.lblMacOv = New valrevexHeader
        Me.lblBypassOv = New valrevexHeader
        Me.lblCrc8Es = New valrevexHeader
        Me.lblJifRcvOvSec = New valrevexHeader
        Me.Lan2Jif = New valrevexLabel
        Me.lblLan2Jif = New valrevexHeader
        Me.Jif2Lan = New valrevexLabel
        Me.MacOv = New valrevexLabel
        Me.BypassOv = New valrevexLabel
        Me.lblJif2Lan = New valrevexHeader
        Me.Bypass = New valrevexLabel
        Me.lblBypass = New valrevexHeader
        Me.InputBad = New valrevexLabel
        Me.lblInputBad = New valrevexHeader
        Me.InFromLanOv = New valrevexLabel
        Me.InFromLan = New valrevexLabel
        Me.Out2LanOv = New valrevexLabel
        Me.lblInFromLanOv = New valrevexHeader
        Me.lblInFromLan = New valrevexHeader
        Me.lblOut2LanOv = New valrevexHeader
        Me.Out2Lan = New valrevexLabel
        Me.lblOut2Lan = New valrevexHeader
        Me.Crc8Es = New valrevexLabel
        Me.JifRxOv = New valrevexLabel
        Me.JifRx = New valrevexLabel
        Me.lblJifRcv = New valrevexHeader
        Me.JifTx = New valrevexLabel
        Me.lblJifTx = New valrevexHeader
        Me.grbEtherAlarms = New System.Windows.Forms.GroupBox
        Me.LanUtilOut = New valrevexLabel
        Me.LanAlarm = New valrevexComboBox
        Me.lblLanAlarm = New valrevexHeader
        Me.FarId = New valrevexLabel
        Me.MaxHops = New valrevexLabel
        Me.lblMaxHops = New valrevexHeader
        Me.lblFarId = New valrevexHeader
        Me.lblCompStatus = New valrevexHeader
        Me.lblLocStatus = New valrevexHeader
        Me.lblLanOutUtil = New valrevexHeader
        Me.lblLanInUtil = New valrevexHeader
        Me.lblLanUtil = New valrevexHeader
        Me.LanUtilIn = New valrevexLabel
        Me.LanUtil = New valrevexLabel
        Me.LocStatus = New valrevexLabel
        Me.LocStatus1 = New valrevexLabel
        Me.CompStatus = New valrevexLabel
        Me.grbConfig = New System.Windows.Forms.GroupBox
        Me.StStatus = New valrevexLabel
        Me.lblStStatus = New valrevexHeader
        Me.SpTree = New valrevexComboBox
        Me.lblSpTree = New valrevexHeader
        Me.PortSel = New valrevexComboBox
        Me.grpType = New valrevexComboBox
        Me.PortInUse = New valrevexLabel
        Me.lblPortInUse = New valrevexHeader
        Me.lblPortSel = New valrevexHeader
        Me.lblGrpType = New valrevexHeader
        Me.TabJvtData = New System.Windows.Forms.TabPage
        Me.grbJvtSel = New System.Windows.Forms.GroupBox
        Me.Jvt7 = New System.Windows.Forms.RadioButton
        Me.Jvt6 = New System.Windows.Forms.RadioButton
        Me.Jvt5 = New System.Windows.Forms.RadioButton
        Me.Jvt4 = New System.Windows.Forms.RadioButton
        Me.Jvt3 = New System.Windows.Forms.RadioButton
        Me.Jvt2 = New System.Windows.Forms.RadioButton
        Me.Jvt1 = New System.Windows.Forms.RadioButton
        Me.pnlLegend = New System.Windows.Forms.Panel
        Me.lblV5 = New System.Windows.Forms.Label
        Me.lblV2 = New System.Windows.Forms.Label
        Me.lblV1 = New System.Windows.Forms.Label
        Me.grbJvtData = New System.Windows.Forms.GroupBox
        Me.jvtDataTable = New valrevexJvtData
        Me.lblNoAssigned = New System.Windows.Forms.Label
        Me.MainTabControl.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbMacTable.SuspendLayout()
        Me.grbMonitor.SuspendLayout()
        Me.grbSetup.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbJvt.SuspendLayout()
        Me.TabEther.SuspendLayout()
        Me.grbFrameCount.SuspendLayout()
        Me.grbEtherAlarms.SuspendLayout()
        Me.grbConfig.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbJvtSel.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(501, 24)
        Me.lblUnitName.Text = "ETHER-10 (86438-02)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 422)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabEther)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(501, 396)
        Me.MainTabControl.TabIndex = 19
        Me.MainTabControl.Visible = False
        '
        'TabJvtStatus
        '
        Me.TabJvtStatus.Controls.Add(Me.grbMacTable)
        Me.TabJvtStatus.Controls.Add(Me.grbMonitor)
        Me.TabJvtStatus.Controls.Add(Me.grbSetup)
        Me.TabJvtStatus.Controls.Add(Me.grbLocation)
        Me.TabJvtStatus.Controls.Add(Me.grbJvt)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtStatus.TabIndex = 0
        Me.TabJvtStatus.Text = "Main"
        Me.TabJvtStatus.ToolTipText = "Main Unit Information"
        '
        'grbMacTable
        '
        Me.grbMacTable.Controls.Add(Me.clrMacTbl)
        Me.grbMacTable.Controls.Add(Me.lblEntries)
        Me.grbMacTable.Controls.Add(Me.Entries)
        Me.grbMacTable.Controls.Add(Me.lblAgeingTime)
        Me.grbMacTable.Controls.Add(Me.AgingTime)
        Me.grbMacTable.Controls.Add(Me.Aging1)
        Me.grbMacTable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMacTable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMacTable.Location = New System.Drawing.Point(8, 220)
        Me.grbMacTable.Name = "grbMacTable"
        Me.grbMacTable.Size = New System.Drawing.Size(252, 60)
        Me.grbMacTable.TabIndex = 87
        Me.grbMacTable.TabStop = False
        Me.grbMacTable.Text = "MAC Address Table"
        '
        'clrMacTbl
        '
        Me.clrMacTbl.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrMacTbl.BackColor = System.Drawing.SystemColors.Control
        Me.clrMacTbl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrMacTbl.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrMacTbl.ForeColor = System.Drawing.Color.Black
        Me.clrMacTbl.Location = New System.Drawing.Point(143, 33)
        Me.clrMacTbl.Name = "clrMacTbl"
        Me.clrMacTbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrMacTbl.Size = New System.Drawing.Size(101, 21)
        Me.clrMacTbl.TabIndex = 92
        Me.clrMacTbl.Text = "Clear Entries"
        Me.clrMacTbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrMacTbl.valrevexDisableBackColor = False
        Me.clrMacTbl.valrevexDisableText = False
        Me.clrMacTbl.valrevexDpName = "rstMAC"
        Me.clrMacTbl.valrevexGrpIndex = 1
        Me.clrMacTbl.Visible = False
        '
        'lblEntries
        '
        Me.lblEntries.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntries.Location = New System.Drawing.Point(86, 14)
        Me.lblEntries.Name = "lblEntries"
        Me.lblEntries.Size = New System.Drawing.Size(50, 19)
        Me.lblEntries.TabIndex = 90
        Me.lblEntries.Text = "Entries"
        Me.lblEntries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEntries.valrevexDpName = "MAC Entries"
        Me.lblEntries.valrevexGrpIndex = 1
        '
        'Entries
        '
        Me.Entries.BackColor = System.Drawing.SystemColors.Control
        Me.Entries.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Entries.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Entries.ForeColor = System.Drawing.Color.Black
        Me.Entries.FormatToType = valrevexLabel.FormatType.Int
        Me.Entries.Location = New System.Drawing.Point(86, 33)
        Me.Entries.Name = "Entries"
        Me.Entries.Size = New System.Drawing.Size(50, 21)
        Me.Entries.TabIndex = 91
        Me.Entries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Entries.valrevexDisableBackColor = False
        Me.Entries.valrevexDisableText = False
        Me.Entries.valrevexDpName = "MAC Entries"
        Me.Entries.valrevexGrpIndex = 1
        '
        'lblAgeingTime
        '
        Me.lblAgeingTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeingTime.Location = New System.Drawing.Point(8, 14)
        Me.lblAgeingTime.Name = "lblAgeingTime"
        Me.lblAgeingTime.Size = New System.Drawing.Size(72, 19)
        Me.lblAgeingTime.TabIndex = 88
        Me.lblAgeingTime.Text = "Aging Time"
        Me.lblAgeingTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAgeingTime.valrevexDpName = "MACAging Time"
        Me.lblAgeingTime.valrevexGrpIndex = 1
        '
        'AgingTime
        '
        Me.AgingTime.BackColor = System.Drawing.SystemColors.Window
        Me.AgingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AgingTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgingTime.ForeColor = System.Drawing.Color.Black
        Me.AgingTime.FormatToType = valrevexComboBox.FormatType.None
        Me.AgingTime.ItemHeight = 13
        Me.AgingTime.Location = New System.Drawing.Point(8, 33)
        Me.AgingTime.MaxDropDownItems = 15
        Me.AgingTime.Name = "AgingTime"
        Me.AgingTime.Size = New System.Drawing.Size(72, 21)
        Me.AgingTime.TabIndex = 89
        Me.AgingTime.valrevexDisableText = False
        Me.AgingTime.valrevexDpAdditionalValue = "0"
        Me.AgingTime.valrevexDpMax = 0
        Me.AgingTime.valrevexDpMin = 0
        Me.AgingTime.valrevexDpName = "MACAging Time"
        Me.AgingTime.valrevexGrpIndex = 1
        '
        'Aging1
        '
        Me.Aging1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Aging1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Aging1.Location = New System.Drawing.Point(8, 33)
        Me.Aging1.Name = "Aging1"
        Me.Aging1.Size = New System.Drawing.Size(72, 21)
        Me.Aging1.TabIndex = 607
        Me.Aging1.Text = "24 min"
        Me.Aging1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Aging1.Visible = False
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbMonitor.Controls.Add(Me.UnitStatus)
        Me.grbMonitor.Controls.Add(Me.lblPdlBrd)
        Me.grbMonitor.Controls.Add(Me.Paddleboard)
        Me.grbMonitor.Controls.Add(Me.Temperature)
        Me.grbMonitor.Controls.Add(Me.lblTemperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMonitor.Location = New System.Drawing.Point(269, 280)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(216, 82)
        Me.grbMonitor.TabIndex = 105
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = "Unit Monitor"
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(80, 21)
        Me.lblUnitStatus.TabIndex = 106
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.Int
        Me.UnitStatus.Location = New System.Drawing.Point(88, 14)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(120, 21)
        Me.UnitStatus.TabIndex = 107
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblPdlBrd
        '
        Me.lblPdlBrd.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPdlBrd.Location = New System.Drawing.Point(8, 35)
        Me.lblPdlBrd.Name = "lblPdlBrd"
        Me.lblPdlBrd.Size = New System.Drawing.Size(80, 21)
        Me.lblPdlBrd.TabIndex = 108
        Me.lblPdlBrd.Text = "Paddleboard"
        Me.lblPdlBrd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPdlBrd.valrevexDpName = "Paddleboard"
        Me.lblPdlBrd.valrevexGrpIndex = 1
        '
        'Paddleboard
        '
        Me.Paddleboard.BackColor = System.Drawing.SystemColors.Control
        Me.Paddleboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Paddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paddleboard.ForeColor = System.Drawing.Color.Black
        Me.Paddleboard.FormatToType = valrevexLabel.FormatType.Int
        Me.Paddleboard.Location = New System.Drawing.Point(88, 35)
        Me.Paddleboard.Name = "Paddleboard"
        Me.Paddleboard.Size = New System.Drawing.Size(120, 21)
        Me.Paddleboard.TabIndex = 109
        Me.Paddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Paddleboard.valrevexDisableBackColor = False
        Me.Paddleboard.valrevexDisableText = False
        Me.Paddleboard.valrevexDpName = "Paddleboard"
        Me.Paddleboard.valrevexGrpIndex = 1
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = valrevexLabel.FormatType.Int
        Me.Temperature.Location = New System.Drawing.Point(88, 56)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(120, 21)
        Me.Temperature.TabIndex = 111
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 56)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(80, 21)
        Me.lblTemperature.TabIndex = 110
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
        '
        'grbSetup
        '
        Me.grbSetup.Controls.Add(Me.SiteId)
        Me.grbSetup.Controls.Add(Me.LanID)
        Me.grbSetup.Controls.Add(Me.lblLanId)
        Me.grbSetup.Controls.Add(Me.lblSiteId)
        Me.grbSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetup.Location = New System.Drawing.Point(8, 280)
        Me.grbSetup.Name = "grbSetup"
        Me.grbSetup.Size = New System.Drawing.Size(252, 41)
        Me.grbSetup.TabIndex = 93
        Me.grbSetup.TabStop = False
        Me.grbSetup.Text = "Unit Setup"
        '
        'SiteId
        '
        Me.SiteId.BackColor = System.Drawing.SystemColors.Window
        Me.SiteId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SiteId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiteId.ForeColor = System.Drawing.Color.Black
        Me.SiteId.FormatToType = valrevexComboBox.FormatType.None
        Me.SiteId.ItemHeight = 13
        Me.SiteId.Location = New System.Drawing.Point(52, 14)
        Me.SiteId.MaxDropDownItems = 15
        Me.SiteId.Name = "SiteId"
        Me.SiteId.Size = New System.Drawing.Size(50, 21)
        Me.SiteId.TabIndex = 95
        Me.SiteId.valrevexDisableText = False
        Me.SiteId.valrevexDpAdditionalValue = "-"
        Me.SiteId.valrevexDpFillType = 1
        Me.SiteId.valrevexDpMax = 230
        Me.SiteId.valrevexDpMin = 1
        Me.SiteId.valrevexDpName = "SiteId"
        Me.SiteId.valrevexGrpIndex = 1
        '
        'LanID
        '
        Me.LanID.BackColor = System.Drawing.SystemColors.Window
        Me.LanID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanID.ForeColor = System.Drawing.Color.Black
        Me.LanID.FormatToType = valrevexComboBox.FormatType.None
        Me.LanID.ItemHeight = 13
        Me.LanID.Location = New System.Drawing.Point(180, 14)
        Me.LanID.MaxDropDownItems = 15
        Me.LanID.Name = "LanID"
        Me.LanID.Size = New System.Drawing.Size(50, 21)
        Me.LanID.TabIndex = 97
        Me.LanID.valrevexDisableText = False
        Me.LanID.valrevexDpAdditionalValue = "-"
        Me.LanID.valrevexDpFillType = 1
        Me.LanID.valrevexDpMax = 15
        Me.LanID.valrevexDpMin = 1
        Me.LanID.valrevexDpName = "LanId"
        Me.LanID.valrevexGrpIndex = 1
        '
        'lblLanId
        '
        Me.lblLanId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanId.Location = New System.Drawing.Point(132, 14)
        Me.lblLanId.Name = "lblLanId"
        Me.lblLanId.Size = New System.Drawing.Size(48, 21)
        Me.lblLanId.TabIndex = 96
        Me.lblLanId.Text = "LAN ID"
        Me.lblLanId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanId.valrevexDpName = "LanId"
        Me.lblLanId.valrevexGrpIndex = 1
        '
        'lblSiteId
        '
        Me.lblSiteId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSiteId.Location = New System.Drawing.Point(8, 14)
        Me.lblSiteId.Name = "lblSiteId"
        Me.lblSiteId.Size = New System.Drawing.Size(44, 21)
        Me.lblSiteId.TabIndex = 94
        Me.lblSiteId.Text = "Site ID"
        Me.lblSiteId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSiteId.valrevexDpName = "SiteId"
        Me.lblSiteId.valrevexGrpIndex = 1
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
        Me.grbLocation.Location = New System.Drawing.Point(8, 321)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(252, 41)
        Me.grbLocation.TabIndex = 98
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(172, 14)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot.TabIndex = 103
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(90, 14)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(32, 21)
        Me.lblShelf.TabIndex = 101
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(8, 14)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(32, 21)
        Me.lblRack.TabIndex = 99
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
        Me.Slot.Location = New System.Drawing.Point(204, 14)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 104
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
        Me.Shelf.Location = New System.Drawing.Point(122, 14)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 102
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
        Me.Rack.Location = New System.Drawing.Point(40, 14)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 100
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'grbJvt
        '
        Me.grbJvt.Controls.Add(Me.lblJvtSlot)
        Me.grbJvt.Controls.Add(Me.JvtSlot7)
        Me.grbJvt.Controls.Add(Me.JvtSlot6)
        Me.grbJvt.Controls.Add(Me.JvtSlot5)
        Me.grbJvt.Controls.Add(Me.JvtSlot4)
        Me.grbJvt.Controls.Add(Me.JvtSlot3)
        Me.grbJvt.Controls.Add(Me.JvtSlot2)
        Me.grbJvt.Controls.Add(Me.JvtSlot1)
        Me.grbJvt.Controls.Add(Me.lblS7)
        Me.grbJvt.Controls.Add(Me.lblS6)
        Me.grbJvt.Controls.Add(Me.lblS5)
        Me.grbJvt.Controls.Add(Me.lblS4)
        Me.grbJvt.Controls.Add(Me.lblS3)
        Me.grbJvt.Controls.Add(Me.lblS2)
        Me.grbJvt.Controls.Add(Me.lblS1)
        Me.grbJvt.Controls.Add(Me.rstBerAll)
        Me.grbJvt.Controls.Add(Me.XmtTest7)
        Me.grbJvt.Controls.Add(Me.XmtTest6)
        Me.grbJvt.Controls.Add(Me.XmtTest5)
        Me.grbJvt.Controls.Add(Me.XmtTest4)
        Me.grbJvt.Controls.Add(Me.XmtTest3)
        Me.grbJvt.Controls.Add(Me.XmtTest2)
        Me.grbJvt.Controls.Add(Me.XmtTest1)
        Me.grbJvt.Controls.Add(Me.Thresh)
        Me.grbJvt.Controls.Add(Me.FCnt7)
        Me.grbJvt.Controls.Add(Me.LCnt7)
        Me.grbJvt.Controls.Add(Me.FBer7)
        Me.grbJvt.Controls.Add(Me.LBer7)
        Me.grbJvt.Controls.Add(Me.RcvByte7)
        Me.grbJvt.Controls.Add(Me.Status7)
        Me.grbJvt.Controls.Add(Me.Vt7)
        Me.grbJvt.Controls.Add(Me.FCnt6)
        Me.grbJvt.Controls.Add(Me.LCnt6)
        Me.grbJvt.Controls.Add(Me.FBer6)
        Me.grbJvt.Controls.Add(Me.LBer6)
        Me.grbJvt.Controls.Add(Me.RcvByte6)
        Me.grbJvt.Controls.Add(Me.Status6)
        Me.grbJvt.Controls.Add(Me.Vt6)
        Me.grbJvt.Controls.Add(Me.FCnt5)
        Me.grbJvt.Controls.Add(Me.LCnt5)
        Me.grbJvt.Controls.Add(Me.FBer5)
        Me.grbJvt.Controls.Add(Me.LBer5)
        Me.grbJvt.Controls.Add(Me.RcvByte5)
        Me.grbJvt.Controls.Add(Me.Status5)
        Me.grbJvt.Controls.Add(Me.Vt5)
        Me.grbJvt.Controls.Add(Me.FCnt4)
        Me.grbJvt.Controls.Add(Me.LCnt4)
        Me.grbJvt.Controls.Add(Me.FBer4)
        Me.grbJvt.Controls.Add(Me.LBer4)
        Me.grbJvt.Controls.Add(Me.RcvByte4)
        Me.grbJvt.Controls.Add(Me.Status4)
        Me.grbJvt.Controls.Add(Me.Vt4)
        Me.grbJvt.Controls.Add(Me.FCnt3)
        Me.grbJvt.Controls.Add(Me.LCnt3)
        Me.grbJvt.Controls.Add(Me.FBer3)
        Me.grbJvt.Controls.Add(Me.LBer3)
        Me.grbJvt.Controls.Add(Me.RcvByte3)
        Me.grbJvt.Controls.Add(Me.Status3)
        Me.grbJvt.Controls.Add(Me.Vt3)
        Me.grbJvt.Controls.Add(Me.FCnt2)
        Me.grbJvt.Controls.Add(Me.LCnt2)
        Me.grbJvt.Controls.Add(Me.FBer2)
        Me.grbJvt.Controls.Add(Me.LBer2)
        Me.grbJvt.Controls.Add(Me.RcvByte2)
        Me.grbJvt.Controls.Add(Me.Status2)
        Me.grbJvt.Controls.Add(Me.Vt2)
        Me.grbJvt.Controls.Add(Me.FCnt1)
        Me.grbJvt.Controls.Add(Me.LCnt1)
        Me.grbJvt.Controls.Add(Me.FBer1)
        Me.grbJvt.Controls.Add(Me.LBer1)
        Me.grbJvt.Controls.Add(Me.RcvByte1)
        Me.grbJvt.Controls.Add(Me.Status1)
        Me.grbJvt.Controls.Add(Me.Vt1)
        Me.grbJvt.Controls.Add(Me.lbl3)
        Me.grbJvt.Controls.Add(Me.lbl2)
        Me.grbJvt.Controls.Add(Me.lbl1)
        Me.grbJvt.Controls.Add(Me.lblFCnt)
        Me.grbJvt.Controls.Add(Me.lblLCnt)
        Me.grbJvt.Controls.Add(Me.lblFBer)
        Me.grbJvt.Controls.Add(Me.lblLBer)
        Me.grbJvt.Controls.Add(Me.lblRTest)
        Me.grbJvt.Controls.Add(Me.lblXTest)
        Me.grbJvt.Controls.Add(Me.lblJvtStatus)
        Me.grbJvt.Controls.Add(Me.lblJvtVt)
        Me.grbJvt.Controls.Add(Me.lblThresh)
        Me.grbJvt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvt.Location = New System.Drawing.Point(8, 0)
        Me.grbJvt.Name = "grbJvt"
        Me.grbJvt.Size = New System.Drawing.Size(475, 220)
        Me.grbJvt.TabIndex = 1
        Me.grbJvt.TabStop = False
        Me.grbJvt.Text = "Setup"
        '
        'lblJvtSlot
        '
        Me.lblJvtSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtSlot.Location = New System.Drawing.Point(4, 26)
        Me.lblJvtSlot.Name = "lblJvtSlot"
        Me.lblJvtSlot.Size = New System.Drawing.Size(66, 16)
        Me.lblJvtSlot.TabIndex = 2
        Me.lblJvtSlot.Text = "Slot Assign"
        Me.lblJvtSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblJvtSlot.valrevexDpName = "JvtSlotAssigned"
        Me.lblJvtSlot.valrevexGrpIndex = 1
        '
        'JvtSlot7
        '
        Me.JvtSlot7.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot7.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot7.Location = New System.Drawing.Point(40, 172)
        Me.JvtSlot7.Name = "JvtSlot7"
        Me.JvtSlot7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot7.Size = New System.Drawing.Size(15, 12)
        Me.JvtSlot7.TabIndex = 75
        Me.JvtSlot7.valrevexDisableBackColor = False
        Me.JvtSlot7.valrevexDisableText = False
        Me.JvtSlot7.valrevexDpArrayIndex = 6
        Me.JvtSlot7.valrevexDpName = "JvtSlotAssigned"
        Me.JvtSlot7.valrevexGrpIndex = 1
        '
        'JvtSlot6
        '
        Me.JvtSlot6.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot6.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot6.Location = New System.Drawing.Point(40, 151)
        Me.JvtSlot6.Name = "JvtSlot6"
        Me.JvtSlot6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot6.Size = New System.Drawing.Size(15, 12)
        Me.JvtSlot6.TabIndex = 65
        Me.JvtSlot6.valrevexDisableBackColor = False
        Me.JvtSlot6.valrevexDisableText = False
        Me.JvtSlot6.valrevexDpArrayIndex = 5
        Me.JvtSlot6.valrevexDpName = "JvtSlotAssigned"
        Me.JvtSlot6.valrevexGrpIndex = 1
        '
        'JvtSlot5
        '
        Me.JvtSlot5.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot5.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot5.Location = New System.Drawing.Point(40, 130)
        Me.JvtSlot5.Name = "JvtSlot5"
        Me.JvtSlot5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot5.Size = New System.Drawing.Size(15, 12)
        Me.JvtSlot5.TabIndex = 55
        Me.JvtSlot5.valrevexDisableBackColor = False
        Me.JvtSlot5.valrevexDisableText = False
        Me.JvtSlot5.valrevexDpArrayIndex = 4
        Me.JvtSlot5.valrevexDpName = "JvtSlotAssigned"
        Me.JvtSlot5.valrevexGrpIndex = 1
        '
        'JvtSlot4
        '
        Me.JvtSlot4.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot4.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot4.Location = New System.Drawing.Point(40, 109)
        Me.JvtSlot4.Name = "JvtSlot4"
        Me.JvtSlot4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot4.Size = New System.Drawing.Size(15, 12)
        Me.JvtSlot4.TabIndex = 45
        Me.JvtSlot4.valrevexDisableBackColor = False
        Me.JvtSlot4.valrevexDisableText = False
        Me.JvtSlot4.valrevexDpArrayIndex = 3
        Me.JvtSlot4.valrevexDpName = "JvtSlotAssigned"
        Me.JvtSlot4.valrevexGrpIndex = 1
        '
        'JvtSlot3
        '
        Me.JvtSlot3.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot3.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot3.Location = New System.Drawing.Point(40, 88)
        Me.JvtSlot3.Name = "JvtSlot3"
        Me.JvtSlot3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot3.Size = New System.Drawing.Size(15, 12)
        Me.JvtSlot3.TabIndex = 35
        Me.JvtSlot3.valrevexDisableBackColor = False
        Me.JvtSlot3.valrevexDisableText = False
        Me.JvtSlot3.valrevexDpArrayIndex = 2
        Me.JvtSlot3.valrevexDpName = "JvtSlotAssigned"
        Me.JvtSlot3.valrevexGrpIndex = 1
        '
        'JvtSlot2
        '
        Me.JvtSlot2.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot2.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot2.Location = New System.Drawing.Point(40, 67)
        Me.JvtSlot2.Name = "JvtSlot2"
        Me.JvtSlot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot2.Size = New System.Drawing.Size(15, 12)
        Me.JvtSlot2.TabIndex = 25
        Me.JvtSlot2.valrevexDisableBackColor = False
        Me.JvtSlot2.valrevexDisableText = False
        Me.JvtSlot2.valrevexDpArrayIndex = 1
        Me.JvtSlot2.valrevexDpName = "JvtSlotAssigned"
        Me.JvtSlot2.valrevexGrpIndex = 1
        '
        'JvtSlot1
        '
        Me.JvtSlot1.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot1.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot1.Location = New System.Drawing.Point(40, 46)
        Me.JvtSlot1.Name = "JvtSlot1"
        Me.JvtSlot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot1.Size = New System.Drawing.Size(15, 12)
        Me.JvtSlot1.TabIndex = 15
        Me.JvtSlot1.valrevexDisableBackColor = False
        Me.JvtSlot1.valrevexDisableText = False
        Me.JvtSlot1.valrevexDpName = "JvtSlotAssigned"
        Me.JvtSlot1.valrevexGrpIndex = 1
        '
        'lblS7
        '
        Me.lblS7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS7.Location = New System.Drawing.Point(4, 168)
        Me.lblS7.Name = "lblS7"
        Me.lblS7.Size = New System.Drawing.Size(30, 21)
        Me.lblS7.TabIndex = 74
        Me.lblS7.Text = "7"
        Me.lblS7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS6
        '
        Me.lblS6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS6.Location = New System.Drawing.Point(4, 147)
        Me.lblS6.Name = "lblS6"
        Me.lblS6.Size = New System.Drawing.Size(30, 21)
        Me.lblS6.TabIndex = 64
        Me.lblS6.Text = "6"
        Me.lblS6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS5
        '
        Me.lblS5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS5.Location = New System.Drawing.Point(4, 126)
        Me.lblS5.Name = "lblS5"
        Me.lblS5.Size = New System.Drawing.Size(30, 21)
        Me.lblS5.TabIndex = 54
        Me.lblS5.Text = "5"
        Me.lblS5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS4
        '
        Me.lblS4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS4.Location = New System.Drawing.Point(4, 105)
        Me.lblS4.Name = "lblS4"
        Me.lblS4.Size = New System.Drawing.Size(30, 21)
        Me.lblS4.TabIndex = 44
        Me.lblS4.Text = "4"
        Me.lblS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS3
        '
        Me.lblS3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS3.Location = New System.Drawing.Point(4, 84)
        Me.lblS3.Name = "lblS3"
        Me.lblS3.Size = New System.Drawing.Size(30, 21)
        Me.lblS3.TabIndex = 34
        Me.lblS3.Text = "3"
        Me.lblS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS2
        '
        Me.lblS2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS2.Location = New System.Drawing.Point(4, 63)
        Me.lblS2.Name = "lblS2"
        Me.lblS2.Size = New System.Drawing.Size(30, 21)
        Me.lblS2.TabIndex = 24
        Me.lblS2.Text = "2"
        Me.lblS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS1
        '
        Me.lblS1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS1.Location = New System.Drawing.Point(4, 42)
        Me.lblS1.Name = "lblS1"
        Me.lblS1.Size = New System.Drawing.Size(30, 21)
        Me.lblS1.TabIndex = 14
        Me.lblS1.Text = "1"
        Me.lblS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rstBerAll
        '
        Me.rstBerAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.rstBerAll.BackColor = System.Drawing.SystemColors.Control
        Me.rstBerAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
