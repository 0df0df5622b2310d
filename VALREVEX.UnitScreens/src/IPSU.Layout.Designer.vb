' IPSU had fields and a Sub New that calls InitializeComponent, but no piece held it. This layout is
' its sibling IPSU2's (IPSU2.designer.vb and its parts 2-5), kept to the controls IPSU declares or its
' code uses, with the few IPSU has and IPSU2 lacks (Package, WebButton, AutoFreq) placed beside them.
Partial Class IPSU
    Inherits UnitBaseControl

    Friend WithEvents AckButton As ValrevexControls.valrevexCheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents JmuxLeft As ValrevexControls.valrevexCheckBox
    Friend WithEvents JmuxRight As ValrevexControls.valrevexCheckBox
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents OpticRate As ValrevexControls.valrevexComboBox
    Friend WithEvents OverheadAlloc As ValrevexControls.valrevexOverheadAlloc
    Friend WithEvents SUAlarm As ValrevexControls.valrevexLabel
    Friend WithEvents TabSetup As System.Windows.Forms.TabPage
    Friend WithEvents TabStatus As System.Windows.Forms.TabPage
    Friend WithEvents TabTbos As System.Windows.Forms.TabPage
    Friend WithEvents TbosNode13 As valrevexSpinBoxInt
    Friend WithEvents TbosNode14 As valrevexSpinBoxInt
    Friend WithEvents TbosNode15 As valrevexSpinBoxInt
    Friend WithEvents TbosNode16 As valrevexSpinBoxInt
    Friend WithEvents TbosRate As valrevexComboBox
    Friend WithEvents TbosRateR As valrevexLabel
    Friend WithEvents TbosRing13 As valrevexSpinBoxInt
    Friend WithEvents TbosRing14 As valrevexSpinBoxInt
    Friend WithEvents TbosRing15 As valrevexSpinBoxInt
    Friend WithEvents TbosRing16 As valrevexSpinBoxInt
    Friend WithEvents TbosStatusR As valrevexLabel
    Friend WithEvents grbIpsuInfo As System.Windows.Forms.GroupBox
    Friend WithEvents grbNetworkSetup As GroupBox
    Friend WithEvents grbSetupNode As System.Windows.Forms.GroupBox
    Friend WithEvents grbSetupOverhead As System.Windows.Forms.GroupBox
    Friend WithEvents grbSetupServiceUnit As System.Windows.Forms.GroupBox
    Friend WithEvents grbStatusNode As System.Windows.Forms.GroupBox
    Friend WithEvents grbStatusServiceUnit As System.Windows.Forms.GroupBox
    Friend WithEvents grbTbos As GroupBox
    Friend WithEvents lblElement1 As Label
    Friend WithEvents lblJIFAlarmStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblJmuxAlarmStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblOpticRate As ValrevexControls.valrevexHeader
    Friend WithEvents lblTbosRate As valrevexHeader
    Friend WithEvents lblTbosRateR As valrevexHeader
    Friend WithEvents tabNetSetup As TabPage
    Friend WithEvents tabTbosIn As System.Windows.Forms.TabControl
    Friend WithEvents tpNetworkElements As System.Windows.Forms.TabPage
    Friend WithEvents AutoFreq As valrevexCheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Package = New valrevexLabel()
        Me.lblPackage = New valrevexHeader()
        Me.WebButton = New System.Windows.Forms.Button()
        Me.AutoFreq = New valrevexCheckBox()
        Me.ValrevexCheckBox1 = New valrevexCheckBox()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabStatus = New System.Windows.Forms.TabPage()
        Me.grbIpsuInfo = New System.Windows.Forms.GroupBox()
        Me.LocalIP = New valrevexLabel()
        Me.lblLocalIP = New valrevexHeader()
        Me.grbStatusServiceUnit = New System.Windows.Forms.GroupBox()
        Me.AckButton = New valrevexCheckBox()
        Me.SUAlarm = New valrevexLabel()
        Me.grbStatusNode = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblJIFAlarmStatus = New valrevexHeader()
        Me.lblJmuxAlarmStatus = New valrevexHeader()
        Me.TabSetup = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.IPSUDNSName = New valrevexLabel()
        Me.lblIPSUDNSName = New valrevexHeader()
        Me.DNSIP = New valrevexIPAddress()
        Me.GatewayIP = New valrevexIPAddress()
        Me.SubnetMask = New valrevexIPAddress()
        Me.LocalIPtoset = New valrevexIPAddress()
        Me.lblDNSIP = New valrevexHeader()
        Me.lblGatewayIP = New valrevexHeader()
        Me.lblSubnetMask = New valrevexHeader()
        Me.lblLocalIPtoset = New valrevexHeader()
        Me.grbSetupNode = New System.Windows.Forms.GroupBox()
        Me.JmuxRight = New valrevexCheckBox()
        Me.JmuxLeft = New valrevexCheckBox()
        Me.grbSetupServiceUnit = New System.Windows.Forms.GroupBox()
        Me.OpticRate = New valrevexComboBox()
        Me.lblOpticRate = New valrevexHeader()
        Me.grbSetupOverhead = New System.Windows.Forms.GroupBox()
        Me.OverheadAlloc = New valrevexOverheadAlloc()
        Me.TabTbos = New System.Windows.Forms.TabPage()
        Me.tabTbosIn = New System.Windows.Forms.TabControl()
        Me.tpNetworkElements = New System.Windows.Forms.TabPage()
        Me.grbNetworkElement = New System.Windows.Forms.GroupBox()
        Me.AisLeftTbos = New valrevexColourLabel()
        Me.SpeLeftTbos = New valrevexColourLabel()
        Me.JmuxLeftTbos = New valrevexColourLabel()
        Me.ChannelLeftTbos = New valrevexColourLabel()
        Me.PowerTbos = New valrevexColourLabel()
        Me.MajorTbos = New valrevexColourLabel()
        Me.SyncLeftTbos = New valrevexColourLabel()
        Me.ElementNumber = New System.Windows.Forms.Label()
        Me.MinorTbos = New valrevexColourLabel()
        Me.lblElemNumber = New System.Windows.Forms.Label()
        Me.LinkTbos = New valrevexColourLabel()
        Me.TbosLbl18 = New System.Windows.Forms.Label()
        Me.TbosLbl17 = New System.Windows.Forms.Label()
        Me.TbosLbl16 = New System.Windows.Forms.Label()
        Me.TbosLbl14 = New System.Windows.Forms.Label()
        Me.TbosLbl15 = New System.Windows.Forms.Label()
        Me.TbosLbl13 = New System.Windows.Forms.Label()
        Me.TbosLbl12 = New System.Windows.Forms.Label()
        Me.TbosLbl11 = New System.Windows.Forms.Label()
        Me.JmuxRightTbos = New valrevexColourLabel()
        Me.AisRightTbos = New valrevexColourLabel()
        Me.TbosLbl1 = New System.Windows.Forms.Label()
        Me.TbosLbl2 = New System.Windows.Forms.Label()
        Me.TbosLbl4 = New System.Windows.Forms.Label()
        Me.TbosLbl9 = New System.Windows.Forms.Label()
        Me.TbosLbl10 = New System.Windows.Forms.Label()
        Me.TbosLbl8 = New System.Windows.Forms.Label()
        Me.TbosLbl5 = New System.Windows.Forms.Label()
        Me.TbosLbl6 = New System.Windows.Forms.Label()
        Me.SpeRightTbos = New valrevexColourLabel()
        Me.TbosLbl3 = New System.Windows.Forms.Label()
        Me.ChannelRightTbos = New valrevexColourLabel()
        Me.SyncRightTbos = New valrevexColourLabel()
        Me.ElementComboBox = New System.Windows.Forms.ComboBox()
        Me.TbosNodeR = New valrevexLabel()
        Me.TbosRingR = New valrevexLabel()
        Me.lblTbosRingR = New valrevexHeader()
        Me.lblElementComboBox = New System.Windows.Forms.Label()
        Me.lblTbosNodeR = New valrevexHeader()
        Me.TbosLbl7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TbosRateR = New valrevexLabel()
        Me.TbosStatusR = New valrevexLabel()
        Me.lblTbosRateR = New valrevexHeader()
        Me.tabNetSetup = New System.Windows.Forms.TabPage()
        Me.grbTbos = New System.Windows.Forms.GroupBox()
        Me.TbosStatus = New valrevexCheckBox()
        Me.TbosRate = New valrevexComboBox()
        Me.lblTbosRate = New valrevexHeader()
        Me.grbNetworkSetup = New System.Windows.Forms.GroupBox()
        Me.lblElement1 = New System.Windows.Forms.Label()
        Me.TbosNode16 = New valrevexSpinBoxInt()
        Me.TbosRing16 = New valrevexSpinBoxInt()
        Me.TbosNode15 = New valrevexSpinBoxInt()
        Me.TbosRing15 = New valrevexSpinBoxInt()
        Me.TbosNode14 = New valrevexSpinBoxInt()
        Me.TbosNode13 = New valrevexSpinBoxInt()
        Me.TbosRing14 = New valrevexSpinBoxInt()
        Me.TbosRing13 = New valrevexSpinBoxInt()
        Me.TbosNode12 = New valrevexSpinBoxInt()
        Me.TbosRing12 = New valrevexSpinBoxInt()
        Me.TbosNode11 = New valrevexSpinBoxInt()
        Me.TbosRing11 = New valrevexSpinBoxInt()
        Me.TbosNode10 = New valrevexSpinBoxInt()
        Me.TbosRing10 = New valrevexSpinBoxInt()
        Me.TbosRing9 = New valrevexSpinBoxInt()
        Me.TbosNode9 = New valrevexSpinBoxInt()
        Me.lblTbosNode2 = New valrevexHeader()
        Me.lblTbosRing2 = New valrevexHeader()
        Me.lblElement09 = New System.Windows.Forms.Label()
        Me.lblElement02 = New System.Windows.Forms.Label()
        Me.lblElement03 = New System.Windows.Forms.Label()
        Me.TbosRing5 = New valrevexSpinBoxInt()
        Me.lblElement08 = New System.Windows.Forms.Label()
        Me.lblElement01 = New System.Windows.Forms.Label()
        Me.TbosRing2 = New valrevexSpinBoxInt()
        Me.TbosRing6 = New valrevexSpinBoxInt()
        Me.lblElement04 = New System.Windows.Forms.Label()
        Me.lblElement05 = New System.Windows.Forms.Label()
        Me.lblElement2 = New System.Windows.Forms.Label()
        Me.lblElement06 = New System.Windows.Forms.Label()
        Me.TbosNode2 = New valrevexSpinBoxInt()
        Me.TbosNode8 = New valrevexSpinBoxInt()
        Me.TbosRing4 = New valrevexSpinBoxInt()
        Me.TbosNode5 = New valrevexSpinBoxInt()
        Me.TbosNode1 = New valrevexSpinBoxInt()
        Me.TbosNode4 = New valrevexSpinBoxInt()
        Me.lblTbosNode1 = New valrevexHeader()
        Me.TbosNode3 = New valrevexSpinBoxInt()
        Me.TbosRing8 = New valrevexSpinBoxInt()
        Me.TbosRing7 = New valrevexSpinBoxInt()
        Me.lblTbosRing1 = New valrevexHeader()
        Me.TbosNode7 = New valrevexSpinBoxInt()
        Me.TbosNode6 = New valrevexSpinBoxInt()
        Me.TbosRing1 = New valrevexSpinBoxInt()
        Me.TbosRing3 = New valrevexSpinBoxInt()
        Me.lblElement07 = New System.Windows.Forms.Label()
        Me.MainTabControl.SuspendLayout()
        Me.TabStatus.SuspendLayout()
        Me.grbIpsuInfo.SuspendLayout()
        Me.grbStatusServiceUnit.SuspendLayout()
        Me.grbStatusNode.SuspendLayout()
        Me.TabSetup.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grbSetupNode.SuspendLayout()
        Me.grbSetupServiceUnit.SuspendLayout()
        Me.grbSetupOverhead.SuspendLayout()
        Me.TabTbos.SuspendLayout()
        Me.tabTbosIn.SuspendLayout()
        Me.tpNetworkElements.SuspendLayout()
        Me.grbNetworkElement.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabNetSetup.SuspendLayout()
        Me.grbTbos.SuspendLayout()
        Me.grbNetworkSetup.SuspendLayout()
        CType(Me.TbosNode16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosNode6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbosRing3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblUnitName.Size = New System.Drawing.Size(517, 24)
        Me.lblUnitName.Text = "IP Service (86434-02)"
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 485)
        Me.lblHelp.Size = New System.Drawing.Size(517, 63)
        Me.MainTabControl.Controls.Add(Me.TabStatus)
        Me.MainTabControl.Controls.Add(Me.TabSetup)
        Me.MainTabControl.Controls.Add(Me.TabTbos)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 27)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(516, 460)
        Me.MainTabControl.TabIndex = 17
        Me.MainTabControl.Visible = False
        Me.TabStatus.Controls.Add(Me.grbIpsuInfo)
        Me.TabStatus.Controls.Add(Me.grbStatusServiceUnit)
        Me.TabStatus.Controls.Add(Me.grbStatusNode)
        Me.TabStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabStatus.Name = "TabStatus"
        Me.TabStatus.Size = New System.Drawing.Size(508, 433)
        Me.TabStatus.TabIndex = 0
        Me.TabStatus.Text = "Status"
        Me.grbIpsuInfo.Controls.Add(Me.LocalIP)
        Me.grbIpsuInfo.Controls.Add(Me.lblLocalIP)
        Me.grbIpsuInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbIpsuInfo.Location = New System.Drawing.Point(8, 224)
        Me.grbIpsuInfo.Name = "grbIpsuInfo"
        Me.grbIpsuInfo.Size = New System.Drawing.Size(472, 78)
        Me.grbIpsuInfo.TabIndex = 10
        Me.grbIpsuInfo.TabStop = False
        Me.grbIpsuInfo.Text = "IPSU-Specific Info"
        Me.LocalIP.BackColor = System.Drawing.SystemColors.Control
        Me.LocalIP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocalIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalIP.ForeColor = System.Drawing.Color.Black
        Me.LocalIP.FormatToType = valrevexLabel.FormatType.None
        Me.LocalIP.Location = New System.Drawing.Point(120, 17)
        Me.LocalIP.Name = "LocalIP"
        Me.LocalIP.Size = New System.Drawing.Size(150, 21)
        Me.LocalIP.TabIndex = 49
        Me.LocalIP.Text = "-"
        Me.LocalIP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocalIP.valrevexDisableBackColor = False
        Me.LocalIP.valrevexDisableText = False
        Me.LocalIP.valrevexDpName = "Local IP"
        Me.LocalIP.valrevexGrpIndex = CType(3, UShort)
        Me.lblLocalIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalIP.Location = New System.Drawing.Point(7, 17)
        Me.lblLocalIP.Name = "lblLocalIP"
        Me.lblLocalIP.Size = New System.Drawing.Size(110, 21)
        Me.lblLocalIP.TabIndex = 48
        Me.lblLocalIP.Text = "Local IP"
        Me.lblLocalIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalIP.valrevexDpName = "Local IP"
        Me.lblLocalIP.valrevexGrpIndex = CType(3, UShort)
        Me.grbStatusServiceUnit.Controls.Add(Me.AckButton)
        Me.grbStatusServiceUnit.Controls.Add(Me.SUAlarm)
        Me.grbStatusServiceUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusServiceUnit.Location = New System.Drawing.Point(8, 2)
        Me.grbStatusServiceUnit.Name = "grbStatusServiceUnit"
        Me.grbStatusServiceUnit.Size = New System.Drawing.Size(230, 50)
        Me.grbStatusServiceUnit.TabIndex = 9
        Me.grbStatusServiceUnit.TabStop = False
        Me.grbStatusServiceUnit.Text = " IP Service Unit"
        Me.AckButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.AckButton.BackColor = System.Drawing.SystemColors.Control
        Me.AckButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AckButton.ForeColor = System.Drawing.Color.Black
        Me.AckButton.Location = New System.Drawing.Point(83, 23)
        Me.AckButton.Name = "AckButton"
        Me.AckButton.Size = New System.Drawing.Size(35, 21)
        Me.AckButton.TabIndex = 45
        Me.AckButton.Text = "ACK"
        Me.AckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AckButton.UseVisualStyleBackColor = False
        Me.AckButton.valrevexDisableBackColor = True
        Me.AckButton.valrevexDisableText = False
        Me.AckButton.valrevexDpName = "ACK"
        Me.AckButton.valrevexGrpIndex = CType(1, UShort)
        Me.AckButton.Visible = False
        Me.SUAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.SUAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SUAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUAlarm.ForeColor = System.Drawing.Color.Black
        Me.SUAlarm.FormatToType = valrevexLabel.FormatType.None
        Me.SUAlarm.Location = New System.Drawing.Point(8, 20)
        Me.SUAlarm.Name = "SUAlarm"
        Me.SUAlarm.Size = New System.Drawing.Size(214, 21)
        Me.SUAlarm.TabIndex = 36
        Me.SUAlarm.Text = "-"
        Me.SUAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SUAlarm.valrevexDisableBackColor = False
        Me.SUAlarm.valrevexDisableText = False
        Me.SUAlarm.valrevexDpName = "Unit Status"
        Me.SUAlarm.valrevexGrpIndex = CType(1, UShort)
        Me.grbStatusNode.Controls.Add(Me.Label1)
        Me.grbStatusNode.Controls.Add(Me.lblJIFAlarmStatus)
        Me.grbStatusNode.Controls.Add(Me.lblJmuxAlarmStatus)
        Me.grbStatusNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusNode.Location = New System.Drawing.Point(8, 56)
        Me.grbStatusNode.Name = "grbStatusNode"
        Me.grbStatusNode.Size = New System.Drawing.Size(472, 164)
        Me.grbStatusNode.TabIndex = 8
        Me.grbStatusNode.TabStop = False
        Me.grbStatusNode.Text = "Alarm Summary"
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(0, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(472, 2)
        Me.Label1.TabIndex = 47
        Me.lblJIFAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJIFAlarmStatus.Location = New System.Drawing.Point(7, 76)
        Me.lblJIFAlarmStatus.Name = "lblJIFAlarmStatus"
        Me.lblJIFAlarmStatus.Size = New System.Drawing.Size(120, 21)
        Me.lblJIFAlarmStatus.TabIndex = 5
        Me.lblJIFAlarmStatus.Text = "JIF/SPE/CBW"
        Me.lblJIFAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJIFAlarmStatus.valrevexDpName = "JIFAlarmStatusLeft"
        Me.lblJIFAlarmStatus.valrevexGrpIndex = CType(1, UShort)
        Me.lblJmuxAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJmuxAlarmStatus.Location = New System.Drawing.Point(7, 52)
        Me.lblJmuxAlarmStatus.Name = "lblJmuxAlarmStatus"
        Me.lblJmuxAlarmStatus.Size = New System.Drawing.Size(120, 21)
        Me.lblJmuxAlarmStatus.TabIndex = 0
        Me.lblJmuxAlarmStatus.Text = "JMUX"
        Me.lblJmuxAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJmuxAlarmStatus.valrevexDpName = "JmuxAlarmStatusLeft"
        Me.lblJmuxAlarmStatus.valrevexGrpIndex = CType(1, UShort)

        Me.TabSetup.Controls.Add(Me.GroupBox3)
        Me.TabSetup.Controls.Add(Me.grbSetupNode)
        Me.TabSetup.Controls.Add(Me.grbSetupServiceUnit)
        Me.TabSetup.Controls.Add(Me.grbSetupOverhead)
        Me.TabSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSetup.Location = New System.Drawing.Point(4, 23)
        Me.TabSetup.Name = "TabSetup"
        Me.TabSetup.Size = New System.Drawing.Size(508, 433)
        Me.TabSetup.TabIndex = 1
        Me.TabSetup.Text = "Setup"
        Me.TabSetup.Visible = False
        Me.GroupBox3.Controls.Add(Me.IPSUDNSName)
        Me.GroupBox3.Controls.Add(Me.lblIPSUDNSName)
        Me.GroupBox3.Controls.Add(Me.DNSIP)
        Me.GroupBox3.Controls.Add(Me.GatewayIP)
        Me.GroupBox3.Controls.Add(Me.SubnetMask)
        Me.GroupBox3.Controls.Add(Me.LocalIPtoset)
        Me.GroupBox3.Controls.Add(Me.lblDNSIP)
        Me.GroupBox3.Controls.Add(Me.lblGatewayIP)
        Me.GroupBox3.Controls.Add(Me.lblSubnetMask)
        Me.GroupBox3.Controls.Add(Me.lblLocalIPtoset)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 250)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(270, 177)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Network Setup"
        Me.IPSUDNSName.BackColor = System.Drawing.SystemColors.Window
        Me.IPSUDNSName.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPSUDNSName.ForeColor = System.Drawing.Color.Black
        Me.IPSUDNSName.FormatToType = valrevexLabel.FormatType.None
        Me.IPSUDNSName.Location = New System.Drawing.Point(100, 37)
        Me.IPSUDNSName.Name = "IPSUDNSName"
        Me.IPSUDNSName.Size = New System.Drawing.Size(110, 20)
        Me.IPSUDNSName.TabIndex = 45
        Me.IPSUDNSName.valrevexDisableText = False
        Me.IPSUDNSName.valrevexDpName = "IPSU DNS Name"
        Me.IPSUDNSName.valrevexGrpIndex = 1
        Me.lblIPSUDNSName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIPSUDNSName.Location = New System.Drawing.Point(7, 36)
        Me.lblIPSUDNSName.Name = "lblIPSUDNSName"
        Me.lblIPSUDNSName.Size = New System.Drawing.Size(92, 21)
        Me.lblIPSUDNSName.TabIndex = 40
        Me.lblIPSUDNSName.Text = "DNS Name"
        Me.lblIPSUDNSName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIPSUDNSName.valrevexDpName = "IPSU DNS Name"
        Me.lblIPSUDNSName.valrevexGrpIndex = 3
        Me.DNSIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DNSIP.Location = New System.Drawing.Point(100, 128)
        Me.DNSIP.Name = "DNSIP"
        Me.DNSIP.Size = New System.Drawing.Size(161, 21)
        Me.DNSIP.TabIndex = 39
        Me.DNSIP.valrevexDisableBackColor = True
        Me.DNSIP.valrevexDpName = "DNS IP"
        Me.DNSIP.valrevexGrpIndex = 3
        Me.GatewayIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GatewayIP.Location = New System.Drawing.Point(100, 105)
        Me.GatewayIP.Name = "GatewayIP"
        Me.GatewayIP.Size = New System.Drawing.Size(161, 21)
        Me.GatewayIP.TabIndex = 38
        Me.GatewayIP.valrevexDisableBackColor = True
        Me.GatewayIP.valrevexDpName = "Gateway IP"
        Me.GatewayIP.valrevexGrpIndex = 3
        Me.SubnetMask.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubnetMask.Location = New System.Drawing.Point(100, 82)
        Me.SubnetMask.Name = "SubnetMask"
        Me.SubnetMask.Size = New System.Drawing.Size(161, 21)
        Me.SubnetMask.TabIndex = 37
        Me.SubnetMask.valrevexDisableBackColor = True
        Me.SubnetMask.valrevexDpName = "Subnet Mask"
        Me.SubnetMask.valrevexGrpIndex = 3
        Me.LocalIPtoset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalIPtoset.Location = New System.Drawing.Point(100, 59)
        Me.LocalIPtoset.Name = "LocalIPtoset"
        Me.LocalIPtoset.Size = New System.Drawing.Size(161, 21)
        Me.LocalIPtoset.TabIndex = 36
        Me.LocalIPtoset.valrevexDisableBackColor = True
        Me.LocalIPtoset.valrevexDpName = "Local IP to set"
        Me.LocalIPtoset.valrevexGrpIndex = 3
        Me.lblDNSIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDNSIP.Location = New System.Drawing.Point(7, 128)
        Me.lblDNSIP.Name = "lblDNSIP"
        Me.lblDNSIP.Size = New System.Drawing.Size(92, 21)
        Me.lblDNSIP.TabIndex = 34
        Me.lblDNSIP.Text = "DNS Server IP"
        Me.lblDNSIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDNSIP.valrevexDpName = "DNS IP"
        Me.lblDNSIP.valrevexGrpIndex = 3
        Me.lblGatewayIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGatewayIP.Location = New System.Drawing.Point(7, 105)
        Me.lblGatewayIP.Name = "lblGatewayIP"
        Me.lblGatewayIP.Size = New System.Drawing.Size(92, 21)
        Me.lblGatewayIP.TabIndex = 33
        Me.lblGatewayIP.Text = "Gateway IP"
        Me.lblGatewayIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGatewayIP.valrevexDpName = "Gateway IP"
        Me.lblGatewayIP.valrevexGrpIndex = 3
        Me.lblSubnetMask.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubnetMask.Location = New System.Drawing.Point(7, 82)
        Me.lblSubnetMask.Name = "lblSubnetMask"
        Me.lblSubnetMask.Size = New System.Drawing.Size(92, 21)
        Me.lblSubnetMask.TabIndex = 32
        Me.lblSubnetMask.Text = "Subnet Mask"
        Me.lblSubnetMask.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSubnetMask.valrevexDpName = "Subnet Mask"
        Me.lblSubnetMask.valrevexGrpIndex = 3
        Me.lblLocalIPtoset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalIPtoset.Location = New System.Drawing.Point(7, 59)
        Me.lblLocalIPtoset.Name = "lblLocalIPtoset"
        Me.lblLocalIPtoset.Size = New System.Drawing.Size(92, 21)
        Me.lblLocalIPtoset.TabIndex = 31
        Me.lblLocalIPtoset.Text = "Local IP"
        Me.lblLocalIPtoset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalIPtoset.valrevexDpName = "Local IP to set"
        Me.lblLocalIPtoset.valrevexGrpIndex = 3
        Me.grbSetupNode.Controls.Add(Me.JmuxRight)
        Me.grbSetupNode.Controls.Add(Me.JmuxLeft)
        Me.grbSetupNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupNode.Location = New System.Drawing.Point(231, 137)
        Me.grbSetupNode.Name = "grbSetupNode"
        Me.grbSetupNode.Size = New System.Drawing.Size(269, 70)
        Me.grbSetupNode.TabIndex = 9
        Me.grbSetupNode.TabStop = False
        Me.grbSetupNode.Text = " Equipped Units"
        Me.JmuxRight.BackColor = System.Drawing.SystemColors.Window
        Me.JmuxRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxRight.ForeColor = System.Drawing.Color.Black
        Me.JmuxRight.Location = New System.Drawing.Point(153, 20)
        Me.JmuxRight.Name = "JmuxRight"
        Me.JmuxRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JmuxRight.Size = New System.Drawing.Size(93, 20)
        Me.JmuxRight.TabIndex = 28
        Me.JmuxRight.Text = "JMUX Right"
        Me.JmuxRight.UseVisualStyleBackColor = False
        Me.JmuxRight.valrevexDisableBackColor = False
        Me.JmuxRight.valrevexDisableText = False
        Me.JmuxRight.valrevexDpName = "JmuxRightEquipped"
        Me.JmuxRight.valrevexGrpIndex = 1
        Me.JmuxLeft.BackColor = System.Drawing.SystemColors.Window
        Me.JmuxLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxLeft.ForeColor = System.Drawing.Color.Black
        Me.JmuxLeft.Location = New System.Drawing.Point(16, 20)
        Me.JmuxLeft.Name = "JmuxLeft"
        Me.JmuxLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JmuxLeft.Size = New System.Drawing.Size(80, 20)
        Me.JmuxLeft.TabIndex = 26
        Me.JmuxLeft.Text = "JMUX Left"
        Me.JmuxLeft.UseVisualStyleBackColor = False
        Me.JmuxLeft.valrevexDisableBackColor = False
        Me.JmuxLeft.valrevexDisableText = False
        Me.JmuxLeft.valrevexDpName = "JmuxLeftEquipped"
        Me.JmuxLeft.valrevexGrpIndex = 1
        Me.grbSetupServiceUnit.Controls.Add(Me.OpticRate)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblOpticRate)
        Me.grbSetupServiceUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupServiceUnit.Location = New System.Drawing.Point(231, 4)
        Me.grbSetupServiceUnit.Name = "grbSetupServiceUnit"
        Me.grbSetupServiceUnit.Size = New System.Drawing.Size(269, 130)
        Me.grbSetupServiceUnit.TabIndex = 8
        Me.grbSetupServiceUnit.TabStop = False
        Me.grbSetupServiceUnit.Text = " IP Service Unit"
        Me.OpticRate.BackColor = System.Drawing.SystemColors.Window
        Me.OpticRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpticRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRate.ForeColor = System.Drawing.Color.Black
        Me.OpticRate.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OpticRate.ItemHeight = 13
        Me.OpticRate.Location = New System.Drawing.Point(184, 83)
        Me.OpticRate.MaxDropDownItems = 15
        Me.OpticRate.Name = "OpticRate"
        Me.OpticRate.Size = New System.Drawing.Size(80, 21)
        Me.OpticRate.TabIndex = 47
        Me.OpticRate.valrevexDisableText = False
        Me.OpticRate.valrevexDpAdditionalValue = Nothing
        Me.OpticRate.valrevexDpMax = 0
        Me.OpticRate.valrevexDpMin = 0
        Me.OpticRate.valrevexDpName = "OpticRate"
        Me.OpticRate.valrevexGrpIndex = 1
        Me.lblOpticRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRate.Location = New System.Drawing.Point(8, 83)
        Me.lblOpticRate.Name = "lblOpticRate"
        Me.lblOpticRate.Size = New System.Drawing.Size(160, 21)
        Me.lblOpticRate.TabIndex = 45
        Me.lblOpticRate.Text = "Optic Rate"
        Me.lblOpticRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRate.valrevexDpName = "OpticRate"
        Me.lblOpticRate.valrevexGrpIndex = 1
        Me.grbSetupOverhead.Controls.Add(Me.OverheadAlloc)
        Me.grbSetupOverhead.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSetupOverhead.Location = New System.Drawing.Point(4, 4)
        Me.grbSetupOverhead.Name = "grbSetupOverhead"
        Me.grbSetupOverhead.Size = New System.Drawing.Size(218, 240)
        Me.grbSetupOverhead.TabIndex = 7
        Me.grbSetupOverhead.TabStop = False
        Me.grbSetupOverhead.Text = " Overhead Allocation"
        Me.OverheadAlloc.Location = New System.Drawing.Point(6, 16)
        Me.OverheadAlloc.Name = "OverheadAlloc"
        Me.OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.None
        Me.OverheadAlloc.Size = New System.Drawing.Size(207, 220)
        Me.OverheadAlloc.TabIndex = 0
        Me.OverheadAlloc.valrevexDpArrayIndex = 0
        Me.OverheadAlloc.valrevexGrpIndex = 1
        Me.TabTbos.Controls.Add(Me.tabTbosIn)
        Me.TabTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabTbos.Location = New System.Drawing.Point(4, 23)
        Me.TabTbos.Name = "TabTbos"
        Me.TabTbos.Size = New System.Drawing.Size(508, 433)
        Me.TabTbos.TabIndex = 2
        Me.TabTbos.Text = "TBOS Monitor"
        Me.TabTbos.Visible = False
        Me.tabTbosIn.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabTbosIn.Controls.Add(Me.tpNetworkElements)
        Me.tabTbosIn.Controls.Add(Me.tabNetSetup)
        Me.tabTbosIn.Location = New System.Drawing.Point(-1, -1)
        Me.tabTbosIn.Multiline = True
        Me.tabTbosIn.Name = "tabTbosIn"
        Me.tabTbosIn.SelectedIndex = 0
        Me.tabTbosIn.Size = New System.Drawing.Size(496, 345)
        Me.tabTbosIn.TabIndex = 0
        Me.tpNetworkElements.Controls.Add(Me.grbNetworkElement)
        Me.tpNetworkElements.Controls.Add(Me.GroupBox1)
        Me.tpNetworkElements.Location = New System.Drawing.Point(4, 4)
        Me.tpNetworkElements.Name = "tpNetworkElements"
        Me.tpNetworkElements.Size = New System.Drawing.Size(488, 318)
        Me.tpNetworkElements.TabIndex = 2
        Me.tpNetworkElements.Text = "Network Element Display"
        Me.grbNetworkElement.Controls.Add(Me.AisLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.SpeLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.JmuxLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.ChannelLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.PowerTbos)
        Me.grbNetworkElement.Controls.Add(Me.MajorTbos)
        Me.grbNetworkElement.Controls.Add(Me.SyncLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.ElementNumber)
        Me.grbNetworkElement.Controls.Add(Me.MinorTbos)
        Me.grbNetworkElement.Controls.Add(Me.lblElemNumber)
        Me.grbNetworkElement.Controls.Add(Me.LinkTbos)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl18)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl17)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl16)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl14)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl15)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl13)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl12)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl11)
        Me.grbNetworkElement.Controls.Add(Me.JmuxRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.AisRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl1)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl2)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl4)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl9)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl10)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl8)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl5)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl6)
        Me.grbNetworkElement.Controls.Add(Me.SpeRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl3)
        Me.grbNetworkElement.Controls.Add(Me.ChannelRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.SyncRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.ElementComboBox)
        Me.grbNetworkElement.Controls.Add(Me.TbosNodeR)
        Me.grbNetworkElement.Controls.Add(Me.TbosRingR)
        Me.grbNetworkElement.Controls.Add(Me.lblTbosRingR)
        Me.grbNetworkElement.Controls.Add(Me.lblElementComboBox)
        Me.grbNetworkElement.Controls.Add(Me.lblTbosNodeR)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl7)
        Me.grbNetworkElement.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbNetworkElement.Location = New System.Drawing.Point(14, 72)
        Me.grbNetworkElement.Name = "grbNetworkElement"
        Me.grbNetworkElement.Size = New System.Drawing.Size(464, 240)
        Me.grbNetworkElement.TabIndex = 75
        Me.grbNetworkElement.TabStop = False
        Me.grbNetworkElement.Text = " Network Element Display"
        Me.AisLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AisLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AisLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AisLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.AisLeftTbos.Location = New System.Drawing.Point(400, 88)
        Me.AisLeftTbos.Name = "AisLeftTbos"
        Me.AisLeftTbos.Size = New System.Drawing.Size(56, 37)
        Me.AisLeftTbos.TabIndex = 177
        Me.AisLeftTbos.Tag = "3"
        Me.AisLeftTbos.Text = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.AisLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AisLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.AisLeftTbos.valrevexAlarmText = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.AisLeftTbos.valrevexDisableText = False
        Me.AisLeftTbos.valrevexDpName = "JmuxAisAlarmLeft"
        Me.AisLeftTbos.valrevexGrpIndex = 2
        Me.AisLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.AisLeftTbos.valrevexOnDisabledText = Nothing
        Me.SpeLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpeLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.SpeLeftTbos.Location = New System.Drawing.Point(344, 88)
        Me.SpeLeftTbos.Name = "SpeLeftTbos"
        Me.SpeLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.SpeLeftTbos.TabIndex = 176
        Me.SpeLeftTbos.Tag = "2"
        Me.SpeLeftTbos.Text = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SpeLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SpeLeftTbos.valrevexAlarmText = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SpeLeftTbos.valrevexDisableText = False
        Me.SpeLeftTbos.valrevexDpName = "SpeAlarmLeft"
        Me.SpeLeftTbos.valrevexGrpIndex = 2
        Me.SpeLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SpeLeftTbos.valrevexOnDisabledText = Nothing
        Me.JmuxLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.JmuxLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JmuxLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.JmuxLeftTbos.Location = New System.Drawing.Point(288, 88)
        Me.JmuxLeftTbos.Name = "JmuxLeftTbos"
        Me.JmuxLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.JmuxLeftTbos.TabIndex = 175
        Me.JmuxLeftTbos.Tag = "1"
        Me.JmuxLeftTbos.Text = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.JmuxLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JmuxLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.JmuxLeftTbos.valrevexAlarmText = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.JmuxLeftTbos.valrevexDisableText = False
        Me.JmuxLeftTbos.valrevexDpName = "JmuxAlarmLeft"
        Me.JmuxLeftTbos.valrevexGrpIndex = 2
        Me.JmuxLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.JmuxLeftTbos.valrevexOnDisabledText = Nothing
        Me.ChannelLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChannelLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChannelLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.ChannelLeftTbos.Location = New System.Drawing.Point(232, 88)
        Me.ChannelLeftTbos.Name = "ChannelLeftTbos"
        Me.ChannelLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.ChannelLeftTbos.TabIndex = 174
        Me.ChannelLeftTbos.Tag = "0"
        Me.ChannelLeftTbos.Text = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.ChannelLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChannelLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.ChannelLeftTbos.valrevexAlarmText = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.ChannelLeftTbos.valrevexDisableText = False
        Me.ChannelLeftTbos.valrevexDpName = "ChannelAlarmLeft"
        Me.ChannelLeftTbos.valrevexGrpIndex = 2
        Me.ChannelLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.ChannelLeftTbos.valrevexOnDisabledText = Nothing
        Me.PowerTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PowerTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PowerTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerTbos.ForeColor = System.Drawing.Color.Black
        Me.PowerTbos.Location = New System.Drawing.Point(176, 88)
        Me.PowerTbos.Name = "PowerTbos"
        Me.PowerTbos.Size = New System.Drawing.Size(57, 37)
        Me.PowerTbos.TabIndex = 173
        Me.PowerTbos.Tag = "3"
        Me.PowerTbos.Text = "Power"
        Me.PowerTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PowerTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.PowerTbos.valrevexAlarmText = "Power"
        Me.PowerTbos.valrevexDisableText = False
        Me.PowerTbos.valrevexDpName = "PowerAlarm"
        Me.PowerTbos.valrevexGrpIndex = 2
        Me.PowerTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.PowerTbos.valrevexOnDisabledText = Nothing
        Me.MajorTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MajorTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MajorTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MajorTbos.ForeColor = System.Drawing.Color.Black
        Me.MajorTbos.Location = New System.Drawing.Point(120, 88)
        Me.MajorTbos.Name = "MajorTbos"
        Me.MajorTbos.Size = New System.Drawing.Size(57, 37)
        Me.MajorTbos.TabIndex = 172
        Me.MajorTbos.Tag = "2"
        Me.MajorTbos.Text = "Major"
        Me.MajorTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MajorTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.MajorTbos.valrevexAlarmText = "Major"
        Me.MajorTbos.valrevexDisableText = False
        Me.MajorTbos.valrevexDpName = "MajorAlarm"
        Me.MajorTbos.valrevexGrpIndex = 2
        Me.MajorTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.MajorTbos.valrevexOnDisabledText = Nothing
        Me.SyncLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SyncLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SyncLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.SyncLeftTbos.Location = New System.Drawing.Point(64, 88)
        Me.SyncLeftTbos.Name = "SyncLeftTbos"
        Me.SyncLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.SyncLeftTbos.TabIndex = 171
        Me.SyncLeftTbos.Tag = "1"
        Me.SyncLeftTbos.Text = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SyncLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SyncLeftTbos.valrevexAlarmText = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SyncLeftTbos.valrevexDisableText = False
        Me.SyncLeftTbos.valrevexDpName = "SyncAlarmLeft"
        Me.SyncLeftTbos.valrevexGrpIndex = 2
        Me.SyncLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SyncLeftTbos.valrevexOnDisabledText = Nothing
        Me.ElementNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ElementNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementNumber.Location = New System.Drawing.Point(109, 60)
        Me.ElementNumber.Name = "ElementNumber"
        Me.ElementNumber.Size = New System.Drawing.Size(50, 21)
        Me.ElementNumber.TabIndex = 169
        Me.ElementNumber.Text = "01"
        Me.ElementNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinorTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MinorTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinorTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinorTbos.ForeColor = System.Drawing.Color.Black
        Me.MinorTbos.Location = New System.Drawing.Point(8, 88)
        Me.MinorTbos.Name = "MinorTbos"
        Me.MinorTbos.Size = New System.Drawing.Size(57, 37)
        Me.MinorTbos.TabIndex = 170
        Me.MinorTbos.Tag = "0"
        Me.MinorTbos.Text = "Minor"
        Me.MinorTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinorTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.MinorTbos.valrevexAlarmText = "Minor"
        Me.MinorTbos.valrevexDisableText = False
        Me.MinorTbos.valrevexDpName = "MinorAlarm"
        Me.MinorTbos.valrevexGrpIndex = 2
        Me.MinorTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.MinorTbos.valrevexOnDisabledText = Nothing
        Me.lblElemNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemNumber.Location = New System.Drawing.Point(8, 60)
        Me.lblElemNumber.Name = "lblElemNumber"
        Me.lblElemNumber.Size = New System.Drawing.Size(105, 21)
        Me.lblElemNumber.TabIndex = 168
        Me.lblElemNumber.Text = "Element Number"
        Me.lblElemNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkTbos.ForeColor = System.Drawing.Color.Black
        Me.LinkTbos.Location = New System.Drawing.Point(400, 196)
        Me.LinkTbos.Name = "LinkTbos"
        Me.LinkTbos.Size = New System.Drawing.Size(56, 37)
        Me.LinkTbos.TabIndex = 167
        Me.LinkTbos.Tag = "3"
        Me.LinkTbos.Text = "Link"
        Me.LinkTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.LinkTbos.valrevexAlarmText = "Link"
        Me.LinkTbos.valrevexDisableText = False
        Me.LinkTbos.valrevexDpName = "LinkAlarm"
        Me.LinkTbos.valrevexGrpIndex = 2
        Me.LinkTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.LinkTbos.valrevexOnDisabledText = Nothing
        Me.TbosLbl18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl18.Location = New System.Drawing.Point(344, 196)
        Me.TbosLbl18.Name = "TbosLbl18"
        Me.TbosLbl18.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl18.TabIndex = 166
        Me.TbosLbl18.Tag = "2"
        Me.TbosLbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl17.Location = New System.Drawing.Point(288, 196)
        Me.TbosLbl17.Name = "TbosLbl17"
        Me.TbosLbl17.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl17.TabIndex = 165
        Me.TbosLbl17.Tag = "1"
        Me.TbosLbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl16.Location = New System.Drawing.Point(232, 196)
        Me.TbosLbl16.Name = "TbosLbl16"
        Me.TbosLbl16.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl16.TabIndex = 164
        Me.TbosLbl16.Tag = "0"
        Me.TbosLbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl14.Location = New System.Drawing.Point(120, 196)
        Me.TbosLbl14.Name = "TbosLbl14"
        Me.TbosLbl14.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl14.TabIndex = 162
        Me.TbosLbl14.Tag = "2"
        Me.TbosLbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl15.Location = New System.Drawing.Point(176, 196)
        Me.TbosLbl15.Name = "TbosLbl15"
        Me.TbosLbl15.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl15.TabIndex = 163
        Me.TbosLbl15.Tag = "3"
        Me.TbosLbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl13.Location = New System.Drawing.Point(64, 196)
        Me.TbosLbl13.Name = "TbosLbl13"
        Me.TbosLbl13.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl13.TabIndex = 161
        Me.TbosLbl13.Tag = "1"
        Me.TbosLbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl12.Location = New System.Drawing.Point(8, 196)
        Me.TbosLbl12.Name = "TbosLbl12"
        Me.TbosLbl12.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl12.TabIndex = 160
        Me.TbosLbl12.Tag = "0"
        Me.TbosLbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl11.Location = New System.Drawing.Point(400, 160)
        Me.TbosLbl11.Name = "TbosLbl11"
        Me.TbosLbl11.Size = New System.Drawing.Size(56, 37)
        Me.TbosLbl11.TabIndex = 159
        Me.TbosLbl11.Tag = "3"
        Me.TbosLbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JmuxRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.JmuxRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JmuxRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxRightTbos.ForeColor = System.Drawing.Color.Black
        Me.JmuxRightTbos.Location = New System.Drawing.Point(288, 124)
        Me.JmuxRightTbos.Name = "JmuxRightTbos"
        Me.JmuxRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.JmuxRightTbos.TabIndex = 149
        Me.JmuxRightTbos.Tag = "1"
        Me.JmuxRightTbos.Text = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.JmuxRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JmuxRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.JmuxRightTbos.valrevexAlarmText = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.JmuxRightTbos.valrevexDisableText = False
        Me.JmuxRightTbos.valrevexDpName = "JmuxAlarmRight"
        Me.JmuxRightTbos.valrevexGrpIndex = 2
        Me.JmuxRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.JmuxRightTbos.valrevexOnDisabledText = Nothing
        Me.AisRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AisRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AisRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AisRightTbos.ForeColor = System.Drawing.Color.Black
        Me.AisRightTbos.Location = New System.Drawing.Point(400, 124)
        Me.AisRightTbos.Name = "AisRightTbos"
        Me.AisRightTbos.Size = New System.Drawing.Size(56, 37)
        Me.AisRightTbos.TabIndex = 151
        Me.AisRightTbos.Tag = "3"
        Me.AisRightTbos.Text = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.AisRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AisRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.AisRightTbos.valrevexAlarmText = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.AisRightTbos.valrevexDisableText = False
        Me.AisRightTbos.valrevexDpName = "JmuxAisAlarmRight"
        Me.AisRightTbos.valrevexGrpIndex = 2
        Me.AisRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.AisRightTbos.valrevexOnDisabledText = Nothing
        Me.TbosLbl1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl1.Location = New System.Drawing.Point(8, 124)
        Me.TbosLbl1.Name = "TbosLbl1"
        Me.TbosLbl1.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl1.TabIndex = 144
        Me.TbosLbl1.Tag = "0"
        Me.TbosLbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl2.Location = New System.Drawing.Point(120, 124)
        Me.TbosLbl2.Name = "TbosLbl2"
        Me.TbosLbl2.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl2.TabIndex = 146
        Me.TbosLbl2.Tag = "2"
        Me.TbosLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl4.Location = New System.Drawing.Point(8, 160)
        Me.TbosLbl4.Name = "TbosLbl4"
        Me.TbosLbl4.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl4.TabIndex = 152
        Me.TbosLbl4.Tag = "0"
        Me.TbosLbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl9.Location = New System.Drawing.Point(288, 160)
        Me.TbosLbl9.Name = "TbosLbl9"
        Me.TbosLbl9.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl9.TabIndex = 157
        Me.TbosLbl9.Tag = "1"
        Me.TbosLbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl10.Location = New System.Drawing.Point(344, 160)
        Me.TbosLbl10.Name = "TbosLbl10"
        Me.TbosLbl10.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl10.TabIndex = 158
        Me.TbosLbl10.Tag = "2"
        Me.TbosLbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl8.Location = New System.Drawing.Point(232, 160)
        Me.TbosLbl8.Name = "TbosLbl8"
        Me.TbosLbl8.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl8.TabIndex = 156
        Me.TbosLbl8.Tag = "0"
        Me.TbosLbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl5.Location = New System.Drawing.Point(64, 160)
        Me.TbosLbl5.Name = "TbosLbl5"
        Me.TbosLbl5.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl5.TabIndex = 153
        Me.TbosLbl5.Tag = "1"
        Me.TbosLbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosLbl6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl6.Location = New System.Drawing.Point(120, 160)
        Me.TbosLbl6.Name = "TbosLbl6"
        Me.TbosLbl6.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl6.TabIndex = 154
        Me.TbosLbl6.Tag = "2"
        Me.TbosLbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpeRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeRightTbos.ForeColor = System.Drawing.Color.Black
        Me.SpeRightTbos.Location = New System.Drawing.Point(344, 124)
        Me.SpeRightTbos.Name = "SpeRightTbos"
        Me.SpeRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.SpeRightTbos.TabIndex = 150
        Me.SpeRightTbos.Tag = "2"
        Me.SpeRightTbos.Text = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.SpeRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SpeRightTbos.valrevexAlarmText = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.SpeRightTbos.valrevexDisableText = False
        Me.SpeRightTbos.valrevexDpName = "SpeAlarmRight"
        Me.SpeRightTbos.valrevexGrpIndex = 2
        Me.SpeRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SpeRightTbos.valrevexOnDisabledText = Nothing
        Me.TbosLbl3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl3.Location = New System.Drawing.Point(176, 124)
        Me.TbosLbl3.Name = "TbosLbl3"
        Me.TbosLbl3.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl3.TabIndex = 147
        Me.TbosLbl3.Tag = "3"
        Me.TbosLbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChannelRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChannelRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChannelRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelRightTbos.ForeColor = System.Drawing.Color.Black
        Me.ChannelRightTbos.Location = New System.Drawing.Point(232, 124)
        Me.ChannelRightTbos.Name = "ChannelRightTbos"
        Me.ChannelRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.ChannelRightTbos.TabIndex = 148
        Me.ChannelRightTbos.Tag = "0"
        Me.ChannelRightTbos.Text = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.ChannelRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChannelRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.ChannelRightTbos.valrevexAlarmText = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.ChannelRightTbos.valrevexDisableText = False
        Me.ChannelRightTbos.valrevexDpName = "ChannelAlarmRight"
        Me.ChannelRightTbos.valrevexGrpIndex = 2
        Me.ChannelRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.ChannelRightTbos.valrevexOnDisabledText = Nothing
        Me.SyncRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SyncRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SyncRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncRightTbos.ForeColor = System.Drawing.Color.Black
        Me.SyncRightTbos.Location = New System.Drawing.Point(64, 124)
        Me.SyncRightTbos.Name = "SyncRightTbos"
        Me.SyncRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.SyncRightTbos.TabIndex = 145
        Me.SyncRightTbos.Tag = "1"
        Me.SyncRightTbos.Text = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.SyncRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SyncRightTbos.valrevexAlarmText = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.SyncRightTbos.valrevexDisableText = False
        Me.SyncRightTbos.valrevexDpName = "SyncAlarmRight"
        Me.SyncRightTbos.valrevexGrpIndex = 2
        Me.SyncRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SyncRightTbos.valrevexOnDisabledText = Nothing
        Me.ElementComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ElementComboBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementComboBox.Location = New System.Drawing.Point(109, 24)
        Me.ElementComboBox.MaxDropDownItems = 16
        Me.ElementComboBox.Name = "ElementComboBox"
        Me.ElementComboBox.Size = New System.Drawing.Size(300, 21)
        Me.ElementComboBox.Sorted = True
        Me.ElementComboBox.TabIndex = 139
        Me.TbosNodeR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosNodeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosNodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNodeR.ForeColor = System.Drawing.Color.Black
        Me.TbosNodeR.FormatToType = Defs.valrevexLabel.FormatType.Int
        Me.TbosNodeR.Location = New System.Drawing.Point(358, 60)
        Me.TbosNodeR.Name = "TbosNodeR"
        Me.TbosNodeR.Size = New System.Drawing.Size(50, 21)
        Me.TbosNodeR.TabIndex = 92
        Me.TbosNodeR.Text = "-"
        Me.TbosNodeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosNodeR.valrevexDisableBackColor = True
        Me.TbosNodeR.valrevexDisableText = False
        Me.TbosNodeR.valrevexDpName = "TbosNode"
        Me.TbosNodeR.valrevexGrpIndex = 2
        Me.TbosRingR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosRingR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosRingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRingR.ForeColor = System.Drawing.Color.Black
        Me.TbosRingR.FormatToType = Defs.valrevexLabel.FormatType.Int
        Me.TbosRingR.Location = New System.Drawing.Point(232, 60)
        Me.TbosRingR.Name = "TbosRingR"
        Me.TbosRingR.Size = New System.Drawing.Size(50, 21)
        Me.TbosRingR.TabIndex = 90
        Me.TbosRingR.Text = "-"
        Me.TbosRingR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosRingR.valrevexDisableBackColor = True
        Me.TbosRingR.valrevexDisableText = False
        Me.TbosRingR.valrevexDpName = "TbosRing"
        Me.TbosRingR.valrevexGrpIndex = 2
        Me.lblTbosRingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRingR.Location = New System.Drawing.Point(192, 60)
        Me.lblTbosRingR.Name = "lblTbosRingR"
        Me.lblTbosRingR.Size = New System.Drawing.Size(56, 21)
        Me.lblTbosRingR.TabIndex = 89
        Me.lblTbosRingR.Text = "Ring"
        Me.lblTbosRingR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosRingR.valrevexDpName = "Ring"
        Me.lblTbosRingR.valrevexGrpIndex = 1
        Me.lblElementComboBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementComboBox.Location = New System.Drawing.Point(7, 24)
        Me.lblElementComboBox.Name = "lblElementComboBox"
        Me.lblElementComboBox.Size = New System.Drawing.Size(105, 21)
        Me.lblElementComboBox.TabIndex = 138
        Me.lblElementComboBox.Text = "Select Element"
        Me.lblElementComboBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosNodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosNodeR.Location = New System.Drawing.Point(313, 60)
        Me.lblTbosNodeR.Name = "lblTbosNodeR"
        Me.lblTbosNodeR.Size = New System.Drawing.Size(56, 21)
        Me.lblTbosNodeR.TabIndex = 91
        Me.lblTbosNodeR.Text = "Node"
        Me.lblTbosNodeR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosNodeR.valrevexDpName = "Node"
        Me.lblTbosNodeR.valrevexGrpIndex = 1
        Me.TbosLbl7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl7.Location = New System.Drawing.Point(176, 160)
        Me.TbosLbl7.Name = "TbosLbl7"
        Me.TbosLbl7.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl7.TabIndex = 155
        Me.TbosLbl7.Tag = "3"
        Me.TbosLbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox1.Controls.Add(Me.TbosRateR)
        Me.GroupBox1.Controls.Add(Me.TbosStatusR)
        Me.GroupBox1.Controls.Add(Me.lblTbosRateR)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 56)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " TBOS"
        Me.TbosRateR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosRateR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosRateR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRateR.ForeColor = System.Drawing.Color.Black
        Me.TbosRateR.FormatToType = Defs.valrevexLabel.FormatType.Int
        Me.TbosRateR.Location = New System.Drawing.Point(296, 20)
        Me.TbosRateR.Name = "TbosRateR"
        Me.TbosRateR.Size = New System.Drawing.Size(88, 21)
        Me.TbosRateR.TabIndex = 92
        Me.TbosRateR.Text = "-"
        Me.TbosRateR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosRateR.valrevexDisableBackColor = True
        Me.TbosRateR.valrevexDisableText = False
        Me.TbosRateR.valrevexDpName = "TbosRate"
        Me.TbosRateR.valrevexGrpIndex = 2
        Me.TbosStatusR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosStatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosStatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosStatusR.ForeColor = System.Drawing.Color.Black
        Me.TbosStatusR.FormatToType = Defs.valrevexLabel.FormatType.Int
        Me.TbosStatusR.Location = New System.Drawing.Point(72, 20)
        Me.TbosStatusR.Name = "TbosStatusR"
        Me.TbosStatusR.Size = New System.Drawing.Size(88, 21)
        Me.TbosStatusR.TabIndex = 91
        Me.TbosStatusR.Text = "-"
        Me.TbosStatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosStatusR.valrevexDisableBackColor = True
        Me.TbosStatusR.valrevexDisableText = False
        Me.TbosStatusR.valrevexDpName = "TbosStatus"
        Me.TbosStatusR.valrevexGrpIndex = 2
        Me.lblTbosRateR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRateR.Location = New System.Drawing.Point(248, 20)
        Me.lblTbosRateR.Name = "lblTbosRateR"
        Me.lblTbosRateR.Size = New System.Drawing.Size(64, 21)
        Me.lblTbosRateR.TabIndex = 39
        Me.lblTbosRateR.Text = "Rate"
        Me.lblTbosRateR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosRateR.valrevexDpName = "TbosRate"
        Me.lblTbosRateR.valrevexGrpIndex = 2
        Me.tabNetSetup.Controls.Add(Me.grbTbos)
        Me.tabNetSetup.Controls.Add(Me.grbNetworkSetup)
        Me.tabNetSetup.Location = New System.Drawing.Point(4, 4)
        Me.tabNetSetup.Name = "tabNetSetup"
        Me.tabNetSetup.Size = New System.Drawing.Size(488, 318)
        Me.tabNetSetup.TabIndex = 0
        Me.tabNetSetup.Text = "TBOS Setup"
        Me.tabNetSetup.Visible = False
        Me.grbTbos.Controls.Add(Me.TbosStatus)
        Me.grbTbos.Controls.Add(Me.TbosRate)
        Me.grbTbos.Controls.Add(Me.lblTbosRate)
        Me.grbTbos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTbos.Location = New System.Drawing.Point(38, 2)
        Me.grbTbos.Name = "grbTbos"
        Me.grbTbos.Size = New System.Drawing.Size(416, 56)
        Me.grbTbos.TabIndex = 73
        Me.grbTbos.TabStop = False
        Me.grbTbos.Text = " TBOS Interface"
        Me.TbosStatus.BackColor = System.Drawing.SystemColors.Window
        Me.TbosStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosStatus.ForeColor = System.Drawing.Color.Black
        Me.TbosStatus.Location = New System.Drawing.Point(80, 20)
        Me.TbosStatus.Name = "TbosStatus"
        Me.TbosStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TbosStatus.Size = New System.Drawing.Size(111, 20)
        Me.TbosStatus.TabIndex = 50
        Me.TbosStatus.Text = "   Enabled"
        Me.TbosStatus.UseVisualStyleBackColor = False
        Me.TbosStatus.valrevexDisableBackColor = False
        Me.TbosStatus.valrevexDisableText = False
        Me.TbosStatus.valrevexDpName = "TbosStatus"
        Me.TbosStatus.valrevexGrpIndex = 2
        Me.TbosRate.BackColor = System.Drawing.SystemColors.Control
        Me.TbosRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TbosRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRate.ForeColor = System.Drawing.Color.Black
        Me.TbosRate.FormatToType = Defs.valrevexComboBox.FormatType.None
        Me.TbosRate.Location = New System.Drawing.Point(275, 19)
        Me.TbosRate.MaxDropDownItems = 15
        Me.TbosRate.Name = "TbosRate"
        Me.TbosRate.Size = New System.Drawing.Size(100, 21)
        Me.TbosRate.TabIndex = 47
        Me.TbosRate.Text = "-"
        Me.TbosRate.valrevexDisableText = True
        Me.TbosRate.valrevexDpAdditionalValue = Nothing
        Me.TbosRate.valrevexDpMax = 0
        Me.TbosRate.valrevexDpMin = 0
        Me.TbosRate.valrevexDpName = "TbosRate"
        Me.TbosRate.valrevexGrpIndex = 2
        Me.lblTbosRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRate.Location = New System.Drawing.Point(224, 19)
        Me.lblTbosRate.Name = "lblTbosRate"
        Me.lblTbosRate.Size = New System.Drawing.Size(80, 21)
        Me.lblTbosRate.TabIndex = 39
        Me.lblTbosRate.Text = "Rate"
        Me.lblTbosRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosRate.valrevexDpName = "TbosRate"
        Me.lblTbosRate.valrevexGrpIndex = 2
        Me.grbNetworkSetup.Controls.Add(Me.lblElement1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode16)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing16)

        Me.grbNetworkSetup.Controls.Add(Me.TbosNode15)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing15)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode14)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode13)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing14)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing13)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode12)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing12)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode11)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing11)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode10)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing10)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing9)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode9)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosNode2)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosRing2)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement09)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement02)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement03)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing5)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement08)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement01)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing2)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing6)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement04)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement05)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement2)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement06)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode2)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode8)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing4)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode5)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode4)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosNode1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode3)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing8)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing7)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosRing1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode7)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode6)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing3)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement07)
        Me.grbNetworkSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbNetworkSetup.Location = New System.Drawing.Point(38, 64)
        Me.grbNetworkSetup.Name = "grbNetworkSetup"
        Me.grbNetworkSetup.Size = New System.Drawing.Size(416, 248)
        Me.grbNetworkSetup.TabIndex = 72
        Me.grbNetworkSetup.TabStop = False
        Me.grbNetworkSetup.Text = " Network Element Allocations"
        Me.lblElement1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement1.Location = New System.Drawing.Point(24, 25)
        Me.lblElement1.Name = "lblElement1"
        Me.lblElement1.Size = New System.Drawing.Size(55, 21)
        Me.lblElement1.TabIndex = 135
        Me.lblElement1.Text = "Element"
        Me.lblElement1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosNode16.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode16.ForeColor = System.Drawing.Color.Black
        Me.TbosNode16.Location = New System.Drawing.Point(328, 208)
        Me.TbosNode16.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode16.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode16.Name = "TbosNode16"
        Me.TbosNode16.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode16.TabIndex = 123
        Me.TbosNode16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode16.valrevexDpArrayIndex = 15
        Me.TbosNode16.valrevexDpMax = CType(255, Short)
        Me.TbosNode16.valrevexDpMin = CType(0, Short)
        Me.TbosNode16.valrevexDpName = "TbosNode"
        Me.TbosNode16.valrevexGrpIndex = 2
        Me.TbosRing16.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing16.ForeColor = System.Drawing.Color.Black
        Me.TbosRing16.Location = New System.Drawing.Point(272, 208)
        Me.TbosRing16.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing16.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing16.Name = "TbosRing16"
        Me.TbosRing16.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing16.TabIndex = 122
        Me.TbosRing16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing16.valrevexDpArrayIndex = 15
        Me.TbosRing16.valrevexDpMax = CType(255, Short)
        Me.TbosRing16.valrevexDpMin = CType(0, Short)
        Me.TbosRing16.valrevexDpName = "TbosRing"
        Me.TbosRing16.valrevexGrpIndex = 2
        Me.TbosNode15.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode15.ForeColor = System.Drawing.Color.Black
        Me.TbosNode15.Location = New System.Drawing.Point(328, 185)
        Me.TbosNode15.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode15.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode15.Name = "TbosNode15"
        Me.TbosNode15.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode15.TabIndex = 121
        Me.TbosNode15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode15.valrevexDpArrayIndex = 14
        Me.TbosNode15.valrevexDpMax = CType(255, Short)
        Me.TbosNode15.valrevexDpMin = CType(0, Short)
        Me.TbosNode15.valrevexDpName = "TbosNode"
        Me.TbosNode15.valrevexGrpIndex = 2
        Me.TbosRing15.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing15.ForeColor = System.Drawing.Color.Black
        Me.TbosRing15.Location = New System.Drawing.Point(272, 185)
        Me.TbosRing15.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing15.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing15.Name = "TbosRing15"
        Me.TbosRing15.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing15.TabIndex = 120
        Me.TbosRing15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing15.valrevexDpArrayIndex = 14
        Me.TbosRing15.valrevexDpMax = CType(255, Short)
        Me.TbosRing15.valrevexDpMin = CType(0, Short)
        Me.TbosRing15.valrevexDpName = "TbosRing"
        Me.TbosRing15.valrevexGrpIndex = 2
        Me.TbosNode14.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode14.ForeColor = System.Drawing.Color.Black
        Me.TbosNode14.Location = New System.Drawing.Point(328, 162)
        Me.TbosNode14.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode14.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode14.Name = "TbosNode14"
        Me.TbosNode14.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode14.TabIndex = 119
        Me.TbosNode14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode14.valrevexDpArrayIndex = 13
        Me.TbosNode14.valrevexDpMax = CType(255, Short)
        Me.TbosNode14.valrevexDpMin = CType(0, Short)
        Me.TbosNode14.valrevexDpName = "TbosNode"
        Me.TbosNode14.valrevexGrpIndex = 2
        Me.TbosNode13.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode13.ForeColor = System.Drawing.Color.Black
        Me.TbosNode13.Location = New System.Drawing.Point(328, 139)
        Me.TbosNode13.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode13.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode13.Name = "TbosNode13"
        Me.TbosNode13.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode13.TabIndex = 117
        Me.TbosNode13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode13.valrevexDpArrayIndex = 12
        Me.TbosNode13.valrevexDpMax = CType(255, Short)
        Me.TbosNode13.valrevexDpMin = CType(0, Short)
        Me.TbosNode13.valrevexDpName = "TbosNode"
        Me.TbosNode13.valrevexGrpIndex = 2
        Me.TbosRing14.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing14.ForeColor = System.Drawing.Color.Black
        Me.TbosRing14.Location = New System.Drawing.Point(272, 162)
        Me.TbosRing14.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing14.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing14.Name = "TbosRing14"
        Me.TbosRing14.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing14.TabIndex = 118
        Me.TbosRing14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing14.valrevexDpArrayIndex = 13
        Me.TbosRing14.valrevexDpMax = CType(255, Short)
        Me.TbosRing14.valrevexDpMin = CType(0, Short)
        Me.TbosRing14.valrevexDpName = "TbosRing"
        Me.TbosRing14.valrevexGrpIndex = 2
        Me.TbosRing13.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing13.ForeColor = System.Drawing.Color.Black
        Me.TbosRing13.Location = New System.Drawing.Point(272, 139)
        Me.TbosRing13.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing13.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing13.Name = "TbosRing13"
        Me.TbosRing13.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing13.TabIndex = 116
        Me.TbosRing13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing13.valrevexDpArrayIndex = 12
        Me.TbosRing13.valrevexDpMax = CType(255, Short)
        Me.TbosRing13.valrevexDpMin = CType(0, Short)
        Me.TbosRing13.valrevexDpName = "TbosRing"
        Me.TbosRing13.valrevexGrpIndex = 2
        Me.TbosNode12.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode12.ForeColor = System.Drawing.Color.Black
        Me.TbosNode12.Location = New System.Drawing.Point(328, 116)
        Me.TbosNode12.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode12.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode12.Name = "TbosNode12"
        Me.TbosNode12.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode12.TabIndex = 115
        Me.TbosNode12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode12.valrevexDpArrayIndex = 11
        Me.TbosNode12.valrevexDpMax = CType(255, Short)
        Me.TbosNode12.valrevexDpMin = CType(0, Short)
        Me.TbosNode12.valrevexDpName = "TbosNode"
        Me.TbosNode12.valrevexGrpIndex = 2
        Me.TbosRing12.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing12.ForeColor = System.Drawing.Color.Black
        Me.TbosRing12.Location = New System.Drawing.Point(272, 116)
        Me.TbosRing12.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing12.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing12.Name = "TbosRing12"
        Me.TbosRing12.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing12.TabIndex = 114
        Me.TbosRing12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing12.valrevexDpArrayIndex = 11
        Me.TbosRing12.valrevexDpMax = CType(255, Short)
        Me.TbosRing12.valrevexDpMin = CType(0, Short)
        Me.TbosRing12.valrevexDpName = "TbosRing"
        Me.TbosRing12.valrevexGrpIndex = 2
        Me.TbosNode11.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode11.ForeColor = System.Drawing.Color.Black
        Me.TbosNode11.Location = New System.Drawing.Point(328, 93)
        Me.TbosNode11.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode11.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode11.Name = "TbosNode11"
        Me.TbosNode11.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode11.TabIndex = 113
        Me.TbosNode11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode11.valrevexDpArrayIndex = 10
        Me.TbosNode11.valrevexDpMax = CType(255, Short)
        Me.TbosNode11.valrevexDpMin = CType(0, Short)
        Me.TbosNode11.valrevexDpName = "TbosNode"
        Me.TbosNode11.valrevexGrpIndex = 2
        Me.TbosRing11.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing11.ForeColor = System.Drawing.Color.Black
        Me.TbosRing11.Location = New System.Drawing.Point(272, 93)
        Me.TbosRing11.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing11.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing11.Name = "TbosRing11"
        Me.TbosRing11.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing11.TabIndex = 112
        Me.TbosRing11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing11.valrevexDpArrayIndex = 10
        Me.TbosRing11.valrevexDpMax = CType(255, Short)
        Me.TbosRing11.valrevexDpMin = CType(0, Short)
        Me.TbosRing11.valrevexDpName = "TbosRing"
        Me.TbosRing11.valrevexGrpIndex = 2
        Me.TbosNode10.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode10.ForeColor = System.Drawing.Color.Black
        Me.TbosNode10.Location = New System.Drawing.Point(328, 70)
        Me.TbosNode10.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode10.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode10.Name = "TbosNode10"
        Me.TbosNode10.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode10.TabIndex = 111
        Me.TbosNode10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode10.valrevexDpArrayIndex = 9
        Me.TbosNode10.valrevexDpMax = CType(255, Short)
        Me.TbosNode10.valrevexDpMin = CType(0, Short)
        Me.TbosNode10.valrevexDpName = "TbosNode"
        Me.TbosNode10.valrevexGrpIndex = 2
        Me.TbosRing10.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing10.ForeColor = System.Drawing.Color.Black
        Me.TbosRing10.Location = New System.Drawing.Point(272, 70)
        Me.TbosRing10.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing10.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing10.Name = "TbosRing10"
        Me.TbosRing10.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing10.TabIndex = 110
        Me.TbosRing10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing10.valrevexDpArrayIndex = 9
        Me.TbosRing10.valrevexDpMax = CType(255, Short)
        Me.TbosRing10.valrevexDpMin = CType(0, Short)
        Me.TbosRing10.valrevexDpName = "TbosRing"
        Me.TbosRing10.valrevexGrpIndex = 2
        Me.TbosRing9.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing9.ForeColor = System.Drawing.Color.Black
        Me.TbosRing9.Location = New System.Drawing.Point(272, 47)
        Me.TbosRing9.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing9.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing9.Name = "TbosRing9"
        Me.TbosRing9.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing9.TabIndex = 108
        Me.TbosRing9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing9.valrevexDpArrayIndex = 8
        Me.TbosRing9.valrevexDpMax = CType(255, Short)
        Me.TbosRing9.valrevexDpMin = CType(0, Short)
        Me.TbosRing9.valrevexDpName = "TbosRing"
        Me.TbosRing9.valrevexGrpIndex = 2
        Me.TbosNode9.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode9.ForeColor = System.Drawing.Color.Black
        Me.TbosNode9.Location = New System.Drawing.Point(328, 47)
        Me.TbosNode9.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode9.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode9.Name = "TbosNode9"
        Me.TbosNode9.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode9.TabIndex = 109
        Me.TbosNode9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode9.valrevexDpArrayIndex = 8
        Me.TbosNode9.valrevexDpMax = CType(255, Short)
        Me.TbosNode9.valrevexDpMin = CType(0, Short)
        Me.TbosNode9.valrevexDpName = "TbosNode"
        Me.TbosNode9.valrevexGrpIndex = 2
        Me.lblTbosNode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosNode2.Location = New System.Drawing.Point(331, 25)
        Me.lblTbosNode2.Name = "lblTbosNode2"
        Me.lblTbosNode2.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosNode2.TabIndex = 126
        Me.lblTbosNode2.Text = "Node"
        Me.lblTbosNode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosNode2.valrevexDpName = "TbosNode"
        Me.lblTbosNode2.valrevexGrpIndex = 2
        Me.lblTbosRing2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRing2.Location = New System.Drawing.Point(272, 25)
        Me.lblTbosRing2.Name = "lblTbosRing2"
        Me.lblTbosRing2.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosRing2.TabIndex = 125
        Me.lblTbosRing2.Text = "Ring"
        Me.lblTbosRing2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosRing2.valrevexDpName = "TbosRing"
        Me.lblTbosRing2.valrevexGrpIndex = 2
        Me.lblElement09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement09.Location = New System.Drawing.Point(224, 47)
        Me.lblElement09.Name = "lblElement09"
        Me.lblElement09.Size = New System.Drawing.Size(35, 21)
        Me.lblElement09.TabIndex = 127
        Me.lblElement09.Text = "09"
        Me.lblElement09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblElement02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement02.Location = New System.Drawing.Point(36, 70)
        Me.lblElement02.Name = "lblElement02"
        Me.lblElement02.Size = New System.Drawing.Size(35, 21)
        Me.lblElement02.TabIndex = 107
        Me.lblElement02.Text = "02"
        Me.lblElement02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblElement03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement03.Location = New System.Drawing.Point(36, 93)
        Me.lblElement03.Name = "lblElement03"
        Me.lblElement03.Size = New System.Drawing.Size(35, 21)
        Me.lblElement03.TabIndex = 106
        Me.lblElement03.Text = "03"
        Me.lblElement03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosRing5.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing5.ForeColor = System.Drawing.Color.Black
        Me.TbosRing5.Location = New System.Drawing.Point(80, 139)
        Me.TbosRing5.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing5.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing5.Name = "TbosRing5"
        Me.TbosRing5.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing5.TabIndex = 50
        Me.TbosRing5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing5.valrevexDpArrayIndex = 4
        Me.TbosRing5.valrevexDpMax = CType(255, Short)
        Me.TbosRing5.valrevexDpMin = CType(0, Short)
        Me.TbosRing5.valrevexDpName = "TbosRing"
        Me.TbosRing5.valrevexGrpIndex = 2
        Me.lblElement08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement08.Location = New System.Drawing.Point(36, 208)
        Me.lblElement08.Name = "lblElement08"
        Me.lblElement08.Size = New System.Drawing.Size(35, 21)
        Me.lblElement08.TabIndex = 101
        Me.lblElement08.Text = "08"
        Me.lblElement08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblElement01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement01.Location = New System.Drawing.Point(36, 47)
        Me.lblElement01.Name = "lblElement01"
        Me.lblElement01.Size = New System.Drawing.Size(35, 21)
        Me.lblElement01.TabIndex = 92
        Me.lblElement01.Text = "01"
        Me.lblElement01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosRing2.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing2.ForeColor = System.Drawing.Color.Black
        Me.TbosRing2.Location = New System.Drawing.Point(80, 70)
        Me.TbosRing2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing2.Name = "TbosRing2"
        Me.TbosRing2.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing2.TabIndex = 44
        Me.TbosRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing2.valrevexDpArrayIndex = 1
        Me.TbosRing2.valrevexDpMax = CType(255, Short)
        Me.TbosRing2.valrevexDpMin = CType(0, Short)
        Me.TbosRing2.valrevexDpName = "TbosRing"
        Me.TbosRing2.valrevexGrpIndex = 2
        Me.TbosRing6.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing6.ForeColor = System.Drawing.Color.Black
        Me.TbosRing6.Location = New System.Drawing.Point(80, 162)
        Me.TbosRing6.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing6.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing6.Name = "TbosRing6"
        Me.TbosRing6.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing6.TabIndex = 52
        Me.TbosRing6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing6.valrevexDpArrayIndex = 5
        Me.TbosRing6.valrevexDpMax = CType(255, Short)
        Me.TbosRing6.valrevexDpMin = CType(0, Short)
        Me.TbosRing6.valrevexDpName = "TbosRing"
        Me.TbosRing6.valrevexGrpIndex = 2
        Me.lblElement04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement04.Location = New System.Drawing.Point(36, 116)
        Me.lblElement04.Name = "lblElement04"
        Me.lblElement04.Size = New System.Drawing.Size(35, 21)
        Me.lblElement04.TabIndex = 105
        Me.lblElement04.Text = "04"
        Me.lblElement04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblElement05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement05.Location = New System.Drawing.Point(36, 139)
        Me.lblElement05.Name = "lblElement05"
        Me.lblElement05.Size = New System.Drawing.Size(35, 21)
        Me.lblElement05.TabIndex = 104
        Me.lblElement05.Text = "05"
        Me.lblElement05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblElement2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement2.Location = New System.Drawing.Point(216, 25)
        Me.lblElement2.Name = "lblElement2"
        Me.lblElement2.Size = New System.Drawing.Size(55, 21)
        Me.lblElement2.TabIndex = 136
        Me.lblElement2.Text = "Element"
        Me.lblElement2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblElement06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement06.Location = New System.Drawing.Point(36, 162)
        Me.lblElement06.Name = "lblElement06"
        Me.lblElement06.Size = New System.Drawing.Size(35, 21)
        Me.lblElement06.TabIndex = 103
        Me.lblElement06.Text = "06"
        Me.lblElement06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosNode2.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode2.ForeColor = System.Drawing.Color.Black
        Me.TbosNode2.Location = New System.Drawing.Point(136, 70)
        Me.TbosNode2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode2.Name = "TbosNode2"
        Me.TbosNode2.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode2.TabIndex = 45
        Me.TbosNode2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode2.valrevexDpArrayIndex = 1
        Me.TbosNode2.valrevexDpMax = CType(255, Short)
        Me.TbosNode2.valrevexDpMin = CType(0, Short)
        Me.TbosNode2.valrevexDpName = "TbosNode"
        Me.TbosNode2.valrevexGrpIndex = 2
        Me.TbosNode8.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode8.ForeColor = System.Drawing.Color.Black
        Me.TbosNode8.Location = New System.Drawing.Point(136, 208)
        Me.TbosNode8.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode8.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode8.Name = "TbosNode8"
        Me.TbosNode8.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode8.TabIndex = 57
        Me.TbosNode8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode8.valrevexDpArrayIndex = 7
        Me.TbosNode8.valrevexDpMax = CType(255, Short)
        Me.TbosNode8.valrevexDpMin = CType(0, Short)
        Me.TbosNode8.valrevexDpName = "TbosNode"
        Me.TbosNode8.valrevexGrpIndex = 2
        Me.TbosRing4.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing4.ForeColor = System.Drawing.Color.Black
        Me.TbosRing4.Location = New System.Drawing.Point(80, 116)
        Me.TbosRing4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing4.Name = "TbosRing4"
        Me.TbosRing4.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing4.TabIndex = 48
        Me.TbosRing4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing4.valrevexDpArrayIndex = 3
        Me.TbosRing4.valrevexDpMax = CType(255, Short)
        Me.TbosRing4.valrevexDpMin = CType(0, Short)
        Me.TbosRing4.valrevexDpName = "TbosRing"
        Me.TbosRing4.valrevexGrpIndex = 2
        Me.TbosNode5.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode5.ForeColor = System.Drawing.Color.Black
        Me.TbosNode5.Location = New System.Drawing.Point(136, 139)
        Me.TbosNode5.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode5.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode5.Name = "TbosNode5"
        Me.TbosNode5.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode5.TabIndex = 51
        Me.TbosNode5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode5.valrevexDpArrayIndex = 4
        Me.TbosNode5.valrevexDpMax = CType(255, Short)
        Me.TbosNode5.valrevexDpMin = CType(0, Short)
        Me.TbosNode5.valrevexDpName = "TbosNode"
        Me.TbosNode5.valrevexGrpIndex = 2
        Me.TbosNode1.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode1.ForeColor = System.Drawing.Color.Black
        Me.TbosNode1.Location = New System.Drawing.Point(136, 47)
        Me.TbosNode1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode1.Name = "TbosNode1"
        Me.TbosNode1.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode1.TabIndex = 43
        Me.TbosNode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode1.valrevexDpMax = CType(255, Short)
        Me.TbosNode1.valrevexDpMin = CType(0, Short)
        Me.TbosNode1.valrevexDpName = "TbosNode"
        Me.TbosNode1.valrevexGrpIndex = 2
        Me.TbosNode4.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode4.ForeColor = System.Drawing.Color.Black
        Me.TbosNode4.Location = New System.Drawing.Point(136, 116)
        Me.TbosNode4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode4.Name = "TbosNode4"
        Me.TbosNode4.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode4.TabIndex = 49
        Me.TbosNode4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode4.valrevexDpArrayIndex = 3
        Me.TbosNode4.valrevexDpMax = CType(255, Short)
        Me.TbosNode4.valrevexDpMin = CType(0, Short)
        Me.TbosNode4.valrevexDpName = "TbosNode"
        Me.TbosNode4.valrevexGrpIndex = 2
        Me.lblTbosNode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosNode1.Location = New System.Drawing.Point(137, 25)
        Me.lblTbosNode1.Name = "lblTbosNode1"
        Me.lblTbosNode1.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosNode1.TabIndex = 94
        Me.lblTbosNode1.Text = "Node"
        Me.lblTbosNode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosNode1.TabIndex = 62
        Me.lblTbosNode1.Text = "Node"
        Me.lblTbosNode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosNode1.valrevexDpName = "TbosNode"
        Me.lblTbosNode1.valrevexGrpIndex = CType(2, Short)
        Me.TbosNode3.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode3.ForeColor = System.Drawing.Color.Black
        Me.TbosNode3.Location = New System.Drawing.Point(136, 93)
        Me.TbosNode3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode3.Name = "TbosNode3"
        Me.TbosNode3.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode3.TabIndex = 47
        Me.TbosNode3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode3.valrevexDpArrayIndex = 2
        Me.TbosNode3.valrevexDpMax = 255
        Me.TbosNode3.valrevexDpMin = 0
        Me.TbosNode3.valrevexDpName = "TbosNode"
        Me.TbosNode3.valrevexGrpIndex = CType(2, Short)
        Me.TbosRing8.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing8.ForeColor = System.Drawing.Color.Black
        Me.TbosRing8.Location = New System.Drawing.Point(80, 208)
        Me.TbosRing8.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing8.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing8.Name = "TbosRing8"
        Me.TbosRing8.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing8.TabIndex = 56
        Me.TbosRing8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing8.valrevexDpArrayIndex = 7
        Me.TbosRing8.valrevexDpMax = 255
        Me.TbosRing8.valrevexDpMin = 0
        Me.TbosRing8.valrevexDpName = "TbosRing"
        Me.TbosRing8.valrevexGrpIndex = CType(2, Short)
        Me.TbosRing7.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing7.ForeColor = System.Drawing.Color.Black
        Me.TbosRing7.Location = New System.Drawing.Point(80, 185)
        Me.TbosRing7.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing7.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing7.Name = "TbosRing7"
        Me.TbosRing7.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing7.TabIndex = 54
        Me.TbosRing7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing7.valrevexDpArrayIndex = 6
        Me.TbosRing7.valrevexDpMax = 255
        Me.TbosRing7.valrevexDpMin = 0
        Me.TbosRing7.valrevexDpName = "TbosRing"
        Me.TbosRing7.valrevexGrpIndex = CType(2, Short)
        Me.lblTbosRing1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRing1.Location = New System.Drawing.Point(80, 25)
        Me.lblTbosRing1.Name = "lblTbosRing1"
        Me.lblTbosRing1.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosRing1.TabIndex = 61
        Me.lblTbosRing1.Text = "Ring"
        Me.lblTbosRing1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosRing1.valrevexDpName = "TbosRing"
        Me.lblTbosRing1.valrevexGrpIndex = CType(2, Short)
        Me.TbosNode7.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode7.ForeColor = System.Drawing.Color.Black
        Me.TbosNode7.Location = New System.Drawing.Point(136, 185)
        Me.TbosNode7.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode7.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode7.Name = "TbosNode7"
        Me.TbosNode7.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode7.TabIndex = 55
        Me.TbosNode7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode7.valrevexDpArrayIndex = 6
        Me.TbosNode7.valrevexDpMax = 255
        Me.TbosNode7.valrevexDpMin = 0
        Me.TbosNode7.valrevexDpName = "TbosNode"
        Me.TbosNode7.valrevexGrpIndex = CType(2, Short)
        Me.TbosNode6.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode6.ForeColor = System.Drawing.Color.Black
        Me.TbosNode6.Location = New System.Drawing.Point(136, 162)
        Me.TbosNode6.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode6.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode6.Name = "TbosNode6"
        Me.TbosNode6.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode6.TabIndex = 53
        Me.TbosNode6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode6.valrevexDpArrayIndex = 5
        Me.TbosNode6.valrevexDpMax = 255
        Me.TbosNode6.valrevexDpMin = 0
        Me.TbosNode6.valrevexDpName = "TbosNode"
        Me.TbosNode6.valrevexGrpIndex = CType(2, Short)
        Me.TbosRing1.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing1.ForeColor = System.Drawing.Color.Black
        Me.TbosRing1.Location = New System.Drawing.Point(80, 47)
        Me.TbosRing1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing1.Name = "TbosRing1"
        Me.TbosRing1.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing1.TabIndex = 42
        Me.TbosRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing1.valrevexDpMax = 255
        Me.TbosRing1.valrevexDpMin = 0
        Me.TbosRing1.valrevexDpName = "TbosRing"
        Me.TbosRing1.valrevexGrpIndex = CType(2, Short)
        Me.TbosRing3.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing3.ForeColor = System.Drawing.Color.Black
        Me.TbosRing3.Location = New System.Drawing.Point(80, 93)
        Me.TbosRing3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing3.Name = "TbosRing3"
        Me.TbosRing3.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing3.TabIndex = 46
        Me.TbosRing3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing3.valrevexDpArrayIndex = 2
        Me.TbosRing3.valrevexDpMax = 255
        Me.TbosRing3.valrevexDpMin = 0
        Me.TbosRing3.valrevexDpName = "TbosRing"
        Me.TbosRing3.valrevexGrpIndex = CType(2, Short)
        Me.lblElement07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement07.Location = New System.Drawing.Point(36, 185)
        Me.lblElement07.Name = "lblElement07"
        Me.lblElement07.Size = New System.Drawing.Size(35, 21)
        Me.lblElement07.TabIndex = 102
        Me.lblElement07.Text = "07"
        Me.lblElement07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Package (IPSU: the firmware package, below the IP address)
        '
        Me.grbIpsuInfo.Controls.Add(Me.Package)
        Me.grbIpsuInfo.Controls.Add(Me.lblPackage)
        Me.grbIpsuInfo.Controls.Add(Me.WebButton)
        Me.Package.BackColor = System.Drawing.SystemColors.Control
        Me.Package.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package.ForeColor = System.Drawing.Color.Black
        Me.Package.FormatToType = valrevexLabel.FormatType.None
        Me.Package.Location = New System.Drawing.Point(120, 45)
        Me.Package.Name = "Package"
        Me.Package.Size = New System.Drawing.Size(150, 21)
        Me.Package.Text = "-"
        Me.Package.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package.valrevexDpName = "Package"
        Me.Package.valrevexGrpIndex = CType(3, UShort)
        Me.lblPackage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage.Location = New System.Drawing.Point(7, 45)
        Me.lblPackage.Name = "lblPackage"
        Me.lblPackage.Size = New System.Drawing.Size(110, 21)
        Me.lblPackage.Text = "Package"
        Me.lblPackage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage.valrevexDpName = "Package"
        Me.lblPackage.valrevexGrpIndex = CType(3, UShort)
        '
        'WebButton (opens the unit's web page at its IP address)
        '
        Me.WebButton.Enabled = False
        Me.WebButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebButton.Location = New System.Drawing.Point(285, 16)
        Me.WebButton.Name = "WebButton"
        Me.WebButton.Size = New System.Drawing.Size(75, 23)
        Me.WebButton.Text = "Web..."
        '
        'AutoFreq
        '
        Me.grbSetupServiceUnit.Controls.Add(Me.AutoFreq)
        Me.AutoFreq.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoFreq.Location = New System.Drawing.Point(8, 106)
        Me.AutoFreq.Name = "AutoFreq"
        Me.AutoFreq.Size = New System.Drawing.Size(256, 21)
        Me.AutoFreq.Text = "Automatic frequency"
        Me.AutoFreq.valrevexDpName = "AutoFreq"
        Me.AutoFreq.valrevexGrpIndex = 1
        '
        'ValrevexCheckBox1 (declared, bound to no datapoint and placed nowhere)
        '
        Me.ValrevexCheckBox1.Name = "ValrevexCheckBox1"
        Me.ValrevexCheckBox1.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MainTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "IPSU"
        Me.Size = New System.Drawing.Size(517, 548)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabStatus.ResumeLayout(False)
        Me.grbIpsuInfo.ResumeLayout(False)
        Me.grbStatusServiceUnit.ResumeLayout(False)
        Me.grbStatusNode.ResumeLayout(False)
        Me.TabSetup.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grbSetupNode.ResumeLayout(False)
        Me.grbSetupServiceUnit.ResumeLayout(False)
        Me.grbSetupOverhead.ResumeLayout(False)
        Me.TabTbos.ResumeLayout(False)
        Me.tabTbosIn.ResumeLayout(False)
        Me.tpNetworkElements.ResumeLayout(False)
        Me.grbNetworkElement.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tabNetSetup.ResumeLayout(False)
        Me.grbTbos.ResumeLayout(False)
        Me.grbNetworkSetup.ResumeLayout(False)
        CType(Me.TbosNode16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
