<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FXS
#Region " Component Designer generated code "
    'UserControl1 overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents grbVFSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblRLevel As valrevexHeader
    Friend WithEvents lblNboc As valrevexHeader
    Friend WithEvents lblImpedance As valrevexHeader
    Friend WithEvents lblAccess As valrevexHeader
    Friend WithEvents lblSource As valrevexHeader
    Friend WithEvents grbSignalMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbTalkBattery As System.Windows.Forms.GroupBox
    Friend WithEvents grbSignalSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbTestSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Nboc As valrevexComboBox
    Friend WithEvents Impedance As valrevexComboBox
    Friend WithEvents lblXmtLevel As valrevexHeader
    Friend WithEvents RcvLevel As valrevexSpinBoxDec
    Friend WithEvents XmtLevel As valrevexSpinBoxDec
    Friend WithEvents SignallingMode As valrevexComboBox
    Friend WithEvents lblSignallingMode As valrevexHeader
    Friend WithEvents Access As valrevexComboBox
    Friend WithEvents Loopback As valrevexComboBox
    Friend WithEvents XmtTestSig As valrevexComboBox
    Friend WithEvents lblXmtTestSig As valrevexHeader
    Friend WithEvents lblRcvTestSig As valrevexHeader
    Friend WithEvents RcvTestSig As valrevexComboBox
    Friend WithEvents Battery As valrevexComboBox
    Friend WithEvents lblBattery As valrevexHeader
    Friend WithEvents XmtSigStatus As valrevexLabel
    Friend WithEvents RcvSigStatus As valrevexLabel
    Friend WithEvents lblRcvSigStatus As valrevexHeader
    Friend WithEvents lblXmtSigStatus As valrevexHeader
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents Source As valrevexLabel
    Friend WithEvents lblLoopback As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents RingTime As valrevexComboBox
    Friend WithEvents lblRingTime As valrevexHeader
    Friend WithEvents lblRingCadence As valrevexHeader
    Friend WithEvents RingCadence As valrevexComboBox
    Friend WithEvents ValrevexLabel1 As valrevexLabel
    Friend WithEvents ValrevexHeader1 As valrevexHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox
        Me.Slot = New valrevexSpinBoxInt
        Me.Shelf = New valrevexSpinBoxInt
        Me.Rack = New valrevexSpinBoxInt
        Me.lblSlot = New valrevexHeader
        Me.lblShelf = New valrevexHeader
        Me.lblRack = New valrevexHeader
        Me.Channel = New valrevexComboBox
        Me.lblChannel = New valrevexHeader
        Me.grbVFSetup = New System.Windows.Forms.GroupBox
        Me.Nboc = New valrevexComboBox
        Me.Impedance = New valrevexComboBox
        Me.lblNboc = New valrevexHeader
        Me.lblImpedance = New valrevexHeader
        Me.RcvLevel = New valrevexSpinBoxDec
        Me.XmtLevel = New valrevexSpinBoxDec
        Me.lblRLevel = New valrevexHeader
        Me.lblXmtLevel = New valrevexHeader
        Me.grbTestSetup = New System.Windows.Forms.GroupBox
        Me.XmtTestSig = New valrevexComboBox
        Me.lblXmtTestSig = New valrevexHeader
        Me.RcvTestSig = New valrevexComboBox
        Me.lblRcvTestSig = New valrevexHeader
        Me.Access = New valrevexComboBox
        Me.Loopback = New valrevexComboBox
        Me.lblAccess = New valrevexHeader
        Me.lblLoopback = New valrevexHeader
        Me.grbSignalSetup = New System.Windows.Forms.GroupBox
        Me.SignallingMode = New valrevexComboBox
        Me.lblSignallingMode = New valrevexHeader
        Me.grbSignalMonitor = New System.Windows.Forms.GroupBox
        Me.ValrevexLabel1 = New valrevexLabel
        Me.ValrevexHeader1 = New valrevexHeader
        Me.UnitTemperature = New valrevexLabel
        Me.lblUnitTemperature = New valrevexHeader
        Me.XmtSigStatus = New valrevexLabel
        Me.RcvSigStatus = New valrevexLabel
        Me.lblRcvSigStatus = New valrevexHeader
        Me.lblXmtSigStatus = New valrevexHeader
        Me.grbTalkBattery = New System.Windows.Forms.GroupBox
        Me.Battery = New valrevexComboBox
        Me.lblBattery = New valrevexHeader
        Me.Source = New valrevexLabel
        Me.lblSource = New valrevexHeader
        Me.RingCadence = New valrevexComboBox
        Me.RingTime = New valrevexComboBox
        Me.lblRingCadence = New valrevexHeader
        Me.lblRingTime = New valrevexHeader
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbVFSetup.SuspendLayout()
        CType(Me.RcvLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTestSetup.SuspendLayout()
        Me.grbSignalSetup.SuspendLayout()
        Me.grbSignalMonitor.SuspendLayout()
        Me.grbTalkBattery.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(535, 24)
        Me.lblUnitName.Text = "2W FXS (86445-31)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(4, 400)
        Me.lblHelp.Size = New System.Drawing.Size(523, 58)
        Me.lblHelp.TabIndex = 52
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
        Me.grbAddress.Location = New System.Drawing.Point(5, 300)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(253, 92)
        Me.grbAddress.TabIndex = 17
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(161, 63)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(80, 21)
        Me.Slot.TabIndex = 23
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
        Me.Shelf.Location = New System.Drawing.Point(161, 41)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(80, 21)
        Me.Shelf.TabIndex = 21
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
        Me.Rack.Location = New System.Drawing.Point(161, 19)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(80, 21)
        Me.Rack.TabIndex = 19
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(7, 63)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(177, 21)
        Me.lblSlot.TabIndex = 22
        Me.lblSlot.Text = "Slot Number"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(7, 41)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(177, 21)
        Me.lblShelf.TabIndex = 20
        Me.lblShelf.Text = "Shelf Number"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(7, 19)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(177, 21)
        Me.lblRack.TabIndex = 18
        Me.lblRack.Text = "Rack Number"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'Channel
        '
        Me.Channel.BackColor = System.Drawing.SystemColors.Window
        Me.Channel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel.ForeColor = System.Drawing.Color.Black
        Me.Channel.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel.Location = New System.Drawing.Point(162, 20)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(80, 21)
        Me.Channel.TabIndex = 4
        Me.Channel.valrevexDisableText = False
        Me.Channel.valrevexDpAdditionalValue = "-"
        Me.Channel.valrevexDpFillType = 1
        Me.Channel.valrevexDpMax = 24
        Me.Channel.valrevexDpMin = 1
        Me.Channel.valrevexDpName = "Channel"
        Me.Channel.valrevexGrpIndex = 1
        '
        'lblChannel
        '
        Me.lblChannel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel.Location = New System.Drawing.Point(8, 18)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(168, 21)
        Me.lblChannel.TabIndex = 3
        Me.lblChannel.Text = "Channel"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel.valrevexDpName = "Channel"
        Me.lblChannel.valrevexGrpIndex = 1
        '
        'grbVFSetup
        '
        Me.grbVFSetup.Controls.Add(Me.Nboc)
        Me.grbVFSetup.Controls.Add(Me.Impedance)
        Me.grbVFSetup.Controls.Add(Me.lblNboc)
        Me.grbVFSetup.Controls.Add(Me.lblImpedance)
        Me.grbVFSetup.Controls.Add(Me.RcvLevel)
        Me.grbVFSetup.Controls.Add(Me.XmtLevel)
        Me.grbVFSetup.Controls.Add(Me.lblRLevel)
        Me.grbVFSetup.Controls.Add(Me.lblXmtLevel)
        Me.grbVFSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVFSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup.Location = New System.Drawing.Point(5, 158)
        Me.grbVFSetup.Name = "grbVFSetup"
        Me.grbVFSetup.Size = New System.Drawing.Size(253, 124)
        Me.grbVFSetup.TabIndex = 8
        Me.grbVFSetup.TabStop = False
        Me.grbVFSetup.Text = " VF Setup "
        '
        'Nboc
        '
        Me.Nboc.BackColor = System.Drawing.SystemColors.Window
        Me.Nboc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Nboc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nboc.ForeColor = System.Drawing.Color.Black
        Me.Nboc.FormatToType = valrevexComboBox.FormatType.None
        Me.Nboc.Location = New System.Drawing.Point(136, 44)
        Me.Nboc.MaxDropDownItems = 10
        Me.Nboc.Name = "Nboc"
        Me.Nboc.Size = New System.Drawing.Size(106, 21)
        Me.Nboc.TabIndex = 12
        Me.Nboc.valrevexDisableText = False
        Me.Nboc.valrevexDpAdditionalValue = Nothing
        Me.Nboc.valrevexDpMax = 0
        Me.Nboc.valrevexDpMin = 0
        Me.Nboc.valrevexDpName = "Nboc"
        Me.Nboc.valrevexGrpIndex = 1
        '
        'Impedance
        '
        Me.Impedance.BackColor = System.Drawing.SystemColors.Window
        Me.Impedance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Impedance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Impedance.ForeColor = System.Drawing.Color.Black
        Me.Impedance.FormatToType = valrevexComboBox.FormatType.None
        Me.Impedance.Location = New System.Drawing.Point(136, 22)
        Me.Impedance.MaxDropDownItems = 10
        Me.Impedance.Name = "Impedance"
        Me.Impedance.Size = New System.Drawing.Size(106, 21)
        Me.Impedance.TabIndex = 10
        Me.Impedance.valrevexDisableText = False
        Me.Impedance.valrevexDpAdditionalValue = Nothing
        Me.Impedance.valrevexDpMax = 0
        Me.Impedance.valrevexDpMin = 0
        Me.Impedance.valrevexDpName = "Impedance"
        Me.Impedance.valrevexGrpIndex = 1
        '
        'lblNboc
        '
        Me.lblNboc.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblNboc.Location = New System.Drawing.Point(7, 44)
        Me.lblNboc.Name = "lblNboc"
        Me.lblNboc.Size = New System.Drawing.Size(127, 21)
        Me.lblNboc.TabIndex = 11
        Me.lblNboc.Text = "NBOC"
        Me.lblNboc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNboc.valrevexDpName = "Nboc"
        Me.lblNboc.valrevexGrpIndex = 1
        '
        'lblImpedance
        '
        Me.lblImpedance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblImpedance.Location = New System.Drawing.Point(7, 22)
        Me.lblImpedance.Name = "lblImpedance"
        Me.lblImpedance.Size = New System.Drawing.Size(127, 21)
        Me.lblImpedance.TabIndex = 9
        Me.lblImpedance.Text = "Line Impedance"
        Me.lblImpedance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImpedance.valrevexDpName = "Impedance"
        Me.lblImpedance.valrevexGrpIndex = 1
        '
        'RcvLevel
        '
        Me.RcvLevel.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevel.DecimalPlaces = 1
        Me.RcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevel.ForeColor = System.Drawing.Color.Black
        Me.RcvLevel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevel.Location = New System.Drawing.Point(161, 94)
        Me.RcvLevel.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevel.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevel.Name = "RcvLevel"
        Me.RcvLevel.Size = New System.Drawing.Size(80, 21)
        Me.RcvLevel.TabIndex = 16
        Me.RcvLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel.valrevexDisableText = False
        Me.RcvLevel.valrevexDpMax = 5.0!
        Me.RcvLevel.valrevexDpMin = -16.0!
        Me.RcvLevel.valrevexDpName = "RcvLevel"
        Me.RcvLevel.valrevexGrpIndex = 1
        '
        'XmtLevel
        '
        Me.XmtLevel.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevel.DecimalPlaces = 1
        Me.XmtLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevel.Location = New System.Drawing.Point(161, 72)
        Me.XmtLevel.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevel.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevel.Name = "XmtLevel"
        Me.XmtLevel.Size = New System.Drawing.Size(80, 21)
        Me.XmtLevel.TabIndex = 14
        Me.XmtLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel.valrevexDisableText = False
        Me.XmtLevel.valrevexDpMax = 6.0!
        Me.XmtLevel.valrevexDpMin = -14.0!
        Me.XmtLevel.valrevexDpName = "XmtLevel"
        Me.XmtLevel.valrevexGrpIndex = 1
        '
        'lblRLevel
        '
        Me.lblRLevel.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRLevel.Location = New System.Drawing.Point(7, 94)
        Me.lblRLevel.Name = "lblRLevel"
        Me.lblRLevel.Size = New System.Drawing.Size(177, 21)
        Me.lblRLevel.TabIndex = 15
        Me.lblRLevel.Text = "Receive Level [dBm]"
        Me.lblRLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRLevel.valrevexDpName = "RcvLevel"
        Me.lblRLevel.valrevexGrpIndex = 1
        '
        'lblXmtLevel
        '
        Me.lblXmtLevel.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevel.Location = New System.Drawing.Point(7, 72)
        Me.lblXmtLevel.Name = "lblXmtLevel"
        Me.lblXmtLevel.Size = New System.Drawing.Size(177, 21)
        Me.lblXmtLevel.TabIndex = 13
        Me.lblXmtLevel.Text = "Transmit Level [dBm]"
        Me.lblXmtLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel.valrevexDpName = "XmtLevel"
        Me.lblXmtLevel.valrevexGrpIndex = 1
        '
        'grbTestSetup
        '
        Me.grbTestSetup.Controls.Add(Me.XmtTestSig)
        Me.grbTestSetup.Controls.Add(Me.lblXmtTestSig)
        Me.grbTestSetup.Controls.Add(Me.RcvTestSig)
        Me.grbTestSetup.Controls.Add(Me.lblRcvTestSig)
        Me.grbTestSetup.Controls.Add(Me.Access)
        Me.grbTestSetup.Controls.Add(Me.Loopback)
        Me.grbTestSetup.Controls.Add(Me.lblAccess)
        Me.grbTestSetup.Controls.Add(Me.lblLoopback)
        Me.grbTestSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTestSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTestSetup.Location = New System.Drawing.Point(266, 28)
        Me.grbTestSetup.Name = "grbTestSetup"
        Me.grbTestSetup.Size = New System.Drawing.Size(261, 109)
        Me.grbTestSetup.TabIndex = 24
        Me.grbTestSetup.TabStop = False
        Me.grbTestSetup.Text = " Test Setup "
        '
        'XmtTestSig
        '
        Me.XmtTestSig.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestSig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestSig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestSig.ForeColor = System.Drawing.Color.Black
        Me.XmtTestSig.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestSig.Location = New System.Drawing.Point(120, 59)
        Me.XmtTestSig.Name = "XmtTestSig"
        Me.XmtTestSig.Size = New System.Drawing.Size(130, 21)
        Me.XmtTestSig.TabIndex = 30
        Me.XmtTestSig.valrevexDisableText = False
        Me.XmtTestSig.valrevexDpAdditionalValue = Nothing
        Me.XmtTestSig.valrevexDpMax = 0
        Me.XmtTestSig.valrevexDpMin = 0
        Me.XmtTestSig.valrevexDpName = "XmtTestSig"
        Me.XmtTestSig.valrevexGrpIndex = 1
        '
        'lblXmtTestSig
        '
        Me.lblXmtTestSig.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtTestSig.Location = New System.Drawing.Point(7, 59)
        Me.lblXmtTestSig.Name = "lblXmtTestSig"
        Me.lblXmtTestSig.Size = New System.Drawing.Size(129, 21)
        Me.lblXmtTestSig.TabIndex = 29
        Me.lblXmtTestSig.Text = "Transmit Signaling"
        Me.lblXmtTestSig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtTestSig.valrevexDpName = "XmtTestSig"
        Me.lblXmtTestSig.valrevexGrpIndex = 1
        '
        'RcvTestSig
        '
        Me.RcvTestSig.BackColor = System.Drawing.SystemColors.Window
        Me.RcvTestSig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvTestSig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestSig.ForeColor = System.Drawing.Color.Black
        Me.RcvTestSig.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvTestSig.Location = New System.Drawing.Point(120, 80)
        Me.RcvTestSig.MaxDropDownItems = 7
        Me.RcvTestSig.Name = "RcvTestSig"
        Me.RcvTestSig.Size = New System.Drawing.Size(130, 21)
        Me.RcvTestSig.TabIndex = 32
        Me.RcvTestSig.valrevexDisableText = False
        Me.RcvTestSig.valrevexDpAdditionalValue = Nothing
        Me.RcvTestSig.valrevexDpMax = 0
        Me.RcvTestSig.valrevexDpMin = 0
        Me.RcvTestSig.valrevexDpName = "RcvTestSig"
        Me.RcvTestSig.valrevexGrpIndex = 1
        '
        'lblRcvTestSig
        '
        Me.lblRcvTestSig.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvTestSig.Location = New System.Drawing.Point(7, 80)
        Me.lblRcvTestSig.Name = "lblRcvTestSig"
        Me.lblRcvTestSig.Size = New System.Drawing.Size(129, 21)
        Me.lblRcvTestSig.TabIndex = 31
        Me.lblRcvTestSig.Text = "Receive Signaling"
        Me.lblRcvTestSig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvTestSig.valrevexDpName = "RcvTestSig"
        Me.lblRcvTestSig.valrevexGrpIndex = 1
        '
        'Access
        '
        Me.Access.BackColor = System.Drawing.SystemColors.Window
        Me.Access.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Access.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access.ForeColor = System.Drawing.Color.Black
        Me.Access.FormatToType = valrevexComboBox.FormatType.None
        Me.Access.Location = New System.Drawing.Point(120, 17)
        Me.Access.MaxDropDownItems = 15
        Me.Access.Name = "Access"
        Me.Access.Size = New System.Drawing.Size(130, 21)
        Me.Access.TabIndex = 26
        Me.Access.valrevexDisableText = False
        Me.Access.valrevexDpAdditionalValue = Nothing
        Me.Access.valrevexDpMax = 0
        Me.Access.valrevexDpMin = 0
        Me.Access.valrevexDpName = "Access"
        Me.Access.valrevexGrpIndex = 1
        '
        'Loopback
        '
        Me.Loopback.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback.ForeColor = System.Drawing.Color.Black
        Me.Loopback.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback.Location = New System.Drawing.Point(120, 38)
        Me.Loopback.MaxDropDownItems = 15
        Me.Loopback.Name = "Loopback"
        Me.Loopback.Size = New System.Drawing.Size(130, 21)
        Me.Loopback.TabIndex = 28
        Me.Loopback.valrevexDisableText = False
        Me.Loopback.valrevexDpAdditionalValue = Nothing
        Me.Loopback.valrevexDpMax = 0
        Me.Loopback.valrevexDpMin = 0
        Me.Loopback.valrevexDpName = "Loopback"
        Me.Loopback.valrevexGrpIndex = 1
        '
        'lblAccess
        '
        Me.lblAccess.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblAccess.Location = New System.Drawing.Point(7, 17)
        Me.lblAccess.Name = "lblAccess"
        Me.lblAccess.Size = New System.Drawing.Size(129, 21)
        Me.lblAccess.TabIndex = 25
        Me.lblAccess.Text = "Bantam Jack"
        Me.lblAccess.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccess.valrevexDpName = "Access"
        Me.lblAccess.valrevexGrpIndex = 1
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopback.Location = New System.Drawing.Point(7, 38)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(129, 21)
        Me.lblLoopback.TabIndex = 27
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 1
        '
        'grbSignalSetup
        '
        Me.grbSignalSetup.Controls.Add(Me.SignallingMode)
        Me.grbSignalSetup.Controls.Add(Me.lblSignallingMode)
        Me.grbSignalSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalSetup.Location = New System.Drawing.Point(5, 92)
        Me.grbSignalSetup.Name = "grbSignalSetup"
        Me.grbSignalSetup.Size = New System.Drawing.Size(253, 46)
        Me.grbSignalSetup.TabIndex = 5
        Me.grbSignalSetup.TabStop = False
        Me.grbSignalSetup.Text = " Signaling Setup "
        '
        'SignallingMode
        '
        Me.SignallingMode.BackColor = System.Drawing.SystemColors.Window
        Me.SignallingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignallingMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignallingMode.ForeColor = System.Drawing.Color.Black
        Me.SignallingMode.FormatToType = valrevexComboBox.FormatType.None
        Me.SignallingMode.Location = New System.Drawing.Point(162, 18)
        Me.SignallingMode.MaxDropDownItems = 10
        Me.SignallingMode.Name = "SignallingMode"
        Me.SignallingMode.Size = New System.Drawing.Size(80, 21)
        Me.SignallingMode.TabIndex = 7
        Me.SignallingMode.valrevexDisableText = False
        Me.SignallingMode.valrevexDpAdditionalValue = Nothing
        Me.SignallingMode.valrevexDpMax = 0
        Me.SignallingMode.valrevexDpMin = 0
        Me.SignallingMode.valrevexDpName = "SignallingMode"
        Me.SignallingMode.valrevexGrpIndex = 1
        '
        'lblSignallingMode
        '
        Me.lblSignallingMode.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignallingMode.Location = New System.Drawing.Point(7, 18)
        Me.lblSignallingMode.Name = "lblSignallingMode"
        Me.lblSignallingMode.Size = New System.Drawing.Size(193, 21)
        Me.lblSignallingMode.TabIndex = 6
        Me.lblSignallingMode.Text = "Signaling Type"
        Me.lblSignallingMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignallingMode.valrevexDpName = "SignallingMode"
        Me.lblSignallingMode.valrevexGrpIndex = 1
        '
        'grbSignalMonitor
        '
        Me.grbSignalMonitor.Controls.Add(Me.ValrevexLabel1)
        Me.grbSignalMonitor.Controls.Add(Me.ValrevexHeader1)
        Me.grbSignalMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbSignalMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbSignalMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalMonitor.Location = New System.Drawing.Point(266, 328)
        Me.grbSignalMonitor.Name = "grbSignalMonitor"
        Me.grbSignalMonitor.Size = New System.Drawing.Size(261, 64)
        Me.grbSignalMonitor.TabIndex = 47
        Me.grbSignalMonitor.TabStop = False
        Me.grbSignalMonitor.Text = " Unit Monitor"
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(140, 14)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(110, 21)
        Me.ValrevexLabel1.TabIndex = 49
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "UnitStatus"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader1.Location = New System.Drawing.Point(8, 14)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(127, 21)
        Me.ValrevexHeader1.TabIndex = 48
        Me.ValrevexHeader1.Text = "Unit Status"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "UnitStatus"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(140, 37)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(110, 21)
        Me.UnitTemperature.TabIndex = 51
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 37)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(127, 21)
        Me.lblUnitTemperature.TabIndex = 50
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'XmtSigStatus
        '
        Me.XmtSigStatus.BackColor = System.Drawing.SystemColors.Control
        Me.XmtSigStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtSigStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigStatus.ForeColor = System.Drawing.Color.Black
        Me.XmtSigStatus.FormatToType = valrevexLabel.FormatType.None
        Me.XmtSigStatus.Location = New System.Drawing.Point(140, 15)
        Me.XmtSigStatus.Name = "XmtSigStatus"
        Me.XmtSigStatus.Size = New System.Drawing.Size(110, 21)
        Me.XmtSigStatus.TabIndex = 44
        Me.XmtSigStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtSigStatus.valrevexDisableBackColor = False
        Me.XmtSigStatus.valrevexDisableText = False
        Me.XmtSigStatus.valrevexDpName = "XmtSigStatus"
        Me.XmtSigStatus.valrevexGrpIndex = 1
        '
        'RcvSigStatus
        '
        Me.RcvSigStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RcvSigStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvSigStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigStatus.ForeColor = System.Drawing.Color.Black
        Me.RcvSigStatus.FormatToType = valrevexLabel.FormatType.None
        Me.RcvSigStatus.Location = New System.Drawing.Point(140, 38)
        Me.RcvSigStatus.Name = "RcvSigStatus"
        Me.RcvSigStatus.Size = New System.Drawing.Size(110, 21)
        Me.RcvSigStatus.TabIndex = 46
        Me.RcvSigStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvSigStatus.valrevexDisableBackColor = False
        Me.RcvSigStatus.valrevexDisableText = False
        Me.RcvSigStatus.valrevexDpName = "RcvSigStatus"
        Me.RcvSigStatus.valrevexGrpIndex = 1
        '
        'lblRcvSigStatus
        '
        Me.lblRcvSigStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigStatus.Location = New System.Drawing.Point(8, 38)
        Me.lblRcvSigStatus.Name = "lblRcvSigStatus"
        Me.lblRcvSigStatus.Size = New System.Drawing.Size(127, 21)
        Me.lblRcvSigStatus.TabIndex = 45
        Me.lblRcvSigStatus.Text = "RCV Signaling"
        Me.lblRcvSigStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigStatus.valrevexDpName = "RcvSigStatus"
        Me.lblRcvSigStatus.valrevexGrpIndex = 1
        '
        'lblXmtSigStatus
        '
        Me.lblXmtSigStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigStatus.Location = New System.Drawing.Point(8, 15)
        Me.lblXmtSigStatus.Name = "lblXmtSigStatus"
        Me.lblXmtSigStatus.Size = New System.Drawing.Size(127, 21)
        Me.lblXmtSigStatus.TabIndex = 43
        Me.lblXmtSigStatus.Text = "XMT Signaling"
        Me.lblXmtSigStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigStatus.valrevexDpName = "XmtSigStatus"
        Me.lblXmtSigStatus.valrevexGrpIndex = 1
        '
        'grbTalkBattery
        '
        Me.grbTalkBattery.Controls.Add(Me.Battery)
        Me.grbTalkBattery.Controls.Add(Me.lblBattery)
        Me.grbTalkBattery.Controls.Add(Me.Source)
        Me.grbTalkBattery.Controls.Add(Me.lblSource)
        Me.grbTalkBattery.Controls.Add(Me.RingCadence)
        Me.grbTalkBattery.Controls.Add(Me.RingTime)
        Me.grbTalkBattery.Controls.Add(Me.lblRingCadence)
        Me.grbTalkBattery.Controls.Add(Me.lblRingTime)
        Me.grbTalkBattery.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTalkBattery.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTalkBattery.Location = New System.Drawing.Point(266, 143)
        Me.grbTalkBattery.Name = "grbTalkBattery"
        Me.grbTalkBattery.Size = New System.Drawing.Size(261, 112)
        Me.grbTalkBattery.TabIndex = 33
        Me.grbTalkBattery.TabStop = False
        Me.grbTalkBattery.Text = " Talk Battery && Ringing Generator"
        '
        'Battery
        '
        Me.Battery.BackColor = System.Drawing.SystemColors.Window
        Me.Battery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Battery.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Battery.ForeColor = System.Drawing.Color.Black
        Me.Battery.FormatToType = valrevexComboBox.FormatType.None
        Me.Battery.Location = New System.Drawing.Point(140, 41)
        Me.Battery.MaxDropDownItems = 10
        Me.Battery.Name = "Battery"
        Me.Battery.Size = New System.Drawing.Size(110, 21)
        Me.Battery.TabIndex = 37
        Me.Battery.valrevexDisableText = False
        Me.Battery.valrevexDpAdditionalValue = Nothing
        Me.Battery.valrevexDpMax = 0
        Me.Battery.valrevexDpMin = 0
        Me.Battery.valrevexDpName = "Battery"
        Me.Battery.valrevexGrpIndex = 1
        '
        'lblBattery
        '
        Me.lblBattery.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblBattery.Location = New System.Drawing.Point(6, 41)
        Me.lblBattery.Name = "lblBattery"
        Me.lblBattery.Size = New System.Drawing.Size(153, 21)
        Me.lblBattery.TabIndex = 36
        Me.lblBattery.Text = "Voltage"
        Me.lblBattery.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBattery.valrevexDpName = "Battery"
        Me.lblBattery.valrevexGrpIndex = 1
        '
        'Source
        '
        Me.Source.BackColor = System.Drawing.SystemColors.Control
        Me.Source.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Source.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Source.ForeColor = System.Drawing.Color.Black
        Me.Source.FormatToType = valrevexLabel.FormatType.None
        Me.Source.Location = New System.Drawing.Point(140, 17)
        Me.Source.Name = "Source"
        Me.Source.Size = New System.Drawing.Size(110, 21)
        Me.Source.TabIndex = 35
        Me.Source.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Source.valrevexDisableBackColor = False
        Me.Source.valrevexDisableText = False
        Me.Source.valrevexDpName = "Source"
        Me.Source.valrevexGrpIndex = 1
        '
        'lblSource
        '
        Me.lblSource.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSource.Location = New System.Drawing.Point(7, 20)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.Size = New System.Drawing.Size(153, 21)
        Me.lblSource.TabIndex = 34
        Me.lblSource.Text = "Source"
        Me.lblSource.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSource.valrevexDpName = "Source"
        Me.lblSource.valrevexGrpIndex = 1
        '
        'RingCadence
        '
        Me.RingCadence.BackColor = System.Drawing.SystemColors.Window
        Me.RingCadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RingCadence.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingCadence.ForeColor = System.Drawing.Color.Black
        Me.RingCadence.FormatToType = valrevexComboBox.FormatType.None
        Me.RingCadence.Location = New System.Drawing.Point(140, 62)
        Me.RingCadence.MaxDropDownItems = 10
        Me.RingCadence.Name = "RingCadence"
        Me.RingCadence.Size = New System.Drawing.Size(110, 21)
        Me.RingCadence.TabIndex = 39
        Me.RingCadence.valrevexDisableText = False
        Me.RingCadence.valrevexDpAdditionalValue = Nothing
        Me.RingCadence.valrevexDpMax = 0
        Me.RingCadence.valrevexDpMin = 0
        Me.RingCadence.valrevexDpName = "RingCadence"
        Me.RingCadence.valrevexGrpIndex = 2
        '
        'RingTime
        '
        Me.RingTime.BackColor = System.Drawing.SystemColors.Window
        Me.RingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RingTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingTime.ForeColor = System.Drawing.Color.Black
        Me.RingTime.FormatToType = valrevexComboBox.FormatType.None
        Me.RingTime.Location = New System.Drawing.Point(140, 83)
        Me.RingTime.MaxDropDownItems = 10
        Me.RingTime.Name = "RingTime"
        Me.RingTime.Size = New System.Drawing.Size(110, 21)
        Me.RingTime.TabIndex = 41
        Me.RingTime.valrevexDisableText = False
        Me.RingTime.valrevexDpAdditionalValue = Nothing
        Me.RingTime.valrevexDpMax = 0
        Me.RingTime.valrevexDpMin = 0
        Me.RingTime.valrevexDpName = "RingTime"
        Me.RingTime.valrevexGrpIndex = 2
        '
        'lblRingCadence
        '
        Me.lblRingCadence.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRingCadence.Location = New System.Drawing.Point(7, 62)
        Me.lblRingCadence.Name = "lblRingCadence"
        Me.lblRingCadence.Size = New System.Drawing.Size(153, 21)
        Me.lblRingCadence.TabIndex = 38
        Me.lblRingCadence.Text = "Cadence Type"
        Me.lblRingCadence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRingCadence.valrevexDpName = "RingCadence"
        Me.lblRingCadence.valrevexGrpIndex = 2
        '
        'lblRingTime
        '
        Me.lblRingTime.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRingTime.Location = New System.Drawing.Point(7, 83)
        Me.lblRingTime.Name = "lblRingTime"
        Me.lblRingTime.Size = New System.Drawing.Size(153, 21)
        Me.lblRingTime.TabIndex = 40
        Me.lblRingTime.Text = "Ringing Duration"
        Me.lblRingTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRingTime.valrevexDpName = "RingTime"
        Me.lblRingTime.valrevexGrpIndex = 2
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup.Location = New System.Drawing.Point(5, 28)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(253, 46)
        Me.grbChannelSetup.TabIndex = 2
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.XmtSigStatus)
        Me.GroupBox1.Controls.Add(Me.lblXmtSigStatus)
        Me.GroupBox1.Controls.Add(Me.RcvSigStatus)
        Me.GroupBox1.Controls.Add(Me.lblRcvSigStatus)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox1.Location = New System.Drawing.Point(266, 258)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(261, 64)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Signaling Monitor"
        '
        'FXS
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbTalkBattery)
        Me.Controls.Add(Me.grbSignalMonitor)
        Me.Controls.Add(Me.grbSignalSetup)
        Me.Controls.Add(Me.grbTestSetup)
        Me.Controls.Add(Me.grbVFSetup)
        Me.Controls.Add(Me.grbAddress)
        Me.Name = "FXS"
        Me.Size = New System.Drawing.Size(535, 464)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.grbVFSetup, 0)
        Me.Controls.SetChildIndex(Me.grbTestSetup, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbSignalSetup, 0)
        Me.Controls.SetChildIndex(Me.grbSignalMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbTalkBattery, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbVFSetup.ResumeLayout(False)
        CType(Me.RcvLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTestSetup.ResumeLayout(False)
        Me.grbSignalSetup.ResumeLayout(False)
        Me.grbSignalMonitor.ResumeLayout(False)
        Me.grbTalkBattery.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
