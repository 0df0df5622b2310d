Partial Class FXO42
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbSignalMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitStatus = New valrevexLabel()
        Me.lblUnitStatus = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.Line1 = New System.Windows.Forms.TabPage()
        Me.grbVFSetup = New System.Windows.Forms.GroupBox()
        Me.ImpedanceA = New valrevexComboBox()
        Me.lblImpedanceA = New valrevexHeader()
        Me.RcvLevelA = New valrevexSpinBoxDec()
        Me.XmtLevelA = New valrevexSpinBoxDec()
        Me.lblRcvLevelA = New valrevexHeader()
        Me.lblXmtLevelA = New valrevexHeader()
        Me.grbTestSetup = New System.Windows.Forms.GroupBox()
        Me.XmtTestSigA = New valrevexComboBox()
        Me.lblXmtTestSigA = New valrevexHeader()
        Me.RcvTestSigA = New valrevexComboBox()
        Me.lblRcvTestSigA = New valrevexHeader()
        Me.AccessA = New valrevexComboBox()
        Me.LoopbackA = New valrevexComboBox()
        Me.lblAccessA = New valrevexHeader()
        Me.lblLoopbackA = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.XmtSigStatusA = New valrevexLabel()
        Me.lblXmtSigStatusA = New valrevexHeader()
        Me.RcvSigStatusA = New valrevexLabel()
        Me.lblRcvSigStatusA = New valrevexHeader()
        Me.grbSignalSetup = New System.Windows.Forms.GroupBox()
        Me.SignalingModeA = New valrevexComboBox()
        Me.lblSignalingModeA = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.lblulawA = New valrevexHeader()
        Me.PCMcodeA = New valrevexComboBox()
        Me.lblPCMcodeA = New valrevexHeader()
        Me.ChannelA = New valrevexComboBox()
        Me.lblChannelA = New valrevexHeader()
        Me.Line2 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ImpedanceB = New valrevexComboBox()
        Me.lblImpedanceB = New valrevexHeader()
        Me.RcvLevelB = New valrevexSpinBoxDec()
        Me.XmtLevelB = New valrevexSpinBoxDec()
        Me.lblRcvLevelB = New valrevexHeader()
        Me.lblXmtLevelB = New valrevexHeader()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.XmtSigStatusB = New valrevexLabel()
        Me.lblXmtSigStatusB = New valrevexHeader()
        Me.RcvSigStatusB = New valrevexLabel()
        Me.lblRcvSigStatusB = New valrevexHeader()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.XmtTestSigB = New valrevexComboBox()
        Me.lblXmtTestSigB = New valrevexHeader()
        Me.RcvTestSigB = New valrevexComboBox()
        Me.lblRcvTestSigB = New valrevexHeader()
        Me.AccessB = New valrevexComboBox()
        Me.LoopbackB = New valrevexComboBox()
        Me.lblAccessB = New valrevexHeader()
        Me.lblLoopbackB = New valrevexHeader()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SignalingModeB = New valrevexComboBox()
        Me.lblSignalingModeB = New valrevexHeader()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblulawB = New valrevexHeader()
        Me.PCMcodeB = New valrevexComboBox()
        Me.lblPCMcodeB = New valrevexHeader()
        Me.ChannelB = New valrevexComboBox()
        Me.lblChannelB = New valrevexHeader()
        Me.Line3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ImpedanceC = New valrevexComboBox()
        Me.lblImpedanceC = New valrevexHeader()
        Me.RcvLevelC = New valrevexSpinBoxDec()
        Me.XmtLevelC = New valrevexSpinBoxDec()
        Me.lblRcvLevelC = New valrevexHeader()
        Me.lblXmtLevelC = New valrevexHeader()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.XmtSigStatusC = New valrevexLabel()
        Me.lblXmtSigStatusC = New valrevexHeader()
        Me.RcvSigStatusC = New valrevexLabel()
        Me.lblRcvSigStatusC = New valrevexHeader()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.XmtTestSigC = New valrevexComboBox()
        Me.lblXmtTestSigC = New valrevexHeader()
        Me.RcvTestSigC = New valrevexComboBox()
        Me.lblRcvTestSigC = New valrevexHeader()
        Me.AccessC = New valrevexComboBox()
        Me.LoopbackC = New valrevexComboBox()
        Me.lblAccessC = New valrevexHeader()
        Me.lblLoopbackC = New valrevexHeader()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.SignalingModeC = New valrevexComboBox()
        Me.lblSignalingModeC = New valrevexHeader()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblulawC = New valrevexHeader()
        Me.PCMcodeC = New valrevexComboBox()
        Me.lblPCMcodeC = New valrevexHeader()
        Me.ChannelC = New valrevexComboBox()
        Me.lblChannelC = New valrevexHeader()
        Me.Line4 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.ImpedanceD = New valrevexComboBox()
        Me.lblImpedanceD = New valrevexHeader()
        Me.RcvLevelD = New valrevexSpinBoxDec()
        Me.XmtLevelD = New valrevexSpinBoxDec()
        Me.lblRcvLevelD = New valrevexHeader()
        Me.lblXmtLevelD = New valrevexHeader()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.XmtSigStatusD = New valrevexLabel()
        Me.lblXmtSigStatusD = New valrevexHeader()
        Me.RcvSigStatusD = New valrevexLabel()
        Me.lblRcvSigStatusD = New valrevexHeader()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.XmtTestSigD = New valrevexComboBox()
        Me.lblXmtTestSigD = New valrevexHeader()
        Me.RcvTestSigD = New valrevexComboBox()
        Me.lblRcvTestSigD = New valrevexHeader()
        Me.AccessD = New valrevexComboBox()
        Me.LoopbackD = New valrevexComboBox()
        Me.lblAccessD = New valrevexHeader()
        Me.lblLoopbackD = New valrevexHeader()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.SignalingModeD = New valrevexComboBox()
        Me.lblSignalingModeD = New valrevexHeader()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.lblulawD = New valrevexHeader()
        Me.PCMcodeD = New valrevexComboBox()
        Me.lblPCMcodeD = New valrevexHeader()
        Me.ChannelD = New valrevexComboBox()
        Me.lblChannelD = New valrevexHeader()
        Me.CommonPanel = New System.Windows.Forms.Panel()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSignalMonitor.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.Line1.SuspendLayout()
        Me.grbVFSetup.SuspendLayout()
        CType(Me.RcvLevelA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevelA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTestSetup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbSignalSetup.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.Line2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.RcvLevelB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevelB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Line3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.RcvLevelC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevelC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Line4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.RcvLevelD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevelD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.CommonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(482, 24)
        Me.lblUnitName.Text = "2W FXO (86445-41)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(4, 360)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(474, 48)
        Me.lblHelp.TabIndex = 126
        '
        'grbAddress
        '
        Me.grbAddress.Controls.Add(Me.Slot)
        Me.grbAddress.Controls.Add(Me.Shelf)
        Me.grbAddress.Controls.Add(Me.Rack)
        Me.grbAddress.Controls.Add(Me.lblSlot)
        Me.grbAddress.Controls.Add(Me.lblShelf)
        Me.grbAddress.Controls.Add(Me.lblRack)
        Me.grbAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbAddress.Location = New System.Drawing.Point(2, 12)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(244, 52)
        Me.grbAddress.TabIndex = 114
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(194, 24)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(46, 21)
        Me.Slot.TabIndex = 120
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
        Me.Shelf.Location = New System.Drawing.Point(116, 24)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(46, 21)
        Me.Shelf.TabIndex = 118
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
        Me.Rack.Location = New System.Drawing.Point(34, 24)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(46, 21)
        Me.Rack.TabIndex = 116
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(168, 24)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(56, 21)
        Me.lblSlot.TabIndex = 119
        Me.lblSlot.Text = "Slot "
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(84, 24)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(48, 21)
        Me.lblShelf.TabIndex = 117
        Me.lblShelf.Text = "Shelf "
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(6, 24)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(48, 21)
        Me.lblRack.TabIndex = 115
        Me.lblRack.Text = "Rack "
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbSignalMonitor
        '
        Me.grbSignalMonitor.Controls.Add(Me.UnitStatus)
        Me.grbSignalMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbSignalMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbSignalMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbSignalMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalMonitor.Location = New System.Drawing.Point(250, 0)
        Me.grbSignalMonitor.Name = "grbSignalMonitor"
        Me.grbSignalMonitor.Size = New System.Drawing.Size(226, 64)
        Me.grbSignalMonitor.TabIndex = 121
        Me.grbSignalMonitor.TabStop = False
        Me.grbSignalMonitor.Text = " Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(114, 14)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(106, 21)
        Me.UnitStatus.TabIndex = 123
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitStatus.Location = New System.Drawing.Point(7, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(127, 21)
        Me.lblUnitStatus.TabIndex = 122
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(114, 38)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(106, 21)
        Me.UnitTemperature.TabIndex = 125
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 38)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(127, 21)
        Me.lblUnitTemperature.TabIndex = 124
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.Line1)
        Me.MainTabControl.Controls.Add(Me.Line2)
        Me.MainTabControl.Controls.Add(Me.Line3)
        Me.MainTabControl.Controls.Add(Me.Line4)
        Me.MainTabControl.Location = New System.Drawing.Point(4, 32)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(474, 256)
        Me.MainTabControl.TabIndex = 22
        '
        'Line1
        '
        Me.Line1.Controls.Add(Me.grbVFSetup)
        Me.Line1.Controls.Add(Me.grbTestSetup)
        Me.Line1.Controls.Add(Me.GroupBox1)
        Me.Line1.Controls.Add(Me.grbSignalSetup)
        Me.Line1.Controls.Add(Me.grbChannelSetup)
        Me.Line1.Location = New System.Drawing.Point(4, 23)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(466, 229)
        Me.Line1.TabIndex = 0
        Me.Line1.Text = "Line 1"
        '
        'grbVFSetup
        '
        Me.grbVFSetup.Controls.Add(Me.ImpedanceA)
        Me.grbVFSetup.Controls.Add(Me.lblImpedanceA)
        Me.grbVFSetup.Controls.Add(Me.RcvLevelA)
        Me.grbVFSetup.Controls.Add(Me.XmtLevelA)
        Me.grbVFSetup.Controls.Add(Me.lblRcvLevelA)
        Me.grbVFSetup.Controls.Add(Me.lblXmtLevelA)
        Me.grbVFSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVFSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup.Location = New System.Drawing.Point(4, 132)
        Me.grbVFSetup.Name = "grbVFSetup"
        Me.grbVFSetup.Size = New System.Drawing.Size(220, 84)
        Me.grbVFSetup.TabIndex = 10
        Me.grbVFSetup.TabStop = False
        Me.grbVFSetup.Text = " VF Setup "
        '
        'ImpedanceA
        '
        Me.ImpedanceA.BackColor = System.Drawing.SystemColors.Window
        Me.ImpedanceA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ImpedanceA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpedanceA.ForeColor = System.Drawing.Color.Black
        Me.ImpedanceA.FormatToType = valrevexComboBox.FormatType.None
        Me.ImpedanceA.Location = New System.Drawing.Point(110, 16)
        Me.ImpedanceA.MaxDropDownItems = 10
        Me.ImpedanceA.Name = "ImpedanceA"
        Me.ImpedanceA.Size = New System.Drawing.Size(106, 21)
        Me.ImpedanceA.TabIndex = 12
        Me.ImpedanceA.valrevexDisableText = False
        Me.ImpedanceA.valrevexDpAdditionalValue = Nothing
        Me.ImpedanceA.valrevexDpMax = 0
        Me.ImpedanceA.valrevexDpMin = 0
        Me.ImpedanceA.valrevexDpName = "ImpedanceA"
        Me.ImpedanceA.valrevexGrpIndex = 1
        '
        'lblImpedanceA
        '
        Me.lblImpedanceA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblImpedanceA.Location = New System.Drawing.Point(7, 16)
        Me.lblImpedanceA.Name = "lblImpedanceA"
        Me.lblImpedanceA.Size = New System.Drawing.Size(152, 21)
        Me.lblImpedanceA.TabIndex = 11
        Me.lblImpedanceA.Text = "Line Impedance"
        Me.lblImpedanceA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImpedanceA.valrevexDpName = "ImpedanceA"
        Me.lblImpedanceA.valrevexGrpIndex = 1
        '
        'RcvLevelA
        '
        Me.RcvLevelA.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevelA.DecimalPlaces = 1
        Me.RcvLevelA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevelA.ForeColor = System.Drawing.Color.Black
        Me.RcvLevelA.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevelA.Location = New System.Drawing.Point(142, 60)
        Me.RcvLevelA.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevelA.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevelA.Name = "RcvLevelA"
        Me.RcvLevelA.Size = New System.Drawing.Size(74, 21)
        Me.RcvLevelA.TabIndex = 16
        Me.RcvLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevelA.valrevexDisableText = False
        Me.RcvLevelA.valrevexDpMax = 2!
        Me.RcvLevelA.valrevexDpMin = -12!
        Me.RcvLevelA.valrevexDpName = "RcvLevelA"
        Me.RcvLevelA.valrevexGrpIndex = 1
        '
        'XmtLevelA
        '
        Me.XmtLevelA.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevelA.DecimalPlaces = 1
        Me.XmtLevelA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevelA.ForeColor = System.Drawing.Color.Black
        Me.XmtLevelA.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevelA.Location = New System.Drawing.Point(142, 38)
        Me.XmtLevelA.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevelA.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevelA.Name = "XmtLevelA"
        Me.XmtLevelA.Size = New System.Drawing.Size(74, 21)
        Me.XmtLevelA.TabIndex = 14
        Me.XmtLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevelA.valrevexDisableText = False
        Me.XmtLevelA.valrevexDpMax = 3!
        Me.XmtLevelA.valrevexDpMin = -10!
        Me.XmtLevelA.valrevexDpName = "XmtLevelA"
        Me.XmtLevelA.valrevexGrpIndex = 1
        '
        'lblRcvLevelA
        '
        Me.lblRcvLevelA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvLevelA.Location = New System.Drawing.Point(7, 60)
        Me.lblRcvLevelA.Name = "lblRcvLevelA"
        Me.lblRcvLevelA.Size = New System.Drawing.Size(152, 21)
        Me.lblRcvLevelA.TabIndex = 15
        Me.lblRcvLevelA.Text = "Receive Level [dBm]"
        Me.lblRcvLevelA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevelA.valrevexDpName = "RcvLevelA"
        Me.lblRcvLevelA.valrevexGrpIndex = 1
        '
        'lblXmtLevelA
        '
        Me.lblXmtLevelA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevelA.Location = New System.Drawing.Point(7, 38)
        Me.lblXmtLevelA.Name = "lblXmtLevelA"
        Me.lblXmtLevelA.Size = New System.Drawing.Size(152, 21)
        Me.lblXmtLevelA.TabIndex = 13
        Me.lblXmtLevelA.Text = "Transmit Level [dBm]"
        Me.lblXmtLevelA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevelA.valrevexDpName = "XmtLevelA"
        Me.lblXmtLevelA.valrevexGrpIndex = 1
        '
        'grbTestSetup
        '
        Me.grbTestSetup.Controls.Add(Me.XmtTestSigA)
        Me.grbTestSetup.Controls.Add(Me.lblXmtTestSigA)
        Me.grbTestSetup.Controls.Add(Me.RcvTestSigA)
        Me.grbTestSetup.Controls.Add(Me.lblRcvTestSigA)
        Me.grbTestSetup.Controls.Add(Me.AccessA)
        Me.grbTestSetup.Controls.Add(Me.LoopbackA)
        Me.grbTestSetup.Controls.Add(Me.lblAccessA)
        Me.grbTestSetup.Controls.Add(Me.lblLoopbackA)
        Me.grbTestSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTestSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTestSetup.Location = New System.Drawing.Point(227, 8)
        Me.grbTestSetup.Name = "grbTestSetup"
        Me.grbTestSetup.Size = New System.Drawing.Size(236, 116)
        Me.grbTestSetup.TabIndex = 17
        Me.grbTestSetup.TabStop = False
        Me.grbTestSetup.Text = " Test Setup "
        '
        'XmtTestSigA
        '
        Me.XmtTestSigA.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestSigA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestSigA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestSigA.ForeColor = System.Drawing.Color.Black
        Me.XmtTestSigA.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestSigA.Location = New System.Drawing.Point(102, 62)
        Me.XmtTestSigA.MaxDropDownItems = 5
        Me.XmtTestSigA.Name = "XmtTestSigA"
        Me.XmtTestSigA.Size = New System.Drawing.Size(130, 21)
        Me.XmtTestSigA.TabIndex = 23
        Me.XmtTestSigA.valrevexDisableText = False
        Me.XmtTestSigA.valrevexDpAdditionalValue = Nothing
        Me.XmtTestSigA.valrevexDpMax = 0
        Me.XmtTestSigA.valrevexDpMin = 0
        Me.XmtTestSigA.valrevexDpName = "XmtTestSigA"
        Me.XmtTestSigA.valrevexGrpIndex = 1
        '
        'lblXmtTestSigA
        '
        Me.lblXmtTestSigA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtTestSigA.Location = New System.Drawing.Point(7, 62)
        Me.lblXmtTestSigA.Name = "lblXmtTestSigA"
        Me.lblXmtTestSigA.Size = New System.Drawing.Size(139, 21)
        Me.lblXmtTestSigA.TabIndex = 22
        Me.lblXmtTestSigA.Text = "XMT Signaling"
        Me.lblXmtTestSigA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtTestSigA.valrevexDpName = "XmtTestSigA"
        Me.lblXmtTestSigA.valrevexGrpIndex = 1
        '
        'RcvTestSigA
        '
        Me.RcvTestSigA.BackColor = System.Drawing.SystemColors.Window
        Me.RcvTestSigA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvTestSigA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestSigA.ForeColor = System.Drawing.Color.Black
        Me.RcvTestSigA.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvTestSigA.Location = New System.Drawing.Point(102, 84)
        Me.RcvTestSigA.MaxDropDownItems = 5
        Me.RcvTestSigA.Name = "RcvTestSigA"
        Me.RcvTestSigA.Size = New System.Drawing.Size(130, 21)
        Me.RcvTestSigA.TabIndex = 25
        Me.RcvTestSigA.valrevexDisableText = False
        Me.RcvTestSigA.valrevexDpAdditionalValue = Nothing
        Me.RcvTestSigA.valrevexDpMax = 0
        Me.RcvTestSigA.valrevexDpMin = 0
        Me.RcvTestSigA.valrevexDpName = "RcvTestSigA"
        Me.RcvTestSigA.valrevexGrpIndex = 1
        '
        'lblRcvTestSigA
        '
        Me.lblRcvTestSigA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvTestSigA.Location = New System.Drawing.Point(7, 84)
        Me.lblRcvTestSigA.Name = "lblRcvTestSigA"
        Me.lblRcvTestSigA.Size = New System.Drawing.Size(127, 21)
        Me.lblRcvTestSigA.TabIndex = 24
        Me.lblRcvTestSigA.Text = "RCV Signaling"
        Me.lblRcvTestSigA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvTestSigA.valrevexDpName = "RcvTestSigA"
        Me.lblRcvTestSigA.valrevexGrpIndex = 1
        '
        'AccessA
        '
        Me.AccessA.BackColor = System.Drawing.SystemColors.Window
        Me.AccessA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AccessA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessA.ForeColor = System.Drawing.Color.Black
        Me.AccessA.FormatToType = valrevexComboBox.FormatType.None
        Me.AccessA.Location = New System.Drawing.Point(102, 18)
        Me.AccessA.MaxDropDownItems = 5
        Me.AccessA.Name = "AccessA"
        Me.AccessA.Size = New System.Drawing.Size(130, 21)
        Me.AccessA.TabIndex = 19
        Me.AccessA.valrevexDisableText = False
        Me.AccessA.valrevexDpAdditionalValue = Nothing
        Me.AccessA.valrevexDpMax = 0
        Me.AccessA.valrevexDpMin = 0
        Me.AccessA.valrevexDpName = "AccessA"
        Me.AccessA.valrevexGrpIndex = 1
        '
        'LoopbackA
        '
        Me.LoopbackA.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackA.ForeColor = System.Drawing.Color.Black
        Me.LoopbackA.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackA.Location = New System.Drawing.Point(102, 40)
        Me.LoopbackA.MaxDropDownItems = 5
        Me.LoopbackA.Name = "LoopbackA"
        Me.LoopbackA.Size = New System.Drawing.Size(130, 21)
        Me.LoopbackA.TabIndex = 21
        Me.LoopbackA.valrevexDisableText = False
        Me.LoopbackA.valrevexDpAdditionalValue = Nothing
        Me.LoopbackA.valrevexDpMax = 0
        Me.LoopbackA.valrevexDpMin = 0
        Me.LoopbackA.valrevexDpName = "Loopback"
        Me.LoopbackA.valrevexGrpIndex = 1
        '
        'lblAccessA
        '
        Me.lblAccessA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblAccessA.Location = New System.Drawing.Point(7, 18)
        Me.lblAccessA.Name = "lblAccessA"
        Me.lblAccessA.Size = New System.Drawing.Size(141, 21)
        Me.lblAccessA.TabIndex = 18
        Me.lblAccessA.Text = "Bantam Jack"
        Me.lblAccessA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccessA.valrevexDpName = "AccessA"
        Me.lblAccessA.valrevexGrpIndex = 1
        '
        'lblLoopbackA
        '
        Me.lblLoopbackA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopbackA.Location = New System.Drawing.Point(7, 40)
        Me.lblLoopbackA.Name = "lblLoopbackA"
        Me.lblLoopbackA.Size = New System.Drawing.Size(137, 21)
        Me.lblLoopbackA.TabIndex = 20
        Me.lblLoopbackA.Text = "Loopback"
        Me.lblLoopbackA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopbackA.valrevexDpName = "Loopback"
        Me.lblLoopbackA.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.XmtSigStatusA)
        Me.GroupBox1.Controls.Add(Me.lblXmtSigStatusA)
        Me.GroupBox1.Controls.Add(Me.RcvSigStatusA)
        Me.GroupBox1.Controls.Add(Me.lblRcvSigStatusA)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox1.Location = New System.Drawing.Point(227, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 72)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Signaling Monitor"
        '
        'XmtSigStatusA
        '
        Me.XmtSigStatusA.BackColor = System.Drawing.SystemColors.Control
        Me.XmtSigStatusA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtSigStatusA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigStatusA.ForeColor = System.Drawing.Color.Black
        Me.XmtSigStatusA.FormatToType = valrevexLabel.FormatType.None
        Me.XmtSigStatusA.Location = New System.Drawing.Point(124, 16)
        Me.XmtSigStatusA.Name = "XmtSigStatusA"
        Me.XmtSigStatusA.Size = New System.Drawing.Size(106, 21)
        Me.XmtSigStatusA.TabIndex = 28
        Me.XmtSigStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtSigStatusA.valrevexDisableBackColor = False
        Me.XmtSigStatusA.valrevexDisableText = False
        Me.XmtSigStatusA.valrevexDpName = "XmtSigStatusA"
        Me.XmtSigStatusA.valrevexGrpIndex = 1
        '
        'lblXmtSigStatusA
        '
        Me.lblXmtSigStatusA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigStatusA.Location = New System.Drawing.Point(7, 16)
        Me.lblXmtSigStatusA.Name = "lblXmtSigStatusA"
        Me.lblXmtSigStatusA.Size = New System.Drawing.Size(134, 21)
        Me.lblXmtSigStatusA.TabIndex = 27
        Me.lblXmtSigStatusA.Text = "XMT Signaling"
        Me.lblXmtSigStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigStatusA.valrevexDpName = "XmtSigStatusA"
        Me.lblXmtSigStatusA.valrevexGrpIndex = 1
        '
        'RcvSigStatusA
        '
        Me.RcvSigStatusA.BackColor = System.Drawing.SystemColors.Control
        Me.RcvSigStatusA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvSigStatusA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigStatusA.ForeColor = System.Drawing.Color.Black
        Me.RcvSigStatusA.FormatToType = valrevexLabel.FormatType.None
        Me.RcvSigStatusA.Location = New System.Drawing.Point(124, 40)
        Me.RcvSigStatusA.Name = "RcvSigStatusA"
        Me.RcvSigStatusA.Size = New System.Drawing.Size(106, 21)
        Me.RcvSigStatusA.TabIndex = 30
        Me.RcvSigStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvSigStatusA.valrevexDisableBackColor = False
        Me.RcvSigStatusA.valrevexDisableText = False
        Me.RcvSigStatusA.valrevexDpName = "RcvSigStatusA"
        Me.RcvSigStatusA.valrevexGrpIndex = 1
        '
        'lblRcvSigStatusA
        '
        Me.lblRcvSigStatusA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigStatusA.Location = New System.Drawing.Point(7, 40)
        Me.lblRcvSigStatusA.Name = "lblRcvSigStatusA"
        Me.lblRcvSigStatusA.Size = New System.Drawing.Size(140, 21)
        Me.lblRcvSigStatusA.TabIndex = 29
        Me.lblRcvSigStatusA.Text = "RCV Signaling"
        Me.lblRcvSigStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigStatusA.valrevexDpName = "RcvSigStatusA"
        Me.lblRcvSigStatusA.valrevexGrpIndex = 1
        '
        'grbSignalSetup
        '
        Me.grbSignalSetup.Controls.Add(Me.SignalingModeA)
        Me.grbSignalSetup.Controls.Add(Me.lblSignalingModeA)
        Me.grbSignalSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalSetup.Location = New System.Drawing.Point(4, 80)
        Me.grbSignalSetup.Name = "grbSignalSetup"
        Me.grbSignalSetup.Size = New System.Drawing.Size(220, 44)
        Me.grbSignalSetup.TabIndex = 7
        Me.grbSignalSetup.TabStop = False
        Me.grbSignalSetup.Text = " Signaling Setup "
        '
        'SignalingModeA
        '
        Me.SignalingModeA.BackColor = System.Drawing.SystemColors.Window
        Me.SignalingModeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignalingModeA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalingModeA.ForeColor = System.Drawing.Color.Black
        Me.SignalingModeA.FormatToType = valrevexComboBox.FormatType.None
        Me.SignalingModeA.Location = New System.Drawing.Point(142, 16)
        Me.SignalingModeA.MaxDropDownItems = 5
        Me.SignalingModeA.Name = "SignalingModeA"
        Me.SignalingModeA.Size = New System.Drawing.Size(74, 21)
        Me.SignalingModeA.TabIndex = 9
        Me.SignalingModeA.valrevexDisableText = False
        Me.SignalingModeA.valrevexDpAdditionalValue = Nothing
        Me.SignalingModeA.valrevexDpMax = 0
        Me.SignalingModeA.valrevexDpMin = 0
        Me.SignalingModeA.valrevexDpName = "SignalingModeA"
        Me.SignalingModeA.valrevexGrpIndex = 1
        '
        'lblSignalingModeA
        '
        Me.lblSignalingModeA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignalingModeA.Location = New System.Drawing.Point(7, 16)
        Me.lblSignalingModeA.Name = "lblSignalingModeA"
        Me.lblSignalingModeA.Size = New System.Drawing.Size(157, 21)
        Me.lblSignalingModeA.TabIndex = 8
        Me.lblSignalingModeA.Text = "Signaling Type"
        Me.lblSignalingModeA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalingModeA.valrevexDpName = "SignalingModeA"
        Me.lblSignalingModeA.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.lblulawA)
        Me.grbChannelSetup.Controls.Add(Me.PCMcodeA)
        Me.grbChannelSetup.Controls.Add(Me.lblPCMcodeA)
        Me.grbChannelSetup.Controls.Add(Me.ChannelA)
        Me.grbChannelSetup.Controls.Add(Me.lblChannelA)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup.Location = New System.Drawing.Point(4, 8)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(220, 64)
        Me.grbChannelSetup.TabIndex = 2
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup "
        '
        'lblulawA
        '
        Me.lblulawA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblulawA.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblulawA.Location = New System.Drawing.Point(142, 38)
        Me.lblulawA.Name = "lblulawA"
        Me.lblulawA.Size = New System.Drawing.Size(74, 21)
        Me.lblulawA.TabIndex = 6
        Me.lblulawA.Text = "u-law"
        Me.lblulawA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblulawA.valrevexDpName = "PCMcode"
        Me.lblulawA.valrevexGrpIndex = 1
        '
        'PCMcodeA
        '
        Me.PCMcodeA.BackColor = System.Drawing.SystemColors.Window
        Me.PCMcodeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PCMcodeA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCMcodeA.ForeColor = System.Drawing.Color.Black
        Me.PCMcodeA.FormatToType = valrevexComboBox.FormatType.None
        Me.PCMcodeA.Location = New System.Drawing.Point(142, 38)
        Me.PCMcodeA.MaxDropDownItems = 5
        Me.PCMcodeA.Name = "PCMcodeA"
        Me.PCMcodeA.Size = New System.Drawing.Size(74, 21)
        Me.PCMcodeA.TabIndex = 6
        Me.PCMcodeA.valrevexDisableText = False
        Me.PCMcodeA.valrevexDpAdditionalValue = Nothing
        Me.PCMcodeA.valrevexDpMax = 0
        Me.PCMcodeA.valrevexDpMin = 0
        Me.PCMcodeA.valrevexDpName = "PCMcode"
        Me.PCMcodeA.valrevexGrpIndex = 1
        '
        'lblPCMcodeA
        '
        Me.lblPCMcodeA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCMcodeA.Location = New System.Drawing.Point(7, 38)
        Me.lblPCMcodeA.Name = "lblPCMcodeA"
        Me.lblPCMcodeA.Size = New System.Drawing.Size(160, 21)
        Me.lblPCMcodeA.TabIndex = 5
        Me.lblPCMcodeA.Text = "PCM Companding"
        Me.lblPCMcodeA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcodeA.valrevexDpName = "PCMcode"
        Me.lblPCMcodeA.valrevexGrpIndex = 1
        '
        'ChannelA
        '
        Me.ChannelA.BackColor = System.Drawing.SystemColors.Window
        Me.ChannelA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ChannelA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelA.ForeColor = System.Drawing.Color.Black
        Me.ChannelA.FormatToType = valrevexComboBox.FormatType.None
        Me.ChannelA.Location = New System.Drawing.Point(142, 16)
        Me.ChannelA.MaxDropDownItems = 26
        Me.ChannelA.Name = "ChannelA"
        Me.ChannelA.Size = New System.Drawing.Size(74, 21)
        Me.ChannelA.TabIndex = 4
        Me.ChannelA.valrevexDisableText = False
        Me.ChannelA.valrevexDpAdditionalValue = "-"
        Me.ChannelA.valrevexDpFillType = valrevexComboBox.DpFillType.FromMinToMax
        Me.ChannelA.valrevexDpMax = 24
        Me.ChannelA.valrevexDpMin = 1
        Me.ChannelA.valrevexDpName = "Channel"
        Me.ChannelA.valrevexGrpIndex = 1
        '
        'lblChannelA
        '
        Me.lblChannelA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelA.Location = New System.Drawing.Point(7, 16)
        Me.lblChannelA.Name = "lblChannelA"
        Me.lblChannelA.Size = New System.Drawing.Size(160, 21)
        Me.lblChannelA.TabIndex = 3
        Me.lblChannelA.Text = "Channel "
        Me.lblChannelA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannelA.valrevexDpName = "Channel"
        Me.lblChannelA.valrevexGrpIndex = 1
        '
        'Line2
        '
        Me.Line2.Controls.Add(Me.GroupBox5)
        Me.Line2.Controls.Add(Me.GroupBox2)
        Me.Line2.Controls.Add(Me.GroupBox3)
        Me.Line2.Controls.Add(Me.GroupBox4)
        Me.Line2.Controls.Add(Me.GroupBox6)
        Me.Line2.Location = New System.Drawing.Point(4, 23)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(466, 229)
        Me.Line2.TabIndex = 1
        Me.Line2.Text = "Line 2"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ImpedanceB)
        Me.GroupBox5.Controls.Add(Me.lblImpedanceB)
        Me.GroupBox5.Controls.Add(Me.RcvLevelB)
        Me.GroupBox5.Controls.Add(Me.XmtLevelB)
        Me.GroupBox5.Controls.Add(Me.lblRcvLevelB)
        Me.GroupBox5.Controls.Add(Me.lblXmtLevelB)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox5.Location = New System.Drawing.Point(4, 132)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(220, 84)
        Me.GroupBox5.TabIndex = 39
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " VF Setup "
        '
        'ImpedanceB
        '
        Me.ImpedanceB.BackColor = System.Drawing.SystemColors.Window
        Me.ImpedanceB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ImpedanceB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpedanceB.ForeColor = System.Drawing.Color.Black
        Me.ImpedanceB.FormatToType = valrevexComboBox.FormatType.None
        Me.ImpedanceB.Location = New System.Drawing.Point(110, 16)
        Me.ImpedanceB.MaxDropDownItems = 10
        Me.ImpedanceB.Name = "ImpedanceB"
        Me.ImpedanceB.Size = New System.Drawing.Size(106, 21)
        Me.ImpedanceB.TabIndex = 41
        Me.ImpedanceB.valrevexDisableText = False
        Me.ImpedanceB.valrevexDpAdditionalValue = Nothing
        Me.ImpedanceB.valrevexDpMax = 0
        Me.ImpedanceB.valrevexDpMin = 0
        Me.ImpedanceB.valrevexDpName = "ImpedanceB"
        Me.ImpedanceB.valrevexGrpIndex = 1
        '
        'lblImpedanceB
        '
        Me.lblImpedanceB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblImpedanceB.Location = New System.Drawing.Point(7, 16)
        Me.lblImpedanceB.Name = "lblImpedanceB"
        Me.lblImpedanceB.Size = New System.Drawing.Size(124, 21)
        Me.lblImpedanceB.TabIndex = 40
        Me.lblImpedanceB.Text = "Line Impedance"
        Me.lblImpedanceB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImpedanceB.valrevexDpName = "ImpedanceB"
        Me.lblImpedanceB.valrevexGrpIndex = 1
        '
        'RcvLevelB
        '
        Me.RcvLevelB.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevelB.DecimalPlaces = 1
        Me.RcvLevelB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevelB.ForeColor = System.Drawing.Color.Black
        Me.RcvLevelB.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevelB.Location = New System.Drawing.Point(142, 60)
        Me.RcvLevelB.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevelB.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevelB.Name = "RcvLevelB"
        Me.RcvLevelB.Size = New System.Drawing.Size(74, 21)
        Me.RcvLevelB.TabIndex = 45
        Me.RcvLevelB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevelB.valrevexDisableText = False
        Me.RcvLevelB.valrevexDpMax = 2!
        Me.RcvLevelB.valrevexDpMin = -12!
        Me.RcvLevelB.valrevexDpName = "RcvLevelB"
        Me.RcvLevelB.valrevexGrpIndex = 1
        '
        'XmtLevelB
        '
        Me.XmtLevelB.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevelB.DecimalPlaces = 1
        Me.XmtLevelB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevelB.ForeColor = System.Drawing.Color.Black
        Me.XmtLevelB.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevelB.Location = New System.Drawing.Point(142, 38)
        Me.XmtLevelB.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevelB.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevelB.Name = "XmtLevelB"
        Me.XmtLevelB.Size = New System.Drawing.Size(74, 21)
        Me.XmtLevelB.TabIndex = 43
        Me.XmtLevelB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevelB.valrevexDisableText = False
        Me.XmtLevelB.valrevexDpMax = 3!
        Me.XmtLevelB.valrevexDpMin = -10!
        Me.XmtLevelB.valrevexDpName = "XmtLevelB"
        Me.XmtLevelB.valrevexGrpIndex = 1
        '
        'lblRcvLevelB
        '
        Me.lblRcvLevelB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvLevelB.Location = New System.Drawing.Point(7, 60)
        Me.lblRcvLevelB.Name = "lblRcvLevelB"
        Me.lblRcvLevelB.Size = New System.Drawing.Size(156, 21)
        Me.lblRcvLevelB.TabIndex = 44
        Me.lblRcvLevelB.Text = "Receive Level [dBm]"
        Me.lblRcvLevelB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevelB.valrevexDpName = "RcvLevelB"
        Me.lblRcvLevelB.valrevexGrpIndex = 1
        '
        'lblXmtLevelB
        '
        Me.lblXmtLevelB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevelB.Location = New System.Drawing.Point(7, 38)
        Me.lblXmtLevelB.Name = "lblXmtLevelB"
        Me.lblXmtLevelB.Size = New System.Drawing.Size(152, 21)
        Me.lblXmtLevelB.TabIndex = 42
        Me.lblXmtLevelB.Text = "Transmit Level [dBm]"
        Me.lblXmtLevelB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevelB.valrevexDpName = "XmtLevelB"
        Me.lblXmtLevelB.valrevexGrpIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.XmtSigStatusB)
        Me.GroupBox2.Controls.Add(Me.lblXmtSigStatusB)
        Me.GroupBox2.Controls.Add(Me.RcvSigStatusB)
        Me.GroupBox2.Controls.Add(Me.lblRcvSigStatusB)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox2.Location = New System.Drawing.Point(227, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 72)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Signaling Monitor"
        '
        'XmtSigStatusB
        '
        Me.XmtSigStatusB.BackColor = System.Drawing.SystemColors.Control
        Me.XmtSigStatusB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtSigStatusB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigStatusB.ForeColor = System.Drawing.Color.Black
        Me.XmtSigStatusB.FormatToType = valrevexLabel.FormatType.None
        Me.XmtSigStatusB.Location = New System.Drawing.Point(124, 16)
        Me.XmtSigStatusB.Name = "XmtSigStatusB"
        Me.XmtSigStatusB.Size = New System.Drawing.Size(106, 21)
        Me.XmtSigStatusB.TabIndex = 31
        Me.XmtSigStatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtSigStatusB.valrevexDisableBackColor = False
        Me.XmtSigStatusB.valrevexDisableText = False
        Me.XmtSigStatusB.valrevexDpName = "XmtSigStatusB"
        Me.XmtSigStatusB.valrevexGrpIndex = 1
        '
        'lblXmtSigStatusB
        '
        Me.lblXmtSigStatusB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigStatusB.Location = New System.Drawing.Point(7, 16)
        Me.lblXmtSigStatusB.Name = "lblXmtSigStatusB"
        Me.lblXmtSigStatusB.Size = New System.Drawing.Size(127, 21)
        Me.lblXmtSigStatusB.TabIndex = 0
        Me.lblXmtSigStatusB.Text = "XMT Signaling"
        Me.lblXmtSigStatusB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigStatusB.valrevexDpName = "XmtSigStatusB"
        Me.lblXmtSigStatusB.valrevexGrpIndex = 1
        '
        'RcvSigStatusB
        '
        Me.RcvSigStatusB.BackColor = System.Drawing.SystemColors.Control
        Me.RcvSigStatusB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvSigStatusB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigStatusB.ForeColor = System.Drawing.Color.Black
        Me.RcvSigStatusB.FormatToType = valrevexLabel.FormatType.None
        Me.RcvSigStatusB.Location = New System.Drawing.Point(124, 40)
        Me.RcvSigStatusB.Name = "RcvSigStatusB"
        Me.RcvSigStatusB.Size = New System.Drawing.Size(106, 21)
        Me.RcvSigStatusB.TabIndex = 32
        Me.RcvSigStatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvSigStatusB.valrevexDisableBackColor = False
        Me.RcvSigStatusB.valrevexDisableText = False
        Me.RcvSigStatusB.valrevexDpName = "RcvSigStatusB"
        Me.RcvSigStatusB.valrevexGrpIndex = 1
        '
        'lblRcvSigStatusB
        '
        Me.lblRcvSigStatusB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigStatusB.Location = New System.Drawing.Point(7, 40)
        Me.lblRcvSigStatusB.Name = "lblRcvSigStatusB"
        Me.lblRcvSigStatusB.Size = New System.Drawing.Size(127, 21)
        Me.lblRcvSigStatusB.TabIndex = 1
        Me.lblRcvSigStatusB.Text = "RCV Signaling"
        Me.lblRcvSigStatusB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigStatusB.valrevexDpName = "RcvSigStatusB"
        Me.lblRcvSigStatusB.valrevexGrpIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.XmtTestSigB)
        Me.GroupBox3.Controls.Add(Me.lblXmtTestSigB)
        Me.GroupBox3.Controls.Add(Me.RcvTestSigB)
        Me.GroupBox3.Controls.Add(Me.lblRcvTestSigB)
        Me.GroupBox3.Controls.Add(Me.AccessB)
        Me.GroupBox3.Controls.Add(Me.LoopbackB)
        Me.GroupBox3.Controls.Add(Me.lblAccessB)
        Me.GroupBox3.Controls.Add(Me.lblLoopbackB)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox3.Location = New System.Drawing.Point(227, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(236, 116)
        Me.GroupBox3.TabIndex = 46
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Test Setup "
        '
        'XmtTestSigB
        '
        Me.XmtTestSigB.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestSigB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestSigB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestSigB.ForeColor = System.Drawing.Color.Black
        Me.XmtTestSigB.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestSigB.Location = New System.Drawing.Point(102, 62)
        Me.XmtTestSigB.MaxDropDownItems = 5
        Me.XmtTestSigB.Name = "XmtTestSigB"
        Me.XmtTestSigB.Size = New System.Drawing.Size(130, 21)
        Me.XmtTestSigB.TabIndex = 52
        Me.XmtTestSigB.valrevexDisableText = False
        Me.XmtTestSigB.valrevexDpAdditionalValue = Nothing
        Me.XmtTestSigB.valrevexDpMax = 0
        Me.XmtTestSigB.valrevexDpMin = 0
        Me.XmtTestSigB.valrevexDpName = "XmtTestSigB"
        Me.XmtTestSigB.valrevexGrpIndex = 1
        '
        'lblXmtTestSigB
        '
        Me.lblXmtTestSigB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtTestSigB.Location = New System.Drawing.Point(7, 62)
        Me.lblXmtTestSigB.Name = "lblXmtTestSigB"
        Me.lblXmtTestSigB.Size = New System.Drawing.Size(127, 21)
        Me.lblXmtTestSigB.TabIndex = 51
        Me.lblXmtTestSigB.Text = "XMT Signaling"
        Me.lblXmtTestSigB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtTestSigB.valrevexDpName = "XmtTestSigB"
        Me.lblXmtTestSigB.valrevexGrpIndex = 1
        '
        'RcvTestSigB
        '
        Me.RcvTestSigB.BackColor = System.Drawing.SystemColors.Window
        Me.RcvTestSigB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvTestSigB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestSigB.ForeColor = System.Drawing.Color.Black
        Me.RcvTestSigB.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvTestSigB.Location = New System.Drawing.Point(102, 84)
        Me.RcvTestSigB.MaxDropDownItems = 5
        Me.RcvTestSigB.Name = "RcvTestSigB"
        Me.RcvTestSigB.Size = New System.Drawing.Size(130, 21)
        Me.RcvTestSigB.TabIndex = 54
        Me.RcvTestSigB.valrevexDisableText = False
        Me.RcvTestSigB.valrevexDpAdditionalValue = Nothing
        Me.RcvTestSigB.valrevexDpMax = 0
        Me.RcvTestSigB.valrevexDpMin = 0
        Me.RcvTestSigB.valrevexDpName = "RcvTestSigB"
        Me.RcvTestSigB.valrevexGrpIndex = 1
        '
        'lblRcvTestSigB
        '
        Me.lblRcvTestSigB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvTestSigB.Location = New System.Drawing.Point(7, 84)
        Me.lblRcvTestSigB.Name = "lblRcvTestSigB"
        Me.lblRcvTestSigB.Size = New System.Drawing.Size(119, 21)
        Me.lblRcvTestSigB.TabIndex = 53
        Me.lblRcvTestSigB.Text = "RCV Signaling"
        Me.lblRcvTestSigB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvTestSigB.valrevexDpName = "RcvTestSigB"
        Me.lblRcvTestSigB.valrevexGrpIndex = 1
        '
        'AccessB
        '
        Me.AccessB.BackColor = System.Drawing.SystemColors.Window
        Me.AccessB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AccessB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessB.ForeColor = System.Drawing.Color.Black
        Me.AccessB.FormatToType = valrevexComboBox.FormatType.None
        Me.AccessB.Location = New System.Drawing.Point(102, 18)
        Me.AccessB.MaxDropDownItems = 5
        Me.AccessB.Name = "AccessB"
        Me.AccessB.Size = New System.Drawing.Size(130, 21)
        Me.AccessB.TabIndex = 48
        Me.AccessB.valrevexDisableText = False
        Me.AccessB.valrevexDpAdditionalValue = Nothing
        Me.AccessB.valrevexDpMax = 0
        Me.AccessB.valrevexDpMin = 0
        Me.AccessB.valrevexDpName = "AccessB"
        Me.AccessB.valrevexGrpIndex = 1
        '
        'LoopbackB
        '
        Me.LoopbackB.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackB.ForeColor = System.Drawing.Color.Black
        Me.LoopbackB.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackB.Location = New System.Drawing.Point(102, 40)
        Me.LoopbackB.MaxDropDownItems = 5
        Me.LoopbackB.Name = "LoopbackB"
        Me.LoopbackB.Size = New System.Drawing.Size(130, 21)
        Me.LoopbackB.TabIndex = 50
        Me.LoopbackB.valrevexDisableText = False
        Me.LoopbackB.valrevexDpAdditionalValue = Nothing
        Me.LoopbackB.valrevexDpArrayIndex = 1
        Me.LoopbackB.valrevexDpMax = 0
        Me.LoopbackB.valrevexDpMin = 0
        Me.LoopbackB.valrevexDpName = "Loopback"
        Me.LoopbackB.valrevexGrpIndex = 1
        '
        'lblAccessB
        '
        Me.lblAccessB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblAccessB.Location = New System.Drawing.Point(7, 18)
        Me.lblAccessB.Name = "lblAccessB"
        Me.lblAccessB.Size = New System.Drawing.Size(129, 21)
        Me.lblAccessB.TabIndex = 47
        Me.lblAccessB.Text = "Bantam Jack"
        Me.lblAccessB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccessB.valrevexDpName = "AccessB"
        Me.lblAccessB.valrevexGrpIndex = 1
        '
        'lblLoopbackB
        '
        Me.lblLoopbackB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopbackB.Location = New System.Drawing.Point(7, 40)
        Me.lblLoopbackB.Name = "lblLoopbackB"
        Me.lblLoopbackB.Size = New System.Drawing.Size(131, 21)
        Me.lblLoopbackB.TabIndex = 49
        Me.lblLoopbackB.Text = "Loopback"
        Me.lblLoopbackB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopbackB.valrevexDpArrayIndex = 1
        Me.lblLoopbackB.valrevexDpName = "Loopback"
        Me.lblLoopbackB.valrevexGrpIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.SignalingModeB)
        Me.GroupBox4.Controls.Add(Me.lblSignalingModeB)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox4.Location = New System.Drawing.Point(4, 80)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(220, 44)
        Me.GroupBox4.TabIndex = 36
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Signaling Setup "
        '
        'SignalingModeB
        '
        Me.SignalingModeB.BackColor = System.Drawing.SystemColors.Window
        Me.SignalingModeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignalingModeB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalingModeB.ForeColor = System.Drawing.Color.Black
        Me.SignalingModeB.FormatToType = valrevexComboBox.FormatType.None
        Me.SignalingModeB.Location = New System.Drawing.Point(142, 16)
        Me.SignalingModeB.MaxDropDownItems = 5
        Me.SignalingModeB.Name = "SignalingModeB"
        Me.SignalingModeB.Size = New System.Drawing.Size(74, 21)
        Me.SignalingModeB.TabIndex = 38
        Me.SignalingModeB.valrevexDisableText = False
        Me.SignalingModeB.valrevexDpAdditionalValue = Nothing
        Me.SignalingModeB.valrevexDpMax = 0
        Me.SignalingModeB.valrevexDpMin = 0
        Me.SignalingModeB.valrevexDpName = "SignalingModeB"
        Me.SignalingModeB.valrevexGrpIndex = 1
        '
        'lblSignalingModeB
        '
        Me.lblSignalingModeB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignalingModeB.Location = New System.Drawing.Point(7, 16)
        Me.lblSignalingModeB.Name = "lblSignalingModeB"
        Me.lblSignalingModeB.Size = New System.Drawing.Size(153, 21)
        Me.lblSignalingModeB.TabIndex = 37
        Me.lblSignalingModeB.Text = "Signaling Type"
        Me.lblSignalingModeB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalingModeB.valrevexDpName = "SignalingModeB"
        Me.lblSignalingModeB.valrevexGrpIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblulawB)
        Me.GroupBox6.Controls.Add(Me.PCMcodeB)
        Me.GroupBox6.Controls.Add(Me.lblPCMcodeB)
        Me.GroupBox6.Controls.Add(Me.ChannelB)
        Me.GroupBox6.Controls.Add(Me.lblChannelB)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox6.Location = New System.Drawing.Point(4, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(220, 64)
        Me.GroupBox6.TabIndex = 31
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Channel Setup "
        '
        'lblulawB
        '
        Me.lblulawB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblulawB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblulawB.Location = New System.Drawing.Point(142, 38)
        Me.lblulawB.Name = "lblulawB"
        Me.lblulawB.Size = New System.Drawing.Size(74, 21)
        Me.lblulawB.TabIndex = 35
        Me.lblulawB.Text = "u-law"
        Me.lblulawB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblulawB.valrevexDpArrayIndex = 1
        Me.lblulawB.valrevexDpName = "PCMcode"
        Me.lblulawB.valrevexGrpIndex = 1
        '
        'PCMcodeB
        '
        Me.PCMcodeB.BackColor = System.Drawing.SystemColors.Window
        Me.PCMcodeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PCMcodeB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCMcodeB.ForeColor = System.Drawing.Color.Black
        Me.PCMcodeB.FormatToType = valrevexComboBox.FormatType.None
        Me.PCMcodeB.Location = New System.Drawing.Point(142, 38)
        Me.PCMcodeB.MaxDropDownItems = 5
        Me.PCMcodeB.Name = "PCMcodeB"
        Me.PCMcodeB.Size = New System.Drawing.Size(74, 21)
        Me.PCMcodeB.TabIndex = 35
        Me.PCMcodeB.valrevexDisableText = False
        Me.PCMcodeB.valrevexDpAdditionalValue = Nothing
        Me.PCMcodeB.valrevexDpArrayIndex = 1
        Me.PCMcodeB.valrevexDpMax = 0
        Me.PCMcodeB.valrevexDpMin = 0
        Me.PCMcodeB.valrevexDpName = "PCMcode"
        Me.PCMcodeB.valrevexGrpIndex = 1
        '
        'lblPCMcodeB
        '
        Me.lblPCMcodeB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCMcodeB.Location = New System.Drawing.Point(7, 38)
        Me.lblPCMcodeB.Name = "lblPCMcodeB"
        Me.lblPCMcodeB.Size = New System.Drawing.Size(160, 21)
        Me.lblPCMcodeB.TabIndex = 34
        Me.lblPCMcodeB.Text = "PCM Companding"
        Me.lblPCMcodeB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcodeB.valrevexDpArrayIndex = 1
        Me.lblPCMcodeB.valrevexDpName = "PCMcode"
        Me.lblPCMcodeB.valrevexGrpIndex = 1
        '
        'ChannelB
        '
        Me.ChannelB.BackColor = System.Drawing.SystemColors.Window
        Me.ChannelB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ChannelB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelB.ForeColor = System.Drawing.Color.Black
        Me.ChannelB.FormatToType = valrevexComboBox.FormatType.None
        Me.ChannelB.Location = New System.Drawing.Point(142, 16)
        Me.ChannelB.MaxDropDownItems = 26
        Me.ChannelB.Name = "ChannelB"
        Me.ChannelB.Size = New System.Drawing.Size(74, 21)
        Me.ChannelB.TabIndex = 33
        Me.ChannelB.valrevexDisableText = False
        Me.ChannelB.valrevexDpAdditionalValue = "-"
        Me.ChannelB.valrevexDpArrayIndex = 1
        Me.ChannelB.valrevexDpFillType = valrevexComboBox.DpFillType.FromMinToMax
        Me.ChannelB.valrevexDpMax = 24
        Me.ChannelB.valrevexDpMin = 1
        Me.ChannelB.valrevexDpName = "Channel"
        Me.ChannelB.valrevexGrpIndex = 1
        '
        'lblChannelB
        '
        Me.lblChannelB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelB.Location = New System.Drawing.Point(7, 16)
        Me.lblChannelB.Name = "lblChannelB"
        Me.lblChannelB.Size = New System.Drawing.Size(160, 21)
        Me.lblChannelB.TabIndex = 32
        Me.lblChannelB.Text = "Channel "
        Me.lblChannelB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannelB.valrevexDpArrayIndex = 1
        Me.lblChannelB.valrevexDpName = "Channel"
        Me.lblChannelB.valrevexGrpIndex = 1
        '
        'Line3
        '
        Me.Line3.Controls.Add(Me.GroupBox7)
        Me.Line3.Controls.Add(Me.GroupBox8)
        Me.Line3.Controls.Add(Me.GroupBox9)
        Me.Line3.Controls.Add(Me.GroupBox10)
        Me.Line3.Controls.Add(Me.GroupBox11)
        Me.Line3.Location = New System.Drawing.Point(4, 23)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(466, 229)
        Me.Line3.TabIndex = 2
        Me.Line3.Text = "Line 3"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ImpedanceC)
        Me.GroupBox7.Controls.Add(Me.lblImpedanceC)
        Me.GroupBox7.Controls.Add(Me.RcvLevelC)
        Me.GroupBox7.Controls.Add(Me.XmtLevelC)
        Me.GroupBox7.Controls.Add(Me.lblRcvLevelC)
        Me.GroupBox7.Controls.Add(Me.lblXmtLevelC)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox7.Location = New System.Drawing.Point(4, 132)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(220, 84)
        Me.GroupBox7.TabIndex = 64
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = " VF Setup "
        '
        'ImpedanceC
        '
        Me.ImpedanceC.BackColor = System.Drawing.SystemColors.Window
        Me.ImpedanceC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ImpedanceC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpedanceC.ForeColor = System.Drawing.Color.Black
        Me.ImpedanceC.FormatToType = valrevexComboBox.FormatType.None
        Me.ImpedanceC.Location = New System.Drawing.Point(110, 16)
        Me.ImpedanceC.MaxDropDownItems = 10
        Me.ImpedanceC.Name = "ImpedanceC"
        Me.ImpedanceC.Size = New System.Drawing.Size(106, 21)
        Me.ImpedanceC.TabIndex = 66
        Me.ImpedanceC.valrevexDisableText = False
        Me.ImpedanceC.valrevexDpAdditionalValue = Nothing
        Me.ImpedanceC.valrevexDpMax = 0
        Me.ImpedanceC.valrevexDpMin = 0
        Me.ImpedanceC.valrevexDpName = "ImpedanceC"
        Me.ImpedanceC.valrevexGrpIndex = 1
        '
        'lblImpedanceC
        '
        Me.lblImpedanceC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblImpedanceC.Location = New System.Drawing.Point(7, 16)
        Me.lblImpedanceC.Name = "lblImpedanceC"
        Me.lblImpedanceC.Size = New System.Drawing.Size(124, 21)
        Me.lblImpedanceC.TabIndex = 65
        Me.lblImpedanceC.Text = "Line Impedance"
        Me.lblImpedanceC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImpedanceC.valrevexDpName = "ImpedanceC"
        Me.lblImpedanceC.valrevexGrpIndex = 1
        '
        'RcvLevelC
        '
        Me.RcvLevelC.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevelC.DecimalPlaces = 1
        Me.RcvLevelC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevelC.ForeColor = System.Drawing.Color.Black
        Me.RcvLevelC.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevelC.Location = New System.Drawing.Point(142, 60)
        Me.RcvLevelC.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevelC.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevelC.Name = "RcvLevelC"
        Me.RcvLevelC.Size = New System.Drawing.Size(74, 21)
        Me.RcvLevelC.TabIndex = 70
        Me.RcvLevelC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevelC.valrevexDisableText = False
        Me.RcvLevelC.valrevexDpMax = 2!
        Me.RcvLevelC.valrevexDpMin = -12!
        Me.RcvLevelC.valrevexDpName = "RcvLevelC"
        Me.RcvLevelC.valrevexGrpIndex = 1
        '
        'XmtLevelC
        '
        Me.XmtLevelC.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevelC.DecimalPlaces = 1
        Me.XmtLevelC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevelC.ForeColor = System.Drawing.Color.Black
        Me.XmtLevelC.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevelC.Location = New System.Drawing.Point(142, 38)
        Me.XmtLevelC.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevelC.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevelC.Name = "XmtLevelC"
        Me.XmtLevelC.Size = New System.Drawing.Size(74, 21)
        Me.XmtLevelC.TabIndex = 68
        Me.XmtLevelC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevelC.valrevexDisableText = False
        Me.XmtLevelC.valrevexDpMax = 3!
        Me.XmtLevelC.valrevexDpMin = -10!
        Me.XmtLevelC.valrevexDpName = "XmtLevelC"
        Me.XmtLevelC.valrevexGrpIndex = 1
        '
        'lblRcvLevelC
        '
        Me.lblRcvLevelC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvLevelC.Location = New System.Drawing.Point(7, 60)
        Me.lblRcvLevelC.Name = "lblRcvLevelC"
        Me.lblRcvLevelC.Size = New System.Drawing.Size(156, 21)
        Me.lblRcvLevelC.TabIndex = 69
        Me.lblRcvLevelC.Text = "Receive Level [dBm]"
        Me.lblRcvLevelC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevelC.valrevexDpName = "RcvLevelC"
        Me.lblRcvLevelC.valrevexGrpIndex = 1
        '
        'lblXmtLevelC
        '
        Me.lblXmtLevelC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevelC.Location = New System.Drawing.Point(7, 38)
        Me.lblXmtLevelC.Name = "lblXmtLevelC"
        Me.lblXmtLevelC.Size = New System.Drawing.Size(152, 21)
        Me.lblXmtLevelC.TabIndex = 67
        Me.lblXmtLevelC.Text = "Transmit Level [dBm]"
        Me.lblXmtLevelC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevelC.valrevexDpName = "XmtLevelC"
        Me.lblXmtLevelC.valrevexGrpIndex = 1
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.XmtSigStatusC)
        Me.GroupBox8.Controls.Add(Me.lblXmtSigStatusC)
        Me.GroupBox8.Controls.Add(Me.RcvSigStatusC)
        Me.GroupBox8.Controls.Add(Me.lblRcvSigStatusC)
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox8.Location = New System.Drawing.Point(227, 144)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(236, 72)
        Me.GroupBox8.TabIndex = 80
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = " Signaling Monitor"
        '
        'XmtSigStatusC
        '
        Me.XmtSigStatusC.BackColor = System.Drawing.SystemColors.Control
        Me.XmtSigStatusC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtSigStatusC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigStatusC.ForeColor = System.Drawing.Color.Black
        Me.XmtSigStatusC.FormatToType = valrevexLabel.FormatType.None
        Me.XmtSigStatusC.Location = New System.Drawing.Point(124, 16)
        Me.XmtSigStatusC.Name = "XmtSigStatusC"
        Me.XmtSigStatusC.Size = New System.Drawing.Size(106, 21)
        Me.XmtSigStatusC.TabIndex = 82
        Me.XmtSigStatusC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtSigStatusC.valrevexDisableBackColor = False
        Me.XmtSigStatusC.valrevexDisableText = False
        Me.XmtSigStatusC.valrevexDpName = "XmtSigStatusC"
        Me.XmtSigStatusC.valrevexGrpIndex = 1
        '
        'lblXmtSigStatusC
        '
        Me.lblXmtSigStatusC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigStatusC.Location = New System.Drawing.Point(7, 16)
        Me.lblXmtSigStatusC.Name = "lblXmtSigStatusC"
        Me.lblXmtSigStatusC.Size = New System.Drawing.Size(127, 21)
        Me.lblXmtSigStatusC.TabIndex = 81
        Me.lblXmtSigStatusC.Text = "XMT Signaling"
        Me.lblXmtSigStatusC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigStatusC.valrevexDpName = "XmtSigStatusC"
        Me.lblXmtSigStatusC.valrevexGrpIndex = 1
        '
        'RcvSigStatusC
        '
        Me.RcvSigStatusC.BackColor = System.Drawing.SystemColors.Control
        Me.RcvSigStatusC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvSigStatusC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigStatusC.ForeColor = System.Drawing.Color.Black
        Me.RcvSigStatusC.FormatToType = valrevexLabel.FormatType.None
        Me.RcvSigStatusC.Location = New System.Drawing.Point(124, 40)
        Me.RcvSigStatusC.Name = "RcvSigStatusC"
        Me.RcvSigStatusC.Size = New System.Drawing.Size(106, 21)
        Me.RcvSigStatusC.TabIndex = 84
        Me.RcvSigStatusC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvSigStatusC.valrevexDisableBackColor = False
        Me.RcvSigStatusC.valrevexDisableText = False
        Me.RcvSigStatusC.valrevexDpName = "RcvSigStatusC"
        Me.RcvSigStatusC.valrevexGrpIndex = 1
        '
        'lblRcvSigStatusC
        '
        Me.lblRcvSigStatusC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigStatusC.Location = New System.Drawing.Point(7, 40)
        Me.lblRcvSigStatusC.Name = "lblRcvSigStatusC"
        Me.lblRcvSigStatusC.Size = New System.Drawing.Size(127, 21)
        Me.lblRcvSigStatusC.TabIndex = 83
        Me.lblRcvSigStatusC.Text = "RCV Signaling"
        Me.lblRcvSigStatusC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigStatusC.valrevexDpName = "RcvSigStatusC"
        Me.lblRcvSigStatusC.valrevexGrpIndex = 1
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.XmtTestSigC)
        Me.GroupBox9.Controls.Add(Me.lblXmtTestSigC)
        Me.GroupBox9.Controls.Add(Me.RcvTestSigC)
        Me.GroupBox9.Controls.Add(Me.lblRcvTestSigC)
        Me.GroupBox9.Controls.Add(Me.AccessC)
        Me.GroupBox9.Controls.Add(Me.LoopbackC)
        Me.GroupBox9.Controls.Add(Me.lblAccessC)
        Me.GroupBox9.Controls.Add(Me.lblLoopbackC)
        Me.GroupBox9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox9.Location = New System.Drawing.Point(227, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(236, 116)
        Me.GroupBox9.TabIndex = 71
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = " Test Setup "
        '
        'XmtTestSigC
        '
        Me.XmtTestSigC.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestSigC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestSigC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestSigC.ForeColor = System.Drawing.Color.Black
        Me.XmtTestSigC.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestSigC.Location = New System.Drawing.Point(102, 62)
        Me.XmtTestSigC.MaxDropDownItems = 5
        Me.XmtTestSigC.Name = "XmtTestSigC"
        Me.XmtTestSigC.Size = New System.Drawing.Size(130, 21)
        Me.XmtTestSigC.TabIndex = 77
        Me.XmtTestSigC.valrevexDisableText = False
        Me.XmtTestSigC.valrevexDpAdditionalValue = Nothing
        Me.XmtTestSigC.valrevexDpMax = 0
        Me.XmtTestSigC.valrevexDpMin = 0
        Me.XmtTestSigC.valrevexDpName = "XmtTestSigC"
        Me.XmtTestSigC.valrevexGrpIndex = 1
        '
        'lblXmtTestSigC
        '
        Me.lblXmtTestSigC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtTestSigC.Location = New System.Drawing.Point(7, 62)
        Me.lblXmtTestSigC.Name = "lblXmtTestSigC"
        Me.lblXmtTestSigC.Size = New System.Drawing.Size(127, 21)
        Me.lblXmtTestSigC.TabIndex = 76
        Me.lblXmtTestSigC.Text = "XMT Signaling"
        Me.lblXmtTestSigC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtTestSigC.valrevexDpName = "XmtTestSigC"
        Me.lblXmtTestSigC.valrevexGrpIndex = 1
        '
        'RcvTestSigC
        '
        Me.RcvTestSigC.BackColor = System.Drawing.SystemColors.Window
        Me.RcvTestSigC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvTestSigC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestSigC.ForeColor = System.Drawing.Color.Black
        Me.RcvTestSigC.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvTestSigC.Location = New System.Drawing.Point(102, 84)
        Me.RcvTestSigC.MaxDropDownItems = 5
        Me.RcvTestSigC.Name = "RcvTestSigC"
        Me.RcvTestSigC.Size = New System.Drawing.Size(130, 21)
        Me.RcvTestSigC.TabIndex = 79
        Me.RcvTestSigC.valrevexDisableText = False
        Me.RcvTestSigC.valrevexDpAdditionalValue = Nothing
        Me.RcvTestSigC.valrevexDpMax = 0
        Me.RcvTestSigC.valrevexDpMin = 0
        Me.RcvTestSigC.valrevexDpName = "RcvTestSigC"
        Me.RcvTestSigC.valrevexGrpIndex = 1
        '
        'lblRcvTestSigC
        '
        Me.lblRcvTestSigC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvTestSigC.Location = New System.Drawing.Point(7, 84)
        Me.lblRcvTestSigC.Name = "lblRcvTestSigC"
        Me.lblRcvTestSigC.Size = New System.Drawing.Size(119, 21)
        Me.lblRcvTestSigC.TabIndex = 78
        Me.lblRcvTestSigC.Text = "RCV Signaling"
        Me.lblRcvTestSigC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvTestSigC.valrevexDpName = "RcvTestSigC"
        Me.lblRcvTestSigC.valrevexGrpIndex = 1
        '
        'AccessC
        '
        Me.AccessC.BackColor = System.Drawing.SystemColors.Window
        Me.AccessC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AccessC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessC.ForeColor = System.Drawing.Color.Black
        Me.AccessC.FormatToType = valrevexComboBox.FormatType.None
        Me.AccessC.Location = New System.Drawing.Point(102, 18)
        Me.AccessC.MaxDropDownItems = 5
        Me.AccessC.Name = "AccessC"
        Me.AccessC.Size = New System.Drawing.Size(130, 21)
        Me.AccessC.TabIndex = 73
        Me.AccessC.valrevexDisableText = False
        Me.AccessC.valrevexDpAdditionalValue = Nothing
        Me.AccessC.valrevexDpMax = 0
        Me.AccessC.valrevexDpMin = 0
        Me.AccessC.valrevexDpName = "AccessC"
        Me.AccessC.valrevexGrpIndex = 1
        '
        'LoopbackC
        '
        Me.LoopbackC.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackC.ForeColor = System.Drawing.Color.Black
        Me.LoopbackC.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackC.Location = New System.Drawing.Point(102, 40)
        Me.LoopbackC.MaxDropDownItems = 5
        Me.LoopbackC.Name = "LoopbackC"
        Me.LoopbackC.Size = New System.Drawing.Size(130, 21)
        Me.LoopbackC.TabIndex = 75
        Me.LoopbackC.valrevexDisableText = False
        Me.LoopbackC.valrevexDpAdditionalValue = Nothing
        Me.LoopbackC.valrevexDpArrayIndex = 2
        Me.LoopbackC.valrevexDpMax = 0
        Me.LoopbackC.valrevexDpMin = 0
        Me.LoopbackC.valrevexDpName = "Loopback"
        Me.LoopbackC.valrevexGrpIndex = 1
        '
        'lblAccessC
        '
        Me.lblAccessC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblAccessC.Location = New System.Drawing.Point(7, 18)
        Me.lblAccessC.Name = "lblAccessC"
        Me.lblAccessC.Size = New System.Drawing.Size(129, 21)
        Me.lblAccessC.TabIndex = 72
        Me.lblAccessC.Text = "Bantam Jack"
        Me.lblAccessC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccessC.valrevexDpName = "AccessC"
        Me.lblAccessC.valrevexGrpIndex = 1
        '
        'lblLoopbackC
        '
        Me.lblLoopbackC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopbackC.Location = New System.Drawing.Point(7, 40)
        Me.lblLoopbackC.Name = "lblLoopbackC"
        Me.lblLoopbackC.Size = New System.Drawing.Size(131, 21)
        Me.lblLoopbackC.TabIndex = 74
        Me.lblLoopbackC.Text = "Loopback"
        Me.lblLoopbackC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopbackC.valrevexDpArrayIndex = 2
        Me.lblLoopbackC.valrevexDpName = "Loopback"
        Me.lblLoopbackC.valrevexGrpIndex = 1
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.SignalingModeC)
        Me.GroupBox10.Controls.Add(Me.lblSignalingModeC)
        Me.GroupBox10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox10.Location = New System.Drawing.Point(4, 80)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(220, 44)
        Me.GroupBox10.TabIndex = 61
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = " Signaling Setup "
        '
        'SignalingModeC
        '
        Me.SignalingModeC.BackColor = System.Drawing.SystemColors.Window
        Me.SignalingModeC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignalingModeC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalingModeC.ForeColor = System.Drawing.Color.Black
        Me.SignalingModeC.FormatToType = valrevexComboBox.FormatType.None
        Me.SignalingModeC.Location = New System.Drawing.Point(142, 16)
        Me.SignalingModeC.MaxDropDownItems = 5
        Me.SignalingModeC.Name = "SignalingModeC"
        Me.SignalingModeC.Size = New System.Drawing.Size(74, 21)
        Me.SignalingModeC.TabIndex = 63
        Me.SignalingModeC.valrevexDisableText = False
        Me.SignalingModeC.valrevexDpAdditionalValue = Nothing
        Me.SignalingModeC.valrevexDpMax = 0
        Me.SignalingModeC.valrevexDpMin = 0
        Me.SignalingModeC.valrevexDpName = "SignalingModeC"
        Me.SignalingModeC.valrevexGrpIndex = 1
        '
        'lblSignalingModeC
        '
        Me.lblSignalingModeC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignalingModeC.Location = New System.Drawing.Point(7, 16)
        Me.lblSignalingModeC.Name = "lblSignalingModeC"
        Me.lblSignalingModeC.Size = New System.Drawing.Size(153, 21)
        Me.lblSignalingModeC.TabIndex = 62
        Me.lblSignalingModeC.Text = "Signaling Type"
        Me.lblSignalingModeC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalingModeC.valrevexDpName = "SignalingModeC"
        Me.lblSignalingModeC.valrevexGrpIndex = 1
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblulawC)
        Me.GroupBox11.Controls.Add(Me.PCMcodeC)
        Me.GroupBox11.Controls.Add(Me.lblPCMcodeC)
        Me.GroupBox11.Controls.Add(Me.ChannelC)
        Me.GroupBox11.Controls.Add(Me.lblChannelC)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox11.Location = New System.Drawing.Point(4, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(220, 64)
        Me.GroupBox11.TabIndex = 56
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = " Channel Setup "
        '
        'lblulawC
        '
        Me.lblulawC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblulawC.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblulawC.Location = New System.Drawing.Point(142, 38)
        Me.lblulawC.Name = "lblulawC"
        Me.lblulawC.Size = New System.Drawing.Size(74, 21)
        Me.lblulawC.TabIndex = 60
        Me.lblulawC.Text = "u-law"
        Me.lblulawC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblulawC.valrevexDpArrayIndex = 2
        Me.lblulawC.valrevexDpName = "PCMcode"
        Me.lblulawC.valrevexGrpIndex = 1
        '
        'PCMcodeC
        '
        Me.PCMcodeC.BackColor = System.Drawing.SystemColors.Window
        Me.PCMcodeC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PCMcodeC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCMcodeC.ForeColor = System.Drawing.Color.Black
        Me.PCMcodeC.FormatToType = valrevexComboBox.FormatType.None
        Me.PCMcodeC.Location = New System.Drawing.Point(142, 38)
        Me.PCMcodeC.MaxDropDownItems = 5
        Me.PCMcodeC.Name = "PCMcodeC"
        Me.PCMcodeC.Size = New System.Drawing.Size(74, 21)
        Me.PCMcodeC.TabIndex = 60
        Me.PCMcodeC.valrevexDisableText = False
        Me.PCMcodeC.valrevexDpAdditionalValue = Nothing
        Me.PCMcodeC.valrevexDpArrayIndex = 2
        Me.PCMcodeC.valrevexDpMax = 0
        Me.PCMcodeC.valrevexDpMin = 0
        Me.PCMcodeC.valrevexDpName = "PCMcode"
        Me.PCMcodeC.valrevexGrpIndex = 1
        '
        'lblPCMcodeC
        '
        Me.lblPCMcodeC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCMcodeC.Location = New System.Drawing.Point(7, 38)
        Me.lblPCMcodeC.Name = "lblPCMcodeC"
        Me.lblPCMcodeC.Size = New System.Drawing.Size(160, 21)
        Me.lblPCMcodeC.TabIndex = 59
        Me.lblPCMcodeC.Text = "PCM Companding"
        Me.lblPCMcodeC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcodeC.valrevexDpArrayIndex = 2
        Me.lblPCMcodeC.valrevexDpName = "PCMcode"
        Me.lblPCMcodeC.valrevexGrpIndex = 1
        '
        'ChannelC
        '
        Me.ChannelC.BackColor = System.Drawing.SystemColors.Window
        Me.ChannelC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ChannelC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelC.ForeColor = System.Drawing.Color.Black
        Me.ChannelC.FormatToType = valrevexComboBox.FormatType.None
        Me.ChannelC.Location = New System.Drawing.Point(142, 16)
        Me.ChannelC.MaxDropDownItems = 26
        Me.ChannelC.Name = "ChannelC"
        Me.ChannelC.Size = New System.Drawing.Size(74, 21)
        Me.ChannelC.TabIndex = 58
        Me.ChannelC.valrevexDisableText = False
        Me.ChannelC.valrevexDpAdditionalValue = "-"
        Me.ChannelC.valrevexDpArrayIndex = 2
        Me.ChannelC.valrevexDpFillType = valrevexComboBox.DpFillType.FromMinToMax
        Me.ChannelC.valrevexDpMax = 24
        Me.ChannelC.valrevexDpMin = 1
        Me.ChannelC.valrevexDpName = "Channel"
        Me.ChannelC.valrevexGrpIndex = 1
        '
        'lblChannelC
        '
        Me.lblChannelC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelC.Location = New System.Drawing.Point(7, 16)
        Me.lblChannelC.Name = "lblChannelC"
        Me.lblChannelC.Size = New System.Drawing.Size(160, 21)
        Me.lblChannelC.TabIndex = 57
        Me.lblChannelC.Text = "Channel "
        Me.lblChannelC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannelC.valrevexDpArrayIndex = 2
        Me.lblChannelC.valrevexDpName = "Channel"
        Me.lblChannelC.valrevexGrpIndex = 1
        '
        'Line4
        '
        Me.Line4.Controls.Add(Me.GroupBox12)
        Me.Line4.Controls.Add(Me.GroupBox13)
        Me.Line4.Controls.Add(Me.GroupBox14)
        Me.Line4.Controls.Add(Me.GroupBox15)
        Me.Line4.Controls.Add(Me.GroupBox16)
        Me.Line4.Location = New System.Drawing.Point(4, 23)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(466, 229)
        Me.Line4.TabIndex = 3
        Me.Line4.Text = "Line 4"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ImpedanceD)
        Me.GroupBox12.Controls.Add(Me.lblImpedanceD)
        Me.GroupBox12.Controls.Add(Me.RcvLevelD)
        Me.GroupBox12.Controls.Add(Me.XmtLevelD)
        Me.GroupBox12.Controls.Add(Me.lblRcvLevelD)
        Me.GroupBox12.Controls.Add(Me.lblXmtLevelD)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox12.Location = New System.Drawing.Point(4, 132)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(220, 84)
        Me.GroupBox12.TabIndex = 93
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = " VF Setup "
        '
        'ImpedanceD
        '
        Me.ImpedanceD.BackColor = System.Drawing.SystemColors.Window
        Me.ImpedanceD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ImpedanceD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpedanceD.ForeColor = System.Drawing.Color.Black
        Me.ImpedanceD.FormatToType = valrevexComboBox.FormatType.None
        Me.ImpedanceD.Location = New System.Drawing.Point(110, 16)
        Me.ImpedanceD.MaxDropDownItems = 10
        Me.ImpedanceD.Name = "ImpedanceD"
        Me.ImpedanceD.Size = New System.Drawing.Size(106, 21)
        Me.ImpedanceD.TabIndex = 95
        Me.ImpedanceD.valrevexDisableText = False
        Me.ImpedanceD.valrevexDpAdditionalValue = Nothing
        Me.ImpedanceD.valrevexDpMax = 0
        Me.ImpedanceD.valrevexDpMin = 0
        Me.ImpedanceD.valrevexDpName = "ImpedanceD"
        Me.ImpedanceD.valrevexGrpIndex = 1
        '
        'lblImpedanceD
        '
        Me.lblImpedanceD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblImpedanceD.Location = New System.Drawing.Point(7, 16)
        Me.lblImpedanceD.Name = "lblImpedanceD"
        Me.lblImpedanceD.Size = New System.Drawing.Size(124, 21)
        Me.lblImpedanceD.TabIndex = 94
        Me.lblImpedanceD.Text = "Line Impedance"
        Me.lblImpedanceD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImpedanceD.valrevexDpName = "ImpedanceD"
        Me.lblImpedanceD.valrevexGrpIndex = 1
        '
        'RcvLevelD
        '
        Me.RcvLevelD.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevelD.DecimalPlaces = 1
        Me.RcvLevelD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevelD.ForeColor = System.Drawing.Color.Black
        Me.RcvLevelD.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevelD.Location = New System.Drawing.Point(142, 60)
        Me.RcvLevelD.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevelD.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevelD.Name = "RcvLevelD"
        Me.RcvLevelD.Size = New System.Drawing.Size(74, 21)
        Me.RcvLevelD.TabIndex = 99
        Me.RcvLevelD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevelD.valrevexDisableText = False
        Me.RcvLevelD.valrevexDpMax = 2!
        Me.RcvLevelD.valrevexDpMin = -12!
        Me.RcvLevelD.valrevexDpName = "RcvLevelD"
        Me.RcvLevelD.valrevexGrpIndex = 1
        '
        'XmtLevelD
        '
        Me.XmtLevelD.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevelD.DecimalPlaces = 1
        Me.XmtLevelD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevelD.ForeColor = System.Drawing.Color.Black
        Me.XmtLevelD.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevelD.Location = New System.Drawing.Point(142, 38)
        Me.XmtLevelD.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevelD.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevelD.Name = "XmtLevelD"
        Me.XmtLevelD.Size = New System.Drawing.Size(74, 21)
        Me.XmtLevelD.TabIndex = 97
        Me.XmtLevelD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevelD.valrevexDisableText = False
        Me.XmtLevelD.valrevexDpMax = 3!
        Me.XmtLevelD.valrevexDpMin = -10!
        Me.XmtLevelD.valrevexDpName = "XmtLevelD"
        Me.XmtLevelD.valrevexGrpIndex = 1
        '
        'lblRcvLevelD
        '
        Me.lblRcvLevelD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvLevelD.Location = New System.Drawing.Point(7, 60)
        Me.lblRcvLevelD.Name = "lblRcvLevelD"
        Me.lblRcvLevelD.Size = New System.Drawing.Size(156, 21)
        Me.lblRcvLevelD.TabIndex = 98
        Me.lblRcvLevelD.Text = "Receive Level [dBm]"
        Me.lblRcvLevelD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevelD.valrevexDpName = "RcvLevelD"
        Me.lblRcvLevelD.valrevexGrpIndex = 1
        '
        'lblXmtLevelD
        '
        Me.lblXmtLevelD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevelD.Location = New System.Drawing.Point(7, 38)
        Me.lblXmtLevelD.Name = "lblXmtLevelD"
        Me.lblXmtLevelD.Size = New System.Drawing.Size(152, 21)
        Me.lblXmtLevelD.TabIndex = 96
        Me.lblXmtLevelD.Text = "Transmit Level [dBm]"
        Me.lblXmtLevelD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevelD.valrevexDpName = "XmtLevelD"
        Me.lblXmtLevelD.valrevexGrpIndex = 1
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.XmtSigStatusD)
        Me.GroupBox13.Controls.Add(Me.lblXmtSigStatusD)
        Me.GroupBox13.Controls.Add(Me.RcvSigStatusD)
        Me.GroupBox13.Controls.Add(Me.lblRcvSigStatusD)
        Me.GroupBox13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox13.Location = New System.Drawing.Point(227, 144)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(236, 72)
        Me.GroupBox13.TabIndex = 109
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = " Signaling Monitor"
        '
        'XmtSigStatusD
        '
        Me.XmtSigStatusD.BackColor = System.Drawing.SystemColors.Control
        Me.XmtSigStatusD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtSigStatusD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigStatusD.ForeColor = System.Drawing.Color.Black
        Me.XmtSigStatusD.FormatToType = valrevexLabel.FormatType.None
        Me.XmtSigStatusD.Location = New System.Drawing.Point(124, 16)
        Me.XmtSigStatusD.Name = "XmtSigStatusD"
        Me.XmtSigStatusD.Size = New System.Drawing.Size(106, 21)
        Me.XmtSigStatusD.TabIndex = 111
        Me.XmtSigStatusD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtSigStatusD.valrevexDisableBackColor = False
        Me.XmtSigStatusD.valrevexDisableText = False
        Me.XmtSigStatusD.valrevexDpName = "XmtSigStatusD"
        Me.XmtSigStatusD.valrevexGrpIndex = 1
        '
        'lblXmtSigStatusD
        '
        Me.lblXmtSigStatusD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigStatusD.Location = New System.Drawing.Point(7, 16)
        Me.lblXmtSigStatusD.Name = "lblXmtSigStatusD"
        Me.lblXmtSigStatusD.Size = New System.Drawing.Size(127, 21)
        Me.lblXmtSigStatusD.TabIndex = 110
        Me.lblXmtSigStatusD.Text = "XMT Signaling"
        Me.lblXmtSigStatusD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigStatusD.valrevexDpName = "XmtSigStatusD"
        Me.lblXmtSigStatusD.valrevexGrpIndex = 1
        '
        'RcvSigStatusD
        '
        Me.RcvSigStatusD.BackColor = System.Drawing.SystemColors.Control
        Me.RcvSigStatusD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvSigStatusD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigStatusD.ForeColor = System.Drawing.Color.Black
        Me.RcvSigStatusD.FormatToType = valrevexLabel.FormatType.None
        Me.RcvSigStatusD.Location = New System.Drawing.Point(124, 40)
        Me.RcvSigStatusD.Name = "RcvSigStatusD"
        Me.RcvSigStatusD.Size = New System.Drawing.Size(106, 21)
        Me.RcvSigStatusD.TabIndex = 113
        Me.RcvSigStatusD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvSigStatusD.valrevexDisableBackColor = False
        Me.RcvSigStatusD.valrevexDisableText = False
        Me.RcvSigStatusD.valrevexDpName = "RcvSigStatusD"
        Me.RcvSigStatusD.valrevexGrpIndex = 1
        '
        'lblRcvSigStatusD
        '
        Me.lblRcvSigStatusD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigStatusD.Location = New System.Drawing.Point(7, 40)
        Me.lblRcvSigStatusD.Name = "lblRcvSigStatusD"
        Me.lblRcvSigStatusD.Size = New System.Drawing.Size(127, 21)
        Me.lblRcvSigStatusD.TabIndex = 112
        Me.lblRcvSigStatusD.Text = "RCV Signaling"
        Me.lblRcvSigStatusD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigStatusD.valrevexDpName = "RcvSigStatusD"
        Me.lblRcvSigStatusD.valrevexGrpIndex = 1
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.XmtTestSigD)
        Me.GroupBox14.Controls.Add(Me.lblXmtTestSigD)
        Me.GroupBox14.Controls.Add(Me.RcvTestSigD)
        Me.GroupBox14.Controls.Add(Me.lblRcvTestSigD)
        Me.GroupBox14.Controls.Add(Me.AccessD)
        Me.GroupBox14.Controls.Add(Me.LoopbackD)
        Me.GroupBox14.Controls.Add(Me.lblAccessD)
        Me.GroupBox14.Controls.Add(Me.lblLoopbackD)
        Me.GroupBox14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox14.Location = New System.Drawing.Point(227, 8)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(236, 116)
        Me.GroupBox14.TabIndex = 100
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = " Test Setup "
        '
        'XmtTestSigD
        '
        Me.XmtTestSigD.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestSigD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestSigD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestSigD.ForeColor = System.Drawing.Color.Black
        Me.XmtTestSigD.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestSigD.Location = New System.Drawing.Point(102, 62)
        Me.XmtTestSigD.MaxDropDownItems = 5
        Me.XmtTestSigD.Name = "XmtTestSigD"
        Me.XmtTestSigD.Size = New System.Drawing.Size(130, 21)
        Me.XmtTestSigD.TabIndex = 106
        Me.XmtTestSigD.valrevexDisableText = False
        Me.XmtTestSigD.valrevexDpAdditionalValue = Nothing
        Me.XmtTestSigD.valrevexDpMax = 0
        Me.XmtTestSigD.valrevexDpMin = 0
        Me.XmtTestSigD.valrevexDpName = "XmtTestSigD"
        Me.XmtTestSigD.valrevexGrpIndex = 1
        '
        'lblXmtTestSigD
        '
        Me.lblXmtTestSigD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtTestSigD.Location = New System.Drawing.Point(7, 62)
        Me.lblXmtTestSigD.Name = "lblXmtTestSigD"
        Me.lblXmtTestSigD.Size = New System.Drawing.Size(127, 21)
        Me.lblXmtTestSigD.TabIndex = 105
        Me.lblXmtTestSigD.Text = "XMT Signaling"
        Me.lblXmtTestSigD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtTestSigD.valrevexDpName = "XmtTestSigD"
        Me.lblXmtTestSigD.valrevexGrpIndex = 1
        '
        'RcvTestSigD
        '
        Me.RcvTestSigD.BackColor = System.Drawing.SystemColors.Window
        Me.RcvTestSigD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvTestSigD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestSigD.ForeColor = System.Drawing.Color.Black
        Me.RcvTestSigD.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvTestSigD.Location = New System.Drawing.Point(102, 84)
        Me.RcvTestSigD.MaxDropDownItems = 5
        Me.RcvTestSigD.Name = "RcvTestSigD"
        Me.RcvTestSigD.Size = New System.Drawing.Size(130, 21)
        Me.RcvTestSigD.TabIndex = 108
        Me.RcvTestSigD.valrevexDisableText = False
        Me.RcvTestSigD.valrevexDpAdditionalValue = Nothing
        Me.RcvTestSigD.valrevexDpMax = 0
        Me.RcvTestSigD.valrevexDpMin = 0
        Me.RcvTestSigD.valrevexDpName = "RcvTestSigD"
        Me.RcvTestSigD.valrevexGrpIndex = 1
        '
        'lblRcvTestSigD
        '
        Me.lblRcvTestSigD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvTestSigD.Location = New System.Drawing.Point(7, 84)
        Me.lblRcvTestSigD.Name = "lblRcvTestSigD"
        Me.lblRcvTestSigD.Size = New System.Drawing.Size(119, 21)
        Me.lblRcvTestSigD.TabIndex = 107
        Me.lblRcvTestSigD.Text = "RCV Signaling"
        Me.lblRcvTestSigD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvTestSigD.valrevexDpName = "RcvTestSigD"
        Me.lblRcvTestSigD.valrevexGrpIndex = 1
        '
        'AccessD
        '
        Me.AccessD.BackColor = System.Drawing.SystemColors.Window
        Me.AccessD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AccessD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessD.ForeColor = System.Drawing.Color.Black
        Me.AccessD.FormatToType = valrevexComboBox.FormatType.None
        Me.AccessD.Location = New System.Drawing.Point(102, 18)
        Me.AccessD.MaxDropDownItems = 5
        Me.AccessD.Name = "AccessD"
        Me.AccessD.Size = New System.Drawing.Size(130, 21)
        Me.AccessD.TabIndex = 102
        Me.AccessD.valrevexDisableText = False
        Me.AccessD.valrevexDpAdditionalValue = Nothing
        Me.AccessD.valrevexDpMax = 0
        Me.AccessD.valrevexDpMin = 0
        Me.AccessD.valrevexDpName = "AccessD"
        Me.AccessD.valrevexGrpIndex = 1
        '
        'LoopbackD
        '
        Me.LoopbackD.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackD.ForeColor = System.Drawing.Color.Black
        Me.LoopbackD.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackD.Location = New System.Drawing.Point(102, 40)
        Me.LoopbackD.MaxDropDownItems = 5
        Me.LoopbackD.Name = "LoopbackD"
        Me.LoopbackD.Size = New System.Drawing.Size(130, 21)
        Me.LoopbackD.TabIndex = 104
        Me.LoopbackD.valrevexDisableText = False
        Me.LoopbackD.valrevexDpAdditionalValue = Nothing
        Me.LoopbackD.valrevexDpArrayIndex = 3
        Me.LoopbackD.valrevexDpMax = 0
        Me.LoopbackD.valrevexDpMin = 0
        Me.LoopbackD.valrevexDpName = "Loopback"
        Me.LoopbackD.valrevexGrpIndex = 1
        '
        'lblAccessD
        '
        Me.lblAccessD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblAccessD.Location = New System.Drawing.Point(7, 18)
        Me.lblAccessD.Name = "lblAccessD"
        Me.lblAccessD.Size = New System.Drawing.Size(129, 21)
        Me.lblAccessD.TabIndex = 101
        Me.lblAccessD.Text = "Bantam Jack"
        Me.lblAccessD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccessD.valrevexDpName = "AccessD"
        Me.lblAccessD.valrevexGrpIndex = 1
        '
        'lblLoopbackD
        '
        Me.lblLoopbackD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopbackD.Location = New System.Drawing.Point(7, 40)
        Me.lblLoopbackD.Name = "lblLoopbackD"
        Me.lblLoopbackD.Size = New System.Drawing.Size(131, 21)
        Me.lblLoopbackD.TabIndex = 103
        Me.lblLoopbackD.Text = "Loopback"
        Me.lblLoopbackD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopbackD.valrevexDpArrayIndex = 3
        Me.lblLoopbackD.valrevexDpName = "Loopback"
        Me.lblLoopbackD.valrevexGrpIndex = 1
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.SignalingModeD)
        Me.GroupBox15.Controls.Add(Me.lblSignalingModeD)
        Me.GroupBox15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox15.Location = New System.Drawing.Point(4, 80)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(220, 44)
        Me.GroupBox15.TabIndex = 90
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = " Signaling Setup "
        '
        'SignalingModeD
        '
        Me.SignalingModeD.BackColor = System.Drawing.SystemColors.Window
        Me.SignalingModeD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignalingModeD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalingModeD.ForeColor = System.Drawing.Color.Black
        Me.SignalingModeD.FormatToType = valrevexComboBox.FormatType.None
        Me.SignalingModeD.Location = New System.Drawing.Point(142, 16)
        Me.SignalingModeD.MaxDropDownItems = 5
        Me.SignalingModeD.Name = "SignalingModeD"
        Me.SignalingModeD.Size = New System.Drawing.Size(74, 21)
        Me.SignalingModeD.TabIndex = 92
        Me.SignalingModeD.valrevexDisableText = False
        Me.SignalingModeD.valrevexDpAdditionalValue = Nothing
        Me.SignalingModeD.valrevexDpMax = 0
        Me.SignalingModeD.valrevexDpMin = 0
        Me.SignalingModeD.valrevexDpName = "SignalingModeD"
        Me.SignalingModeD.valrevexGrpIndex = 1
        '
        'lblSignalingModeD
        '
        Me.lblSignalingModeD.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignalingModeD.Location = New System.Drawing.Point(7, 16)
        Me.lblSignalingModeD.Name = "lblSignalingModeD"
        Me.lblSignalingModeD.Size = New System.Drawing.Size(153, 21)
        Me.lblSignalingModeD.TabIndex = 91
        Me.lblSignalingModeD.Text = "Signaling Type"
        Me.lblSignalingModeD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalingModeD.valrevexDpName = "SignalingModeD"
        Me.lblSignalingModeD.valrevexGrpIndex = 1
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.lblulawD)
        Me.GroupBox16.Controls.Add(Me.PCMcodeD)
        Me.GroupBox16.Controls.Add(Me.lblPCMcodeD)
        Me.GroupBox16.Controls.Add(Me.ChannelD)
        Me.GroupBox16.Controls.Add(Me.lblChannelD)
        Me.GroupBox16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox16.Location = New System.Drawing.Point(4, 8)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(220, 64)
        Me.GroupBox16.TabIndex = 85
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = " Channel Setup "
        '
        'lblulawD
        '
        Me.lblulawD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblulawD.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblulawD.Location = New System.Drawing.Point(142, 38)
        Me.lblulawD.Name = "lblulawD"
        Me.lblulawD.Size = New System.Drawing.Size(74, 21)
        Me.lblulawD.TabIndex = 89
        Me.lblulawD.Text = "u-law"
        Me.lblulawD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblulawD.valrevexDpArrayIndex = 3
        Me.lblulawD.valrevexDpName = "PCMcode"
        Me.lblulawD.valrevexGrpIndex = 1
        '
        'PCMcodeD
        '
        Me.PCMcodeD.BackColor = System.Drawing.SystemColors.Window
        Me.PCMcodeD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PCMcodeD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCMcodeD.ForeColor = System.Drawing.Color.Black
        Me.PCMcodeD.FormatToType = valrevexComboBox.FormatType.None
        Me.PCMcodeD.Location = New System.Drawing.Point(142, 38)
        Me.PCMcodeD.MaxDropDownItems = 5
        Me.PCMcodeD.Name = "PCMcodeD"
        Me.PCMcodeD.Size = New System.Drawing.Size(74, 21)
        Me.PCMcodeD.TabIndex = 89
        Me.PCMcodeD.valrevexDisableText = False
        Me.PCMcodeD.valrevexDpAdditionalValue = Nothing
        Me.PCMcodeD.valrevexDpArrayIndex = 3
        Me.PCMcodeD.valrevexDpMax = 0
        Me.PCMcodeD.valrevexDpMin = 0
        Me.PCMcodeD.valrevexDpName = "PCMcode"
        Me.PCMcodeD.valrevexGrpIndex = 1
        '
        'lblPCMcodeD
        '
        Me.lblPCMcodeD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCMcodeD.Location = New System.Drawing.Point(7, 38)
        Me.lblPCMcodeD.Name = "lblPCMcodeD"
        Me.lblPCMcodeD.Size = New System.Drawing.Size(160, 21)
        Me.lblPCMcodeD.TabIndex = 88
        Me.lblPCMcodeD.Text = "PCM Companding"
        Me.lblPCMcodeD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcodeD.valrevexDpArrayIndex = 3
        Me.lblPCMcodeD.valrevexDpName = "PCMcode"
        Me.lblPCMcodeD.valrevexGrpIndex = 1
        '
        'ChannelD
        '
        Me.ChannelD.BackColor = System.Drawing.SystemColors.Window
        Me.ChannelD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ChannelD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelD.ForeColor = System.Drawing.Color.Black
        Me.ChannelD.FormatToType = valrevexComboBox.FormatType.None
        Me.ChannelD.Location = New System.Drawing.Point(142, 16)
        Me.ChannelD.MaxDropDownItems = 26
        Me.ChannelD.Name = "ChannelD"
        Me.ChannelD.Size = New System.Drawing.Size(74, 21)
        Me.ChannelD.TabIndex = 87
        Me.ChannelD.valrevexDisableText = False
        Me.ChannelD.valrevexDpAdditionalValue = "-"
        Me.ChannelD.valrevexDpArrayIndex = 3
        Me.ChannelD.valrevexDpFillType = valrevexComboBox.DpFillType.FromMinToMax
        Me.ChannelD.valrevexDpMax = 24
        Me.ChannelD.valrevexDpMin = 1
        Me.ChannelD.valrevexDpName = "Channel"
        Me.ChannelD.valrevexGrpIndex = 1
        '
        'lblChannelD
        '
        Me.lblChannelD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelD.Location = New System.Drawing.Point(7, 16)
        Me.lblChannelD.Name = "lblChannelD"
        Me.lblChannelD.Size = New System.Drawing.Size(160, 21)
        Me.lblChannelD.TabIndex = 86
        Me.lblChannelD.Text = "Channel "
        Me.lblChannelD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannelD.valrevexDpArrayIndex = 3
        Me.lblChannelD.valrevexDpName = "Channel"
        Me.lblChannelD.valrevexGrpIndex = 1
        '
        'CommonPanel
        '
        Me.CommonPanel.Controls.Add(Me.grbSignalMonitor)
        Me.CommonPanel.Controls.Add(Me.grbAddress)
        Me.CommonPanel.Location = New System.Drawing.Point(2, 290)
        Me.CommonPanel.Name = "CommonPanel"
        Me.CommonPanel.Size = New System.Drawing.Size(478, 66)
        Me.CommonPanel.TabIndex = 23
        '
        'FXO42
        '
        Me.Controls.Add(Me.CommonPanel)
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "FXO42"
        Me.Size = New System.Drawing.Size(482, 412)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.CommonPanel, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSignalMonitor.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.Line1.ResumeLayout(False)
        Me.grbVFSetup.ResumeLayout(False)
        CType(Me.RcvLevelA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevelA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTestSetup.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbSignalSetup.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.Line2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.RcvLevelB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevelB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Line3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.RcvLevelC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevelC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.Line4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.RcvLevelD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevelD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.CommonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
