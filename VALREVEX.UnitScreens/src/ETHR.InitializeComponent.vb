Partial Class ETHR
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.TabJvtStatus = New System.Windows.Forms.TabPage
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
        Me.JvtSlot6 = New valrevexCheckBox
        Me.JvtSlot5 = New valrevexCheckBox
        Me.JvtSlot4 = New valrevexCheckBox
        Me.JvtSlot7 = New valrevexCheckBox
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
        Me.lblThresh = New valrevexHeader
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
        Me.lblJvtSlot = New valrevexHeader
        Me.grbMonitor = New System.Windows.Forms.GroupBox
        Me.lblTemperature = New valrevexHeader
        Me.ValrevexLabel1 = New valrevexLabel
        Me.Temperature = New valrevexLabel
        Me.lblUnitStatus = New valrevexHeader
        Me.TabEther = New System.Windows.Forms.TabPage
        Me.grbFrameCount = New System.Windows.Forms.GroupBox
        Me.lblJifRcvOvSec = New valrevexHeader
        Me.lbljrov = New System.Windows.Forms.Label
        Me.lblbl2j = New System.Windows.Forms.Label
        Me.lblbj2l = New System.Windows.Forms.Label
        Me.lblmacaddrov = New System.Windows.Forms.Label
        Me.lbltxbypov = New System.Windows.Forms.Label
        Me.lbltxbypass = New System.Windows.Forms.Label
        Me.lblipbad = New System.Windows.Forms.Label
        Me.lblcrc8 = New System.Windows.Forms.Label
        Me.lblipov = New System.Windows.Forms.Label
        Me.lbliplan = New System.Windows.Forms.Label
        Me.lblopov = New System.Windows.Forms.Label
        Me.lbloplan = New System.Windows.Forms.Label
        Me.lbljrx = New System.Windows.Forms.Label
        Me.lblMacOv = New valrevexHeader
        Me.lblBypassOv = New valrevexHeader
        Me.lblCrc8Es = New valrevexHeader
        Me.lbljtx = New System.Windows.Forms.Label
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
        Me.Relative = New System.Windows.Forms.CheckBox
        Me.grbEtherAlarms = New System.Windows.Forms.GroupBox
        Me.LanUtil = New valrevexLabel
        Me.lblLanUtil = New valrevexHeader
        Me.MaxHops = New valrevexLabel
        Me.lblMaxHops = New valrevexHeader
        Me.FarId = New valrevexLabel
        Me.lblFarId = New valrevexHeader
        Me.BrdgStatus = New valrevexLabel
        Me.lblBrdgStatus = New valrevexHeader
        Me.IdleProbe = New valrevexComboBox
        Me.lblIdleProbe = New valrevexHeader
        Me.CompLinkALm = New valrevexLabel
        Me.lblCompLinkAlm = New valrevexHeader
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
        Me.grbSetup.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbJvt.SuspendLayout()
        Me.grbMonitor.SuspendLayout()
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
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 422)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(517, 47)
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "JIF-Ether/Ether (86438-XX)"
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
        Me.TabJvtStatus.Controls.Add(Me.grbSetup)
        Me.TabJvtStatus.Controls.Add(Me.grbLocation)
        Me.TabJvtStatus.Controls.Add(Me.grbJvt)
        Me.TabJvtStatus.Controls.Add(Me.grbMonitor)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtStatus.TabIndex = 0
        Me.TabJvtStatus.Text = "Main"
        Me.TabJvtStatus.ToolTipText = "Main Unit Information"
        '
        'grbSetup
        '
        Me.grbSetup.Controls.Add(Me.SiteId)
        Me.grbSetup.Controls.Add(Me.LanID)
        Me.grbSetup.Controls.Add(Me.lblLanId)
        Me.grbSetup.Controls.Add(Me.lblSiteId)
        Me.grbSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetup.Location = New System.Drawing.Point(6, 222)
        Me.grbSetup.Name = "grbSetup"
        Me.grbSetup.Size = New System.Drawing.Size(250, 43)
        Me.grbSetup.TabIndex = 87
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
        Me.SiteId.Location = New System.Drawing.Point(52, 16)
        Me.SiteId.MaxDropDownItems = 18
        Me.SiteId.Name = "SiteId"
        Me.SiteId.Size = New System.Drawing.Size(55, 21)
        Me.SiteId.TabIndex = 89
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
        Me.LanID.Location = New System.Drawing.Point(188, 16)
        Me.LanID.MaxDropDownItems = 18
        Me.LanID.Name = "LanID"
        Me.LanID.Size = New System.Drawing.Size(55, 21)
        Me.LanID.TabIndex = 91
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
        Me.lblLanId.Location = New System.Drawing.Point(140, 16)
        Me.lblLanId.Name = "lblLanId"
        Me.lblLanId.Size = New System.Drawing.Size(48, 21)
        Me.lblLanId.TabIndex = 90
        Me.lblLanId.Text = "LAN ID"
        Me.lblLanId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanId.valrevexDpName = "LanId"
        Me.lblLanId.valrevexGrpIndex = 1
        '
        'lblSiteId
        '
        Me.lblSiteId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSiteId.Location = New System.Drawing.Point(8, 16)
        Me.lblSiteId.Name = "lblSiteId"
        Me.lblSiteId.Size = New System.Drawing.Size(44, 21)
        Me.lblSiteId.TabIndex = 88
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
        Me.grbLocation.Location = New System.Drawing.Point(6, 270)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(250, 43)
        Me.grbLocation.TabIndex = 92
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(170, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot.TabIndex = 97
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(90, 16)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(32, 21)
        Me.lblShelf.TabIndex = 95
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(8, 16)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(32, 21)
        Me.lblRack.TabIndex = 93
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
        Me.Slot.Location = New System.Drawing.Point(202, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 98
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
        Me.Shelf.Location = New System.Drawing.Point(122, 16)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 96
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
        Me.Rack.Location = New System.Drawing.Point(40, 16)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 94
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'grbJvt
        '
        Me.grbJvt.Controls.Add(Me.JvtSlot6)
        Me.grbJvt.Controls.Add(Me.JvtSlot5)
        Me.grbJvt.Controls.Add(Me.JvtSlot4)
        Me.grbJvt.Controls.Add(Me.JvtSlot7)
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
        Me.grbJvt.Controls.Add(Me.lblThresh)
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
        Me.grbJvt.Controls.Add(Me.lblJvtSlot)
        Me.grbJvt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvt.Location = New System.Drawing.Point(6, 0)
        Me.grbJvt.Name = "grbJvt"
        Me.grbJvt.Size = New System.Drawing.Size(481, 219)
        Me.grbJvt.TabIndex = 1
        Me.grbJvt.TabStop = False
        Me.grbJvt.Text = "Setup"
        '
        'JvtSlot6
        '
        Me.JvtSlot6.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot6.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot6.Location = New System.Drawing.Point(44, 149)
        Me.JvtSlot6.Name = "JvtSlot6"
        Me.JvtSlot6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot6.Size = New System.Drawing.Size(16, 16)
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
        Me.JvtSlot5.Location = New System.Drawing.Point(44, 128)
        Me.JvtSlot5.Name = "JvtSlot5"
        Me.JvtSlot5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot5.Size = New System.Drawing.Size(16, 16)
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
        Me.JvtSlot4.Location = New System.Drawing.Point(44, 107)
        Me.JvtSlot4.Name = "JvtSlot4"
        Me.JvtSlot4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot4.Size = New System.Drawing.Size(16, 16)
        Me.JvtSlot4.TabIndex = 45
        Me.JvtSlot4.valrevexDisableBackColor = False
        Me.JvtSlot4.valrevexDisableText = False
        Me.JvtSlot4.valrevexDpArrayIndex = 3
        Me.JvtSlot4.valrevexDpName = "JvtSlotAssigned"
        Me.JvtSlot4.valrevexGrpIndex = 1
        '
        'JvtSlot7
        '
        Me.JvtSlot7.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot7.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot7.Location = New System.Drawing.Point(44, 170)
        Me.JvtSlot7.Name = "JvtSlot7"
        Me.JvtSlot7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot7.Size = New System.Drawing.Size(16, 16)
        Me.JvtSlot7.TabIndex = 75
        Me.JvtSlot7.valrevexDisableBackColor = False
        Me.JvtSlot7.valrevexDisableText = False
        Me.JvtSlot7.valrevexDpArrayIndex = 6
        Me.JvtSlot7.valrevexDpName = "JvtSlotAssigned"
        Me.JvtSlot7.valrevexGrpIndex = 1
        '
        'JvtSlot3
        '
        Me.JvtSlot3.BackColor = System.Drawing.SystemColors.Window
        Me.JvtSlot3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot3.ForeColor = System.Drawing.Color.Black
        Me.JvtSlot3.Location = New System.Drawing.Point(44, 86)
        Me.JvtSlot3.Name = "JvtSlot3"
        Me.JvtSlot3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot3.Size = New System.Drawing.Size(16, 16)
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
        Me.JvtSlot2.Location = New System.Drawing.Point(44, 65)
        Me.JvtSlot2.Name = "JvtSlot2"
        Me.JvtSlot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot2.Size = New System.Drawing.Size(16, 16)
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
        Me.JvtSlot1.Location = New System.Drawing.Point(44, 44)
        Me.JvtSlot1.Name = "JvtSlot1"
        Me.JvtSlot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JvtSlot1.Size = New System.Drawing.Size(16, 16)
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
        Me.rstBerAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rstBerAll.ForeColor = System.Drawing.Color.Black
        Me.rstBerAll.Location = New System.Drawing.Point(355, 193)
        Me.rstBerAll.Name = "rstBerAll"
        Me.rstBerAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rstBerAll.Size = New System.Drawing.Size(100, 21)
        Me.rstBerAll.TabIndex = 86
        Me.rstBerAll.Text = "Clear CV Counts"
        Me.rstBerAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rstBerAll.valrevexDisableBackColor = False
        Me.rstBerAll.valrevexDisableText = False
        Me.rstBerAll.valrevexDpName = "rstBip2All"
        Me.rstBerAll.valrevexGrpIndex = 1
        Me.rstBerAll.Visible = True
        '
        'XmtTest7
        '
        Me.XmtTest7.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest7.ForeColor = System.Drawing.Color.Black
        Me.XmtTest7.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest7.ItemHeight = 13
        Me.XmtTest7.Location = New System.Drawing.Point(180, 168)
        Me.XmtTest7.MaxDropDownItems = 15
        Me.XmtTest7.Name = "XmtTest7"
        Me.XmtTest7.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest7.TabIndex = 78
        Me.XmtTest7.valrevexDisableText = False
        Me.XmtTest7.valrevexDpAdditionalValue = ""
        Me.XmtTest7.valrevexDpMax = 7
        Me.XmtTest7.valrevexDpMin = 1
        Me.XmtTest7.valrevexDpName = "JvtXmtTest7"
        Me.XmtTest7.valrevexGrpIndex = 1
        '
        'XmtTest6
        '
        Me.XmtTest6.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest6.ForeColor = System.Drawing.Color.Black
        Me.XmtTest6.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest6.ItemHeight = 13
        Me.XmtTest6.Location = New System.Drawing.Point(180, 147)
        Me.XmtTest6.MaxDropDownItems = 15
        Me.XmtTest6.Name = "XmtTest6"
        Me.XmtTest6.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest6.TabIndex = 68
        Me.XmtTest6.valrevexDisableText = False
        Me.XmtTest6.valrevexDpAdditionalValue = ""
        Me.XmtTest6.valrevexDpMax = 7
        Me.XmtTest6.valrevexDpMin = 1
        Me.XmtTest6.valrevexDpName = "JvtXmtTest6"
        Me.XmtTest6.valrevexGrpIndex = 1
        '
        'XmtTest5
        '
        Me.XmtTest5.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest5.ForeColor = System.Drawing.Color.Black
        Me.XmtTest5.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest5.ItemHeight = 13
        Me.XmtTest5.Location = New System.Drawing.Point(180, 126)
        Me.XmtTest5.MaxDropDownItems = 15
        Me.XmtTest5.Name = "XmtTest5"
        Me.XmtTest5.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest5.TabIndex = 58
        Me.XmtTest5.valrevexDisableText = False
        Me.XmtTest5.valrevexDpAdditionalValue = ""
        Me.XmtTest5.valrevexDpMax = 7
        Me.XmtTest5.valrevexDpMin = 1
        Me.XmtTest5.valrevexDpName = "JvtXmtTest5"
        Me.XmtTest5.valrevexGrpIndex = 1
        '
        'XmtTest4
        '
        Me.XmtTest4.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest4.ForeColor = System.Drawing.Color.Black
        Me.XmtTest4.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest4.ItemHeight = 13
        Me.XmtTest4.Location = New System.Drawing.Point(180, 105)
        Me.XmtTest4.MaxDropDownItems = 15
        Me.XmtTest4.Name = "XmtTest4"
        Me.XmtTest4.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest4.TabIndex = 48
        Me.XmtTest4.valrevexDisableText = False
        Me.XmtTest4.valrevexDpAdditionalValue = ""
        Me.XmtTest4.valrevexDpMax = 7
        Me.XmtTest4.valrevexDpMin = 1
        Me.XmtTest4.valrevexDpName = "JvtXmtTest4"
        Me.XmtTest4.valrevexGrpIndex = 1
        '
        'XmtTest3
        '
        Me.XmtTest3.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest3.ForeColor = System.Drawing.Color.Black
        Me.XmtTest3.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest3.ItemHeight = 13
        Me.XmtTest3.Location = New System.Drawing.Point(180, 84)
        Me.XmtTest3.MaxDropDownItems = 15
        Me.XmtTest3.Name = "XmtTest3"
        Me.XmtTest3.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest3.TabIndex = 38
        Me.XmtTest3.valrevexDisableText = False
        Me.XmtTest3.valrevexDpAdditionalValue = ""
        Me.XmtTest3.valrevexDpMax = 7
        Me.XmtTest3.valrevexDpMin = 1
        Me.XmtTest3.valrevexDpName = "JvtXmtTest3"
        Me.XmtTest3.valrevexGrpIndex = 1
        '
        'XmtTest2
        '
        Me.XmtTest2.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest2.ForeColor = System.Drawing.Color.Black
        Me.XmtTest2.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest2.ItemHeight = 13
        Me.XmtTest2.Location = New System.Drawing.Point(180, 63)
        Me.XmtTest2.MaxDropDownItems = 15
        Me.XmtTest2.Name = "XmtTest2"
        Me.XmtTest2.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest2.TabIndex = 28
        Me.XmtTest2.valrevexDisableText = False
        Me.XmtTest2.valrevexDpAdditionalValue = ""
        Me.XmtTest2.valrevexDpMax = 7
        Me.XmtTest2.valrevexDpMin = 1
        Me.XmtTest2.valrevexDpName = "JvtXmtTest2"
        Me.XmtTest2.valrevexGrpIndex = 1
        '
        'XmtTest1
        '
        Me.XmtTest1.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest1.ForeColor = System.Drawing.Color.Black
        Me.XmtTest1.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest1.ItemHeight = 13
        Me.XmtTest1.Location = New System.Drawing.Point(180, 42)
        Me.XmtTest1.MaxDropDownItems = 15
        Me.XmtTest1.Name = "XmtTest1"
        Me.XmtTest1.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest1.TabIndex = 18
        Me.XmtTest1.valrevexDisableText = False
        Me.XmtTest1.valrevexDpAdditionalValue = ""
        Me.XmtTest1.valrevexDpMax = 7
        Me.XmtTest1.valrevexDpMin = 1
        Me.XmtTest1.valrevexDpName = "JvtXmtTest1"
        Me.XmtTest1.valrevexGrpIndex = 1
        '
        'lblThresh
        '
        Me.lblThresh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThresh.Location = New System.Drawing.Point(177, 198)
        Me.lblThresh.Name = "lblThresh"
        Me.lblThresh.Size = New System.Drawing.Size(80, 16)
        Me.lblThresh.TabIndex = 84
        Me.lblThresh.Text = "BER Alarm @"
        Me.lblThresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThresh.valrevexDpName = "Bip2Threshold"
        Me.lblThresh.valrevexGrpIndex = 1
        '
        'Thresh
        '
        Me.Thresh.BackColor = System.Drawing.SystemColors.Window
        Me.Thresh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Thresh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thresh.ForeColor = System.Drawing.Color.Black
        Me.Thresh.FormatToType = valrevexComboBox.FormatType.None
        Me.Thresh.ItemHeight = 13
        Me.Thresh.Location = New System.Drawing.Point(257, 193)
        Me.Thresh.MaxDropDownItems = 15
        Me.Thresh.Name = "Thresh"
        Me.Thresh.Size = New System.Drawing.Size(74, 21)
        Me.Thresh.TabIndex = 85
        Me.Thresh.valrevexDisableText = False
        Me.Thresh.valrevexDpAdditionalValue = ""
        Me.Thresh.valrevexDpMax = 7
        Me.Thresh.valrevexDpMin = 1
        Me.Thresh.valrevexDpName = "Bip2Threshold"
        Me.Thresh.valrevexGrpIndex = 1
        '
        'FCnt7
        '
        Me.FCnt7.BackColor = System.Drawing.SystemColors.Control
        Me.FCnt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FCnt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCnt7.ForeColor = System.Drawing.Color.Black
        Me.FCnt7.FormatToType = valrevexLabel.FormatType.None
        Me.FCnt7.Location = New System.Drawing.Point(409, 168)
        Me.FCnt7.Name = "FCnt7"
        Me.FCnt7.Size = New System.Drawing.Size(44, 21)
        Me.FCnt7.TabIndex = 83
        Me.FCnt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FCnt7.valrevexDisableBackColor = False
        Me.FCnt7.valrevexDisableText = False
        Me.FCnt7.valrevexDpArrayIndex = 6
        Me.FCnt7.valrevexDpName = "Bip2FebeCount"
        Me.FCnt7.valrevexGrpIndex = 1
        '
        'LCnt7
        '
        Me.LCnt7.BackColor = System.Drawing.SystemColors.Control
        Me.LCnt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCnt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCnt7.ForeColor = System.Drawing.Color.Black
        Me.LCnt7.FormatToType = valrevexLabel.FormatType.None
        Me.LCnt7.Location = New System.Drawing.Point(311, 168)
        Me.LCnt7.Name = "LCnt7"
        Me.LCnt7.Size = New System.Drawing.Size(44, 21)
        Me.LCnt7.TabIndex = 81
        Me.LCnt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCnt7.valrevexDisableBackColor = False
        Me.LCnt7.valrevexDisableText = False
        Me.LCnt7.valrevexDpArrayIndex = 6
        Me.LCnt7.valrevexDpName = "Bip2Count"
        Me.LCnt7.valrevexGrpIndex = 1
        '
        'FBer7
        '
        Me.FBer7.BackColor = System.Drawing.SystemColors.Control
        Me.FBer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FBer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBer7.ForeColor = System.Drawing.Color.Black
        Me.FBer7.FormatToType = valrevexLabel.FormatType.None
        Me.FBer7.Location = New System.Drawing.Point(355, 168)
        Me.FBer7.Name = "FBer7"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
