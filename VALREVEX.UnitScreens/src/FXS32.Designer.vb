<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FXS32
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents grbSignalMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Line1 As System.Windows.Forms.TabPage
    Friend WithEvents Line2 As System.Windows.Forms.TabPage
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbSignalSetup As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents XmtSigStatusA As valrevexLabel
    Friend WithEvents RcvSigStatusA As valrevexLabel
    Friend WithEvents RingTimeA As valrevexComboBox
    Friend WithEvents ChannelA As valrevexComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents XmtSigStatusB As valrevexLabel
    Friend WithEvents RcvSigStatusB As valrevexLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents XmtTestSigB As valrevexComboBox
    Friend WithEvents RcvTestSigB As valrevexComboBox
    Friend WithEvents AccessB As valrevexComboBox
    Friend WithEvents LoopbackB As valrevexComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RingTimeB As valrevexComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ChannelB As valrevexComboBox
    Friend WithEvents SignalingModeA As valrevexComboBox
    Friend WithEvents SignalingModeB As valrevexComboBox
    Friend WithEvents CommonPanel As System.Windows.Forms.Panel
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents lblXmtSigStatusA As valrevexHeader
    Friend WithEvents lblRcvSigStatusA As valrevexHeader
    Friend WithEvents lblRingTimeA As valrevexHeader
    Friend WithEvents lblChannelA As valrevexHeader
    Friend WithEvents lblXmtSigStatusB As valrevexHeader
    Friend WithEvents lblRcvSigStatusB As valrevexHeader
    Friend WithEvents lblXmtTestSigB As valrevexHeader
    Friend WithEvents lblRcvTestSigB As valrevexHeader
    Friend WithEvents lblAccessB As valrevexHeader
    Friend WithEvents lblLoopbackB As valrevexHeader
    Friend WithEvents lblRingTimeB As valrevexHeader
    Friend WithEvents lblSignalingModeB As valrevexHeader
    Friend WithEvents lblChannelB As valrevexHeader
    Friend WithEvents grbTestSetup As System.Windows.Forms.GroupBox
    Friend WithEvents XmtTestSigA As valrevexComboBox
    Friend WithEvents lblXmtTestSigA As valrevexHeader
    Friend WithEvents RcvTestSigA As valrevexComboBox
    Friend WithEvents lblRcvTestSigA As valrevexHeader
    Friend WithEvents AccessA As valrevexComboBox
    Friend WithEvents LoopbackA As valrevexComboBox
    Friend WithEvents lblAccessA As valrevexHeader
    Friend WithEvents lblLoopbackA As valrevexHeader
    Friend WithEvents grbVFSetup As System.Windows.Forms.GroupBox
    Friend WithEvents NbocA As valrevexComboBox
    Friend WithEvents ImpedanceA As valrevexComboBox
    Friend WithEvents lblNbocA As valrevexHeader
    Friend WithEvents lblImpedanceA As valrevexHeader
    Friend WithEvents RcvLevelA As valrevexSpinBoxDec
    Friend WithEvents XmtLevelA As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevelA As valrevexHeader
    Friend WithEvents lblXmtLevelA As valrevexHeader
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents NbocB As valrevexComboBox
    Friend WithEvents ImpedanceB As valrevexComboBox
    Friend WithEvents lblNbocB As valrevexHeader
    Friend WithEvents lblImpedanceB As valrevexHeader
    Friend WithEvents RcvLevelB As valrevexSpinBoxDec
    Friend WithEvents XmtLevelB As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevelB As valrevexHeader
    Friend WithEvents lblXmtLevelB As valrevexHeader
    Friend WithEvents lblSignallingModeA As valrevexHeader
    Friend WithEvents lblPCMcodeA As valrevexHeader
    Friend WithEvents PCMcodeA As valrevexComboBox
    Friend WithEvents lblPCMcodeB As valrevexHeader
    Friend WithEvents PCMcodeB As valrevexComboBox
    Friend WithEvents lblulawA As valrevexHeader
    Friend WithEvents lblulawB As valrevexHeader

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
        Me.NbocA = New valrevexComboBox()
        Me.ImpedanceA = New valrevexComboBox()
        Me.lblNbocA = New valrevexHeader()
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
        Me.RingTimeA = New valrevexComboBox()
        Me.lblRingTimeA = New valrevexHeader()
        Me.SignalingModeA = New valrevexComboBox()
        Me.lblSignallingModeA = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.lblulawA = New valrevexHeader()
        Me.PCMcodeA = New valrevexComboBox()
        Me.lblPCMcodeA = New valrevexHeader()
        Me.ChannelA = New valrevexComboBox()
        Me.lblChannelA = New valrevexHeader()
        Me.Line2 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.NbocB = New valrevexComboBox()
        Me.ImpedanceB = New valrevexComboBox()
        Me.lblNbocB = New valrevexHeader()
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
        Me.RingTimeB = New valrevexComboBox()
        Me.lblRingTimeB = New valrevexHeader()
        Me.SignalingModeB = New valrevexComboBox()
        Me.lblSignalingModeB = New valrevexHeader()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblulawB = New valrevexHeader()
        Me.PCMcodeB = New valrevexComboBox()
        Me.lblPCMcodeB = New valrevexHeader()
        Me.ChannelB = New valrevexComboBox()
        Me.lblChannelB = New valrevexHeader()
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
        Me.CommonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(482, 24)
        Me.lblUnitName.Text = "2W FXS (86445-32)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(4, 379)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(474, 48)
        Me.lblHelp.TabIndex = 81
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
        Me.grbAddress.Location = New System.Drawing.Point(2, 8)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(244, 52)
        Me.grbAddress.TabIndex = 69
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
        Me.Slot.TabIndex = 75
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
        Me.Shelf.TabIndex = 73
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
        Me.Rack.TabIndex = 71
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
        Me.lblSlot.TabIndex = 74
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
        Me.lblShelf.TabIndex = 72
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
        Me.lblRack.TabIndex = 70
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
        Me.grbSignalMonitor.Size = New System.Drawing.Size(226, 62)
        Me.grbSignalMonitor.TabIndex = 76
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
        Me.UnitStatus.TabIndex = 78
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(127, 21)
        Me.lblUnitStatus.TabIndex = 77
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
        Me.UnitTemperature.Location = New System.Drawing.Point(114, 36)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(106, 21)
        Me.UnitTemperature.TabIndex = 80
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 36)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(127, 21)
        Me.lblUnitTemperature.TabIndex = 79
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.Line1)
        Me.MainTabControl.Controls.Add(Me.Line2)
        Me.MainTabControl.Location = New System.Drawing.Point(4, 28)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(474, 280)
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
        Me.Line1.Size = New System.Drawing.Size(466, 253)
        Me.Line1.TabIndex = 0
        Me.Line1.Text = "Line 1"
        '
        'grbVFSetup
        '
        Me.grbVFSetup.Controls.Add(Me.NbocA)
        Me.grbVFSetup.Controls.Add(Me.ImpedanceA)
        Me.grbVFSetup.Controls.Add(Me.lblNbocA)
        Me.grbVFSetup.Controls.Add(Me.lblImpedanceA)
        Me.grbVFSetup.Controls.Add(Me.RcvLevelA)
        Me.grbVFSetup.Controls.Add(Me.XmtLevelA)
        Me.grbVFSetup.Controls.Add(Me.lblRcvLevelA)
        Me.grbVFSetup.Controls.Add(Me.lblXmtLevelA)
        Me.grbVFSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVFSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup.Location = New System.Drawing.Point(4, 144)
        Me.grbVFSetup.Name = "grbVFSetup"
        Me.grbVFSetup.Size = New System.Drawing.Size(220, 108)
        Me.grbVFSetup.TabIndex = 12
        Me.grbVFSetup.TabStop = False
        Me.grbVFSetup.Text = " VF Setup "
        '
        'NbocA
        '
        Me.NbocA.BackColor = System.Drawing.SystemColors.Window
        Me.NbocA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.NbocA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NbocA.ForeColor = System.Drawing.Color.Black
        Me.NbocA.FormatToType = valrevexComboBox.FormatType.None
        Me.NbocA.Location = New System.Drawing.Point(110, 38)
        Me.NbocA.MaxDropDownItems = 10
        Me.NbocA.Name = "NbocA"
        Me.NbocA.Size = New System.Drawing.Size(106, 21)
        Me.NbocA.TabIndex = 16
        Me.NbocA.valrevexDisableText = False
        Me.NbocA.valrevexDpAdditionalValue = Nothing
        Me.NbocA.valrevexDpMax = 0
        Me.NbocA.valrevexDpMin = 0
        Me.NbocA.valrevexDpName = "Nboc"
        Me.NbocA.valrevexGrpIndex = 1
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
        Me.ImpedanceA.TabIndex = 14
        Me.ImpedanceA.valrevexDisableText = False
        Me.ImpedanceA.valrevexDpAdditionalValue = Nothing
        Me.ImpedanceA.valrevexDpMax = 0
        Me.ImpedanceA.valrevexDpMin = 0
        Me.ImpedanceA.valrevexDpName = "Impedance"
        Me.ImpedanceA.valrevexGrpIndex = 1
        '
        'lblNbocA
        '
        Me.lblNbocA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblNbocA.Location = New System.Drawing.Point(8, 38)
        Me.lblNbocA.Name = "lblNbocA"
        Me.lblNbocA.Size = New System.Drawing.Size(156, 21)
        Me.lblNbocA.TabIndex = 15
        Me.lblNbocA.Text = "NBOC"
        Me.lblNbocA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNbocA.valrevexDpName = "Nboc"
        Me.lblNbocA.valrevexGrpIndex = 1
        '
        'lblImpedanceA
        '
        Me.lblImpedanceA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblImpedanceA.Location = New System.Drawing.Point(8, 16)
        Me.lblImpedanceA.Name = "lblImpedanceA"
        Me.lblImpedanceA.Size = New System.Drawing.Size(152, 21)
        Me.lblImpedanceA.TabIndex = 13
        Me.lblImpedanceA.Text = "Line Impedance"
        Me.lblImpedanceA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImpedanceA.valrevexDpName = "Impedance"
        Me.lblImpedanceA.valrevexGrpIndex = 1
        '
        'RcvLevelA
        '
        Me.RcvLevelA.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevelA.DecimalPlaces = 1
        Me.RcvLevelA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevelA.ForeColor = System.Drawing.Color.Black
        Me.RcvLevelA.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevelA.Location = New System.Drawing.Point(142, 82)
        Me.RcvLevelA.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevelA.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevelA.Name = "RcvLevelA"
        Me.RcvLevelA.Size = New System.Drawing.Size(74, 21)
        Me.RcvLevelA.TabIndex = 20
        Me.RcvLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevelA.valrevexDisableText = False
        Me.RcvLevelA.valrevexDpMax = 5.0!
        Me.RcvLevelA.valrevexDpMin = -15.0!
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
        Me.XmtLevelA.Location = New System.Drawing.Point(142, 60)
        Me.XmtLevelA.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevelA.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevelA.Name = "XmtLevelA"
        Me.XmtLevelA.Size = New System.Drawing.Size(74, 21)
        Me.XmtLevelA.TabIndex = 18
        Me.XmtLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevelA.valrevexDisableText = False
        Me.XmtLevelA.valrevexDpMax = 5.0!
        Me.XmtLevelA.valrevexDpMin = -9.5!
        Me.XmtLevelA.valrevexDpName = "XmtLevelA"
        Me.XmtLevelA.valrevexGrpIndex = 1
        '
        'lblRcvLevelA
        '
        Me.lblRcvLevelA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvLevelA.Location = New System.Drawing.Point(8, 82)
        Me.lblRcvLevelA.Name = "lblRcvLevelA"
        Me.lblRcvLevelA.Size = New System.Drawing.Size(156, 21)
        Me.lblRcvLevelA.TabIndex = 19
        Me.lblRcvLevelA.Text = "Receive Level [dBm]"
        Me.lblRcvLevelA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevelA.valrevexDpName = "RcvLevelA"
        Me.lblRcvLevelA.valrevexGrpIndex = 1
        '
        'lblXmtLevelA
        '
        Me.lblXmtLevelA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevelA.Location = New System.Drawing.Point(8, 60)
        Me.lblXmtLevelA.Name = "lblXmtLevelA"
        Me.lblXmtLevelA.Size = New System.Drawing.Size(152, 21)
        Me.lblXmtLevelA.TabIndex = 17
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
        Me.grbTestSetup.Location = New System.Drawing.Point(228, 8)
        Me.grbTestSetup.Name = "grbTestSetup"
        Me.grbTestSetup.Size = New System.Drawing.Size(236, 109)
        Me.grbTestSetup.TabIndex = 21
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
        Me.XmtTestSigA.Location = New System.Drawing.Point(102, 60)
        Me.XmtTestSigA.MaxDropDownItems = 5
        Me.XmtTestSigA.Name = "XmtTestSigA"
        Me.XmtTestSigA.Size = New System.Drawing.Size(130, 21)
        Me.XmtTestSigA.TabIndex = 27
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
        Me.lblXmtTestSigA.Location = New System.Drawing.Point(7, 60)
        Me.lblXmtTestSigA.Name = "lblXmtTestSigA"
        Me.lblXmtTestSigA.Size = New System.Drawing.Size(139, 21)
        Me.lblXmtTestSigA.TabIndex = 26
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
        Me.RcvTestSigA.Location = New System.Drawing.Point(102, 82)
        Me.RcvTestSigA.MaxDropDownItems = 5
        Me.RcvTestSigA.Name = "RcvTestSigA"
        Me.RcvTestSigA.Size = New System.Drawing.Size(130, 21)
        Me.RcvTestSigA.TabIndex = 29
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
        Me.lblRcvTestSigA.Location = New System.Drawing.Point(7, 82)
        Me.lblRcvTestSigA.Name = "lblRcvTestSigA"
        Me.lblRcvTestSigA.Size = New System.Drawing.Size(127, 21)
        Me.lblRcvTestSigA.TabIndex = 28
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
        Me.AccessA.Location = New System.Drawing.Point(102, 16)
        Me.AccessA.MaxDropDownItems = 5
        Me.AccessA.Name = "AccessA"
        Me.AccessA.Size = New System.Drawing.Size(130, 21)
        Me.AccessA.TabIndex = 23
        Me.AccessA.valrevexDisableText = False
        Me.AccessA.valrevexDpAdditionalValue = Nothing
        Me.AccessA.valrevexDpMax = 0
        Me.AccessA.valrevexDpMin = 0
        Me.AccessA.valrevexDpName = "Access"
        Me.AccessA.valrevexGrpIndex = 1
        '
        'LoopbackA
        '
        Me.LoopbackA.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackA.ForeColor = System.Drawing.Color.Black
        Me.LoopbackA.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackA.Location = New System.Drawing.Point(102, 38)
        Me.LoopbackA.MaxDropDownItems = 5
        Me.LoopbackA.Name = "LoopbackA"
        Me.LoopbackA.Size = New System.Drawing.Size(130, 21)
        Me.LoopbackA.TabIndex = 25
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
        Me.lblAccessA.Location = New System.Drawing.Point(7, 16)
        Me.lblAccessA.Name = "lblAccessA"
        Me.lblAccessA.Size = New System.Drawing.Size(141, 21)
        Me.lblAccessA.TabIndex = 22
        Me.lblAccessA.Text = "Bantam Jack"
        Me.lblAccessA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccessA.valrevexDpName = "Access"
        Me.lblAccessA.valrevexGrpIndex = 1
        '
        'lblLoopbackA
        '
        Me.lblLoopbackA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopbackA.Location = New System.Drawing.Point(7, 38)
        Me.lblLoopbackA.Name = "lblLoopbackA"
        Me.lblLoopbackA.Size = New System.Drawing.Size(137, 21)
        Me.lblLoopbackA.TabIndex = 24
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
        Me.GroupBox1.Location = New System.Drawing.Point(228, 148)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 66)
        Me.GroupBox1.TabIndex = 30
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
        Me.XmtSigStatusA.TabIndex = 32
        Me.XmtSigStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtSigStatusA.valrevexDisableBackColor = False
        Me.XmtSigStatusA.valrevexDisableText = False
        Me.XmtSigStatusA.valrevexDpName = "XmtSigStatusA"
        Me.XmtSigStatusA.valrevexGrpIndex = 1
        '
        'lblXmtSigStatusA
        '
        Me.lblXmtSigStatusA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigStatusA.Location = New System.Drawing.Point(8, 16)
        Me.lblXmtSigStatusA.Name = "lblXmtSigStatusA"
        Me.lblXmtSigStatusA.Size = New System.Drawing.Size(134, 21)
        Me.lblXmtSigStatusA.TabIndex = 31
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
        Me.RcvSigStatusA.TabIndex = 34
        Me.RcvSigStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvSigStatusA.valrevexDisableBackColor = False
        Me.RcvSigStatusA.valrevexDisableText = False
        Me.RcvSigStatusA.valrevexDpName = "RcvSigStatusA"
        Me.RcvSigStatusA.valrevexGrpIndex = 1
        '
        'lblRcvSigStatusA
        '
        Me.lblRcvSigStatusA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigStatusA.Location = New System.Drawing.Point(8, 40)
        Me.lblRcvSigStatusA.Name = "lblRcvSigStatusA"
        Me.lblRcvSigStatusA.Size = New System.Drawing.Size(140, 21)
        Me.lblRcvSigStatusA.TabIndex = 33
        Me.lblRcvSigStatusA.Text = "RCV Signaling"
        Me.lblRcvSigStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigStatusA.valrevexDpName = "RcvSigStatusA"
        Me.lblRcvSigStatusA.valrevexGrpIndex = 1
        '
        'grbSignalSetup
        '
        Me.grbSignalSetup.Controls.Add(Me.RingTimeA)
        Me.grbSignalSetup.Controls.Add(Me.lblRingTimeA)
        Me.grbSignalSetup.Controls.Add(Me.SignalingModeA)
        Me.grbSignalSetup.Controls.Add(Me.lblSignallingModeA)
        Me.grbSignalSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalSetup.Location = New System.Drawing.Point(4, 76)
        Me.grbSignalSetup.Name = "grbSignalSetup"
        Me.grbSignalSetup.Size = New System.Drawing.Size(220, 64)
        Me.grbSignalSetup.TabIndex = 7
        Me.grbSignalSetup.TabStop = False
        Me.grbSignalSetup.Text = " Signaling Setup "
        '
        'RingTimeA
        '
        Me.RingTimeA.BackColor = System.Drawing.SystemColors.Window
        Me.RingTimeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RingTimeA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingTimeA.ForeColor = System.Drawing.Color.Black
        Me.RingTimeA.FormatToType = valrevexComboBox.FormatType.None
        Me.RingTimeA.Location = New System.Drawing.Point(142, 38)
        Me.RingTimeA.MaxDropDownItems = 5
        Me.RingTimeA.Name = "RingTimeA"
        Me.RingTimeA.Size = New System.Drawing.Size(74, 21)
        Me.RingTimeA.TabIndex = 11
        Me.RingTimeA.valrevexDisableText = False
        Me.RingTimeA.valrevexDpAdditionalValue = Nothing
        Me.RingTimeA.valrevexDpMax = 0
        Me.RingTimeA.valrevexDpMin = 0
        Me.RingTimeA.valrevexDpName = "RingTime"
        Me.RingTimeA.valrevexGrpIndex = 1
        '
        'lblRingTimeA
        '
        Me.lblRingTimeA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRingTimeA.Location = New System.Drawing.Point(8, 38)
        Me.lblRingTimeA.Name = "lblRingTimeA"
        Me.lblRingTimeA.Size = New System.Drawing.Size(152, 21)
        Me.lblRingTimeA.TabIndex = 10
        Me.lblRingTimeA.Text = "Ringing Duration"
        Me.lblRingTimeA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRingTimeA.valrevexDpName = "RingTime"
        Me.lblRingTimeA.valrevexGrpIndex = 1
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
        Me.SignalingModeA.valrevexDpName = "SignalingMode"
        Me.SignalingModeA.valrevexGrpIndex = 1
        '
        'lblSignallingModeA
        '
        Me.lblSignallingModeA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignallingModeA.Location = New System.Drawing.Point(7, 16)
        Me.lblSignallingModeA.Name = "lblSignallingModeA"
        Me.lblSignallingModeA.Size = New System.Drawing.Size(157, 21)
        Me.lblSignallingModeA.TabIndex = 8
        Me.lblSignallingModeA.Text = "Signaling Type"
        Me.lblSignallingModeA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignallingModeA.valrevexDpName = "SignalingMode"
        Me.lblSignallingModeA.valrevexGrpIndex = 1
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
        Me.grbChannelSetup.Location = New System.Drawing.Point(4, 6)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(220, 64)
        Me.grbChannelSetup.TabIndex = 1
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
        Me.lblulawA.TabIndex = 5
        Me.lblulawA.Text = "u-law"
        Me.lblulawA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblulawA.valrevexDpName = "PCMcodeA"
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
        Me.PCMcodeA.valrevexDpName = "PCMcodeA"
        Me.PCMcodeA.valrevexGrpIndex = 1
        '
        'lblPCMcodeA
        '
        Me.lblPCMcodeA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPCMcodeA.Location = New System.Drawing.Point(8, 38)
        Me.lblPCMcodeA.Name = "lblPCMcodeA"
        Me.lblPCMcodeA.Size = New System.Drawing.Size(157, 21)
        Me.lblPCMcodeA.TabIndex = 4
        Me.lblPCMcodeA.Text = "PCM Companding"
        Me.lblPCMcodeA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcodeA.valrevexDpName = "PCMcodeA"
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
        Me.ChannelA.TabIndex = 3
        Me.ChannelA.valrevexDisableText = False
        Me.ChannelA.valrevexDpAdditionalValue = "-"
        Me.ChannelA.valrevexDpFillType = 1
        Me.ChannelA.valrevexDpMax = 24
        Me.ChannelA.valrevexDpMin = 1
        Me.ChannelA.valrevexDpName = "Channel"
        Me.ChannelA.valrevexGrpIndex = 1
        '
        'lblChannelA
        '
        Me.lblChannelA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelA.Location = New System.Drawing.Point(8, 16)
        Me.lblChannelA.Name = "lblChannelA"
        Me.lblChannelA.Size = New System.Drawing.Size(160, 21)
        Me.lblChannelA.TabIndex = 2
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
        Me.Line2.Size = New System.Drawing.Size(466, 253)
        Me.Line2.TabIndex = 1
        Me.Line2.Text = "Line 2"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NbocB)
        Me.GroupBox5.Controls.Add(Me.ImpedanceB)
        Me.GroupBox5.Controls.Add(Me.lblNbocB)
        Me.GroupBox5.Controls.Add(Me.lblImpedanceB)
        Me.GroupBox5.Controls.Add(Me.RcvLevelB)
        Me.GroupBox5.Controls.Add(Me.XmtLevelB)
        Me.GroupBox5.Controls.Add(Me.lblRcvLevelB)
        Me.GroupBox5.Controls.Add(Me.lblXmtLevelB)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox5.Location = New System.Drawing.Point(4, 144)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(220, 108)
        Me.GroupBox5.TabIndex = 46
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " VF Setup "
        '
        'NbocB
        '
        Me.NbocB.BackColor = System.Drawing.SystemColors.Window
        Me.NbocB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.NbocB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NbocB.ForeColor = System.Drawing.Color.Black
        Me.NbocB.FormatToType = valrevexComboBox.FormatType.None
        Me.NbocB.Location = New System.Drawing.Point(110, 38)
        Me.NbocB.MaxDropDownItems = 10
        Me.NbocB.Name = "NbocB"
        Me.NbocB.Size = New System.Drawing.Size(106, 21)
        Me.NbocB.TabIndex = 50
        Me.NbocB.valrevexDisableText = False
        Me.NbocB.valrevexDpAdditionalValue = Nothing
        Me.NbocB.valrevexDpArrayIndex = 1
        Me.NbocB.valrevexDpMax = 0
        Me.NbocB.valrevexDpMin = 0
        Me.NbocB.valrevexDpName = "Nboc"
        Me.NbocB.valrevexGrpIndex = 1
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
        Me.ImpedanceB.TabIndex = 48
        Me.ImpedanceB.valrevexDisableText = False
        Me.ImpedanceB.valrevexDpAdditionalValue = Nothing
        Me.ImpedanceB.valrevexDpArrayIndex = 1
        Me.ImpedanceB.valrevexDpMax = 0
        Me.ImpedanceB.valrevexDpMin = 0
        Me.ImpedanceB.valrevexDpName = "Impedance"
        Me.ImpedanceB.valrevexGrpIndex = 1
        '
        'lblNbocB
        '
        Me.lblNbocB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblNbocB.Location = New System.Drawing.Point(8, 38)
        Me.lblNbocB.Name = "lblNbocB"
        Me.lblNbocB.Size = New System.Drawing.Size(120, 21)
        Me.lblNbocB.TabIndex = 49
        Me.lblNbocB.Text = "NBOC"
        Me.lblNbocB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNbocB.valrevexDpArrayIndex = 1
        Me.lblNbocB.valrevexDpName = "Nboc"
        Me.lblNbocB.valrevexGrpIndex = 1
        '
        'lblImpedanceB
        '
        Me.lblImpedanceB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblImpedanceB.Location = New System.Drawing.Point(8, 16)
        Me.lblImpedanceB.Name = "lblImpedanceB"
        Me.lblImpedanceB.Size = New System.Drawing.Size(124, 20)
        Me.lblImpedanceB.TabIndex = 47
        Me.lblImpedanceB.Text = "Line Impedance"
        Me.lblImpedanceB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImpedanceB.valrevexDpArrayIndex = 1
        Me.lblImpedanceB.valrevexDpName = "Impedance"
        Me.lblImpedanceB.valrevexGrpIndex = 1
        '
        'RcvLevelB
        '
        Me.RcvLevelB.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevelB.DecimalPlaces = 1
        Me.RcvLevelB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevelB.ForeColor = System.Drawing.Color.Black
        Me.RcvLevelB.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevelB.Location = New System.Drawing.Point(142, 82)
        Me.RcvLevelB.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevelB.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevelB.Name = "RcvLevelB"
        Me.RcvLevelB.Size = New System.Drawing.Size(74, 21)
        Me.RcvLevelB.TabIndex = 54
        Me.RcvLevelB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevelB.valrevexDisableText = False
        Me.RcvLevelB.valrevexDpMax = 5.0!
        Me.RcvLevelB.valrevexDpMin = -15.0!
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
        Me.XmtLevelB.Location = New System.Drawing.Point(142, 60)
        Me.XmtLevelB.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevelB.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevelB.Name = "XmtLevelB"
        Me.XmtLevelB.Size = New System.Drawing.Size(74, 21)
        Me.XmtLevelB.TabIndex = 52
        Me.XmtLevelB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevelB.valrevexDisableText = False
        Me.XmtLevelB.valrevexDpMax = 5.0!
        Me.XmtLevelB.valrevexDpMin = -9.5!
        Me.XmtLevelB.valrevexDpName = "XmtLevelB"
        Me.XmtLevelB.valrevexGrpIndex = 1
        '
        'lblRcvLevelB
        '
        Me.lblRcvLevelB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvLevelB.Location = New System.Drawing.Point(8, 82)
        Me.lblRcvLevelB.Name = "lblRcvLevelB"
        Me.lblRcvLevelB.Size = New System.Drawing.Size(156, 21)
        Me.lblRcvLevelB.TabIndex = 53
        Me.lblRcvLevelB.Text = "Receive Level [dBm]"
        Me.lblRcvLevelB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevelB.valrevexDpName = "RcvLevelB"
        Me.lblRcvLevelB.valrevexGrpIndex = 1
        '
        'lblXmtLevelB
        '
        Me.lblXmtLevelB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevelB.Location = New System.Drawing.Point(8, 60)
        Me.lblXmtLevelB.Name = "lblXmtLevelB"
        Me.lblXmtLevelB.Size = New System.Drawing.Size(152, 21)
        Me.lblXmtLevelB.TabIndex = 51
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
        Me.GroupBox2.Location = New System.Drawing.Point(228, 148)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 66)
        Me.GroupBox2.TabIndex = 64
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
        Me.XmtSigStatusB.TabIndex = 66
        Me.XmtSigStatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtSigStatusB.valrevexDisableBackColor = False
        Me.XmtSigStatusB.valrevexDisableText = False
        Me.XmtSigStatusB.valrevexDpName = "XmtSigStatusB"
        Me.XmtSigStatusB.valrevexGrpIndex = 1
        '
        'lblXmtSigStatusB
        '
        Me.lblXmtSigStatusB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigStatusB.Location = New System.Drawing.Point(8, 16)
        Me.lblXmtSigStatusB.Name = "lblXmtSigStatusB"
        Me.lblXmtSigStatusB.Size = New System.Drawing.Size(127, 21)
        Me.lblXmtSigStatusB.TabIndex = 65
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
        Me.RcvSigStatusB.TabIndex = 68
        Me.RcvSigStatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvSigStatusB.valrevexDisableBackColor = False
        Me.RcvSigStatusB.valrevexDisableText = False
        Me.RcvSigStatusB.valrevexDpName = "RcvSigStatusB"
        Me.RcvSigStatusB.valrevexGrpIndex = 1
        '
        'lblRcvSigStatusB
        '
        Me.lblRcvSigStatusB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigStatusB.Location = New System.Drawing.Point(8, 40)
        Me.lblRcvSigStatusB.Name = "lblRcvSigStatusB"
        Me.lblRcvSigStatusB.Size = New System.Drawing.Size(127, 21)
        Me.lblRcvSigStatusB.TabIndex = 67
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
        Me.GroupBox3.Location = New System.Drawing.Point(228, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(236, 109)
        Me.GroupBox3.TabIndex = 55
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
        Me.XmtTestSigB.Location = New System.Drawing.Point(102, 60)
        Me.XmtTestSigB.MaxDropDownItems = 5
        Me.XmtTestSigB.Name = "XmtTestSigB"
        Me.XmtTestSigB.Size = New System.Drawing.Size(130, 21)
        Me.XmtTestSigB.TabIndex = 61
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
        Me.lblXmtTestSigB.Location = New System.Drawing.Point(7, 60)
        Me.lblXmtTestSigB.Name = "lblXmtTestSigB"
        Me.lblXmtTestSigB.Size = New System.Drawing.Size(127, 21)
        Me.lblXmtTestSigB.TabIndex = 60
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
        Me.RcvTestSigB.Location = New System.Drawing.Point(102, 82)
        Me.RcvTestSigB.MaxDropDownItems = 5
        Me.RcvTestSigB.Name = "RcvTestSigB"
        Me.RcvTestSigB.Size = New System.Drawing.Size(130, 21)
        Me.RcvTestSigB.TabIndex = 63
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
        Me.lblRcvTestSigB.Location = New System.Drawing.Point(7, 82)
        Me.lblRcvTestSigB.Name = "lblRcvTestSigB"
        Me.lblRcvTestSigB.Size = New System.Drawing.Size(119, 21)
        Me.lblRcvTestSigB.TabIndex = 62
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
        Me.AccessB.Location = New System.Drawing.Point(102, 16)
        Me.AccessB.MaxDropDownItems = 5
        Me.AccessB.Name = "AccessB"
        Me.AccessB.Size = New System.Drawing.Size(130, 21)
        Me.AccessB.TabIndex = 57
        Me.AccessB.valrevexDisableText = False
        Me.AccessB.valrevexDpAdditionalValue = Nothing
        Me.AccessB.valrevexDpArrayIndex = 1
        Me.AccessB.valrevexDpMax = 0
        Me.AccessB.valrevexDpMin = 0
        Me.AccessB.valrevexDpName = "Access"
        Me.AccessB.valrevexGrpIndex = 1
        '
        'LoopbackB
        '
        Me.LoopbackB.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackB.ForeColor = System.Drawing.Color.Black
        Me.LoopbackB.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackB.Location = New System.Drawing.Point(102, 38)
        Me.LoopbackB.MaxDropDownItems = 5
        Me.LoopbackB.Name = "LoopbackB"
        Me.LoopbackB.Size = New System.Drawing.Size(130, 21)
        Me.LoopbackB.TabIndex = 59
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
        Me.lblAccessB.Location = New System.Drawing.Point(7, 16)
        Me.lblAccessB.Name = "lblAccessB"
        Me.lblAccessB.Size = New System.Drawing.Size(129, 21)
        Me.lblAccessB.TabIndex = 56
        Me.lblAccessB.Text = "Bantam Jack"
        Me.lblAccessB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccessB.valrevexDpArrayIndex = 1
        Me.lblAccessB.valrevexDpName = "Access"
        Me.lblAccessB.valrevexGrpIndex = 1
        '
        'lblLoopbackB
        '
        Me.lblLoopbackB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopbackB.Location = New System.Drawing.Point(7, 38)
        Me.lblLoopbackB.Name = "lblLoopbackB"
        Me.lblLoopbackB.Size = New System.Drawing.Size(131, 21)
        Me.lblLoopbackB.TabIndex = 58
        Me.lblLoopbackB.Text = "Loopback"
        Me.lblLoopbackB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopbackB.valrevexDpArrayIndex = 1
        Me.lblLoopbackB.valrevexDpName = "Loopback"
        Me.lblLoopbackB.valrevexGrpIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RingTimeB)
        Me.GroupBox4.Controls.Add(Me.lblRingTimeB)
        Me.GroupBox4.Controls.Add(Me.SignalingModeB)
        Me.GroupBox4.Controls.Add(Me.lblSignalingModeB)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox4.Location = New System.Drawing.Point(4, 76)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(220, 64)
        Me.GroupBox4.TabIndex = 41
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Signaling Setup "
        '
        'RingTimeB
        '
        Me.RingTimeB.BackColor = System.Drawing.SystemColors.Window
        Me.RingTimeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RingTimeB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingTimeB.ForeColor = System.Drawing.Color.Black
        Me.RingTimeB.FormatToType = valrevexComboBox.FormatType.None
        Me.RingTimeB.Location = New System.Drawing.Point(142, 38)
        Me.RingTimeB.MaxDropDownItems = 5
        Me.RingTimeB.Name = "RingTimeB"
        Me.RingTimeB.Size = New System.Drawing.Size(74, 21)
        Me.RingTimeB.TabIndex = 45
        Me.RingTimeB.valrevexDisableText = False
        Me.RingTimeB.valrevexDpAdditionalValue = Nothing
        Me.RingTimeB.valrevexDpArrayIndex = 1
        Me.RingTimeB.valrevexDpMax = 0
        Me.RingTimeB.valrevexDpMin = 0
        Me.RingTimeB.valrevexDpName = "RingTime"
        Me.RingTimeB.valrevexGrpIndex = 1
        '
        'lblRingTimeB
        '
        Me.lblRingTimeB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRingTimeB.Location = New System.Drawing.Point(8, 38)
        Me.lblRingTimeB.Name = "lblRingTimeB"
        Me.lblRingTimeB.Size = New System.Drawing.Size(152, 21)
        Me.lblRingTimeB.TabIndex = 44
        Me.lblRingTimeB.Text = "Ringing Duration"
        Me.lblRingTimeB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRingTimeB.valrevexDpArrayIndex = 1
        Me.lblRingTimeB.valrevexDpName = "RingTime"
        Me.lblRingTimeB.valrevexGrpIndex = 1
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
        Me.SignalingModeB.TabIndex = 43
        Me.SignalingModeB.valrevexDisableText = False
        Me.SignalingModeB.valrevexDpAdditionalValue = Nothing
        Me.SignalingModeB.valrevexDpArrayIndex = 1
        Me.SignalingModeB.valrevexDpMax = 0
        Me.SignalingModeB.valrevexDpMin = 0
        Me.SignalingModeB.valrevexDpName = "SignalingMode"
        Me.SignalingModeB.valrevexGrpIndex = 1
        '
        'lblSignalingModeB
        '
        Me.lblSignalingModeB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignalingModeB.Location = New System.Drawing.Point(7, 16)
        Me.lblSignalingModeB.Name = "lblSignalingModeB"
        Me.lblSignalingModeB.Size = New System.Drawing.Size(153, 21)
        Me.lblSignalingModeB.TabIndex = 42
        Me.lblSignalingModeB.Text = "Signaling Type"
        Me.lblSignalingModeB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalingModeB.valrevexDpArrayIndex = 1
        Me.lblSignalingModeB.valrevexDpName = "SignalingMode"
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
        Me.GroupBox6.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(220, 64)
        Me.GroupBox6.TabIndex = 35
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
        Me.lblulawB.TabIndex = 39
        Me.lblulawB.Text = "u-law"
        Me.lblulawB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblulawB.valrevexDpName = "PCMcodeB"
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
        Me.PCMcodeB.TabIndex = 40
        Me.PCMcodeB.valrevexDisableText = False
        Me.PCMcodeB.valrevexDpAdditionalValue = Nothing
        Me.PCMcodeB.valrevexDpMax = 0
        Me.PCMcodeB.valrevexDpMin = 0
        Me.PCMcodeB.valrevexDpName = "PCMcodeB"
        Me.PCMcodeB.valrevexGrpIndex = 1
        '
        'lblPCMcodeB
        '
        Me.lblPCMcodeB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPCMcodeB.Location = New System.Drawing.Point(8, 38)
        Me.lblPCMcodeB.Name = "lblPCMcodeB"
        Me.lblPCMcodeB.Size = New System.Drawing.Size(157, 21)
        Me.lblPCMcodeB.TabIndex = 38
        Me.lblPCMcodeB.Text = "PCM Companding"
        Me.lblPCMcodeB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcodeB.valrevexDpName = "PCMcodeB"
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
        Me.ChannelB.TabIndex = 37
        Me.ChannelB.valrevexDisableText = False
        Me.ChannelB.valrevexDpAdditionalValue = "-"
        Me.ChannelB.valrevexDpArrayIndex = 1
        Me.ChannelB.valrevexDpFillType = 1
        Me.ChannelB.valrevexDpMax = 24
        Me.ChannelB.valrevexDpMin = 1
        Me.ChannelB.valrevexDpName = "Channel"
        Me.ChannelB.valrevexGrpIndex = 1
        '
        'lblChannelB
        '
        Me.lblChannelB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelB.Location = New System.Drawing.Point(8, 16)
        Me.lblChannelB.Name = "lblChannelB"
        Me.lblChannelB.Size = New System.Drawing.Size(156, 21)
        Me.lblChannelB.TabIndex = 36
        Me.lblChannelB.Text = "Channel "
        Me.lblChannelB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannelB.valrevexDpArrayIndex = 1
        Me.lblChannelB.valrevexDpName = "Channel"
        Me.lblChannelB.valrevexGrpIndex = 1
        '
        'CommonPanel
        '
        Me.CommonPanel.Controls.Add(Me.grbSignalMonitor)
        Me.CommonPanel.Controls.Add(Me.grbAddress)
        Me.CommonPanel.Location = New System.Drawing.Point(2, 314)
        Me.CommonPanel.Name = "CommonPanel"
        Me.CommonPanel.Size = New System.Drawing.Size(478, 64)
        Me.CommonPanel.TabIndex = 23
        '
        'FXS32
        '
        Me.Controls.Add(Me.CommonPanel)
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "FXS32"
        Me.Size = New System.Drawing.Size(482, 428)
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
        Me.CommonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
