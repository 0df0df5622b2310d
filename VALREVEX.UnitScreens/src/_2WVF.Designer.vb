Partial Class _2WVF
    Inherits UnitBaseControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grbVFSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblNboc As valrevexHeader
    Friend WithEvents lblImpedance As valrevexHeader
    Friend WithEvents grbUnitSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents lblAccess As valrevexHeader
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Nboc As valrevexComboBox
    Friend WithEvents Impedance As valrevexComboBox
    Friend WithEvents RcvLevel As valrevexSpinBoxDec
    Friend WithEvents XmtLevel As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevel As valrevexHeader
    Friend WithEvents lblXmtLevel As valrevexHeader
    Friend WithEvents SignallingMode As valrevexComboBox
    Friend WithEvents lblSignallingMode As valrevexHeader
    Friend WithEvents XmtSigTestMode As valrevexComboBox
    Friend WithEvents RcvSigTestMode As valrevexComboBox
    Friend WithEvents lblRcvSigTestMode As valrevexHeader
    Friend WithEvents lblXmtSigTestMode As valrevexHeader
    Friend WithEvents M_Status As valrevexLabel
    Friend WithEvents E_Status As valrevexLabel
    Friend WithEvents lblM_Status As valrevexHeader
    Friend WithEvents lblE_Status As valrevexHeader
    Friend WithEvents Loopback As valrevexComboBox
    Friend WithEvents lblLoopback As valrevexHeader
    Friend WithEvents Access As valrevexComboBox
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbSignalMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbSignalSetup As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexLabel1 As valrevexLabel
    Friend WithEvents ValrevexHeader1 As valrevexHeader
    Friend WithEvents clrSigTest As valrevexCheckBox
    Friend WithEvents NeedClearTest As valrevexLabel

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
        Me.Channel = New valrevexComboBox()
        Me.lblChannel = New valrevexHeader()
        Me.grbVFSetup = New System.Windows.Forms.GroupBox()
        Me.Nboc = New valrevexComboBox()
        Me.Impedance = New valrevexComboBox()
        Me.lblNboc = New valrevexHeader()
        Me.lblImpedance = New valrevexHeader()
        Me.RcvLevel = New valrevexSpinBoxDec()
        Me.XmtLevel = New valrevexSpinBoxDec()
        Me.lblRcvLevel = New valrevexHeader()
        Me.lblXmtLevel = New valrevexHeader()
        Me.M_Status = New valrevexLabel()
        Me.E_Status = New valrevexLabel()
        Me.lblM_Status = New valrevexHeader()
        Me.lblE_Status = New valrevexHeader()
        Me.grbSignalMonitor = New System.Windows.Forms.GroupBox()
        Me.SignallingMode = New valrevexComboBox()
        Me.lblSignallingMode = New valrevexHeader()
        Me.XmtSigTestMode = New valrevexComboBox()
        Me.lblXmtSigTestMode = New valrevexHeader()
        Me.RcvSigTestMode = New valrevexComboBox()
        Me.lblRcvSigTestMode = New valrevexHeader()
        Me.grbUnitSetup = New System.Windows.Forms.GroupBox()
        Me.NeedClearTest = New valrevexLabel()
        Me.Access = New valrevexComboBox()
        Me.Loopback = New valrevexComboBox()
        Me.lblAccess = New valrevexHeader()
        Me.lblLoopback = New valrevexHeader()
        Me.clrSigTest = New valrevexCheckBox()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.ValrevexLabel1 = New valrevexLabel()
        Me.ValrevexHeader1 = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.grbSignalSetup = New System.Windows.Forms.GroupBox()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbVFSetup.SuspendLayout()
        CType(Me.RcvLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSignalMonitor.SuspendLayout()
        Me.grbUnitSetup.SuspendLayout()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbSignalSetup.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "2WVF (86449-04)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(8, 320)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(484, 48)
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
        Me.grbAddress.Location = New System.Drawing.Point(8, 265)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(242, 45)
        Me.grbAddress.TabIndex = 16
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(198, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 22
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
        Me.Shelf.Location = New System.Drawing.Point(119, 16)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 20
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
        Me.Rack.Location = New System.Drawing.Point(36, 16)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 18
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(172, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(41, 21)
        Me.lblSlot.TabIndex = 21
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(87, 16)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(41, 21)
        Me.lblShelf.TabIndex = 19
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(7, 16)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(41, 21)
        Me.lblRack.TabIndex = 17
        Me.lblRack.Text = "Rack"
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
        Me.Channel.Location = New System.Drawing.Point(157, 20)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(80, 21)
        Me.Channel.TabIndex = 3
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
        Me.lblChannel.Location = New System.Drawing.Point(8, 20)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(145, 21)
        Me.lblChannel.TabIndex = 2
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
        Me.grbVFSetup.Controls.Add(Me.lblRcvLevel)
        Me.grbVFSetup.Controls.Add(Me.lblXmtLevel)
        Me.grbVFSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVFSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup.Location = New System.Drawing.Point(8, 139)
        Me.grbVFSetup.Name = "grbVFSetup"
        Me.grbVFSetup.Size = New System.Drawing.Size(242, 117)
        Me.grbVFSetup.TabIndex = 7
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
        Me.Nboc.Location = New System.Drawing.Point(128, 43)
        Me.Nboc.MaxDropDownItems = 10
        Me.Nboc.Name = "Nboc"
        Me.Nboc.Size = New System.Drawing.Size(110, 21)
        Me.Nboc.TabIndex = 11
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
        Me.Impedance.Location = New System.Drawing.Point(128, 20)
        Me.Impedance.MaxDropDownItems = 10
        Me.Impedance.Name = "Impedance"
        Me.Impedance.Size = New System.Drawing.Size(110, 21)
        Me.Impedance.TabIndex = 9
        Me.Impedance.valrevexDisableText = False
        Me.Impedance.valrevexDpAdditionalValue = Nothing
        Me.Impedance.valrevexDpMax = 0
        Me.Impedance.valrevexDpMin = 0
        Me.Impedance.valrevexDpName = "Impedance"
        Me.Impedance.valrevexGrpIndex = 1
        '
        'lblNboc
        '
        Me.lblNboc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNboc.Location = New System.Drawing.Point(7, 43)
        Me.lblNboc.Name = "lblNboc"
        Me.lblNboc.Size = New System.Drawing.Size(153, 21)
        Me.lblNboc.TabIndex = 10
        Me.lblNboc.Text = "NBOC"
        Me.lblNboc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNboc.valrevexDpName = "Nboc"
        Me.lblNboc.valrevexGrpIndex = 1
        '
        'lblImpedance
        '
        Me.lblImpedance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpedance.Location = New System.Drawing.Point(7, 20)
        Me.lblImpedance.Name = "lblImpedance"
        Me.lblImpedance.Size = New System.Drawing.Size(153, 21)
        Me.lblImpedance.TabIndex = 8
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
        Me.RcvLevel.Location = New System.Drawing.Point(158, 89)
        Me.RcvLevel.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevel.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevel.Name = "RcvLevel"
        Me.RcvLevel.Size = New System.Drawing.Size(80, 21)
        Me.RcvLevel.TabIndex = 15
        Me.RcvLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel.valrevexDisableText = False
        Me.RcvLevel.valrevexDpMax = 2.5!
        Me.RcvLevel.valrevexDpMin = -21.5!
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
        Me.XmtLevel.Location = New System.Drawing.Point(158, 66)
        Me.XmtLevel.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevel.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevel.Name = "XmtLevel"
        Me.XmtLevel.Size = New System.Drawing.Size(80, 21)
        Me.XmtLevel.TabIndex = 13
        Me.XmtLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel.valrevexDisableText = False
        Me.XmtLevel.valrevexDpMax = 6.5!
        Me.XmtLevel.valrevexDpMin = -16.5!
        Me.XmtLevel.valrevexDpName = "XmtLevel"
        Me.XmtLevel.valrevexGrpIndex = 1
        '
        'lblRcvLevel
        '
        Me.lblRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvLevel.Location = New System.Drawing.Point(7, 89)
        Me.lblRcvLevel.Name = "lblRcvLevel"
        Me.lblRcvLevel.Size = New System.Drawing.Size(153, 21)
        Me.lblRcvLevel.TabIndex = 14
        Me.lblRcvLevel.Text = "Receive Level [dBm]"
        Me.lblRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevel.valrevexDpName = "RcvLevel"
        Me.lblRcvLevel.valrevexGrpIndex = 1
        '
        'lblXmtLevel
        '
        Me.lblXmtLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtLevel.Location = New System.Drawing.Point(7, 66)
        Me.lblXmtLevel.Name = "lblXmtLevel"
        Me.lblXmtLevel.Size = New System.Drawing.Size(153, 21)
        Me.lblXmtLevel.TabIndex = 12
        Me.lblXmtLevel.Text = "Transmit Level [dBm]"
        Me.lblXmtLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel.valrevexDpName = "XmtLevel"
        Me.lblXmtLevel.valrevexGrpIndex = 1
        '
        'M_Status
        '
        Me.M_Status.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status.ForeColor = System.Drawing.Color.Black
        Me.M_Status.FormatToType = valrevexLabel.FormatType.None
        Me.M_Status.Location = New System.Drawing.Point(112, 48)
        Me.M_Status.Name = "M_Status"
        Me.M_Status.Size = New System.Drawing.Size(110, 21)
        Me.M_Status.TabIndex = 36
        Me.M_Status.Text = "Off-Hook"
        Me.M_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status.valrevexDisableBackColor = False
        Me.M_Status.valrevexDisableText = False
        Me.M_Status.valrevexDpName = "M_Status"
        Me.M_Status.valrevexGrpIndex = 1
        '
        'E_Status
        '
        Me.E_Status.BackColor = System.Drawing.SystemColors.Control
        Me.E_Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Status.ForeColor = System.Drawing.Color.Black
        Me.E_Status.FormatToType = valrevexLabel.FormatType.None
        Me.E_Status.Location = New System.Drawing.Point(112, 24)
        Me.E_Status.Name = "E_Status"
        Me.E_Status.Size = New System.Drawing.Size(110, 21)
        Me.E_Status.TabIndex = 34
        Me.E_Status.Text = "Off-Hook"
        Me.E_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status.valrevexDisableBackColor = False
        Me.E_Status.valrevexDisableText = False
        Me.E_Status.valrevexDpName = "E_Status"
        Me.E_Status.valrevexGrpIndex = 1
        '
        'lblM_Status
        '
        Me.lblM_Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Status.Location = New System.Drawing.Point(8, 48)
        Me.lblM_Status.Name = "lblM_Status"
        Me.lblM_Status.Size = New System.Drawing.Size(145, 21)
        Me.lblM_Status.TabIndex = 35
        Me.lblM_Status.Text = "M Lead"
        Me.lblM_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblM_Status.valrevexDpName = "M_Status"
        Me.lblM_Status.valrevexGrpIndex = 1
        '
        'lblE_Status
        '
        Me.lblE_Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE_Status.Location = New System.Drawing.Point(8, 24)
        Me.lblE_Status.Name = "lblE_Status"
        Me.lblE_Status.Size = New System.Drawing.Size(145, 21)
        Me.lblE_Status.TabIndex = 33
        Me.lblE_Status.Text = "E Lead"
        Me.lblE_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE_Status.valrevexDpName = "E_Status"
        Me.lblE_Status.valrevexGrpIndex = 1
        '
        'grbSignalMonitor
        '
        Me.grbSignalMonitor.Controls.Add(Me.E_Status)
        Me.grbSignalMonitor.Controls.Add(Me.M_Status)
        Me.grbSignalMonitor.Controls.Add(Me.lblM_Status)
        Me.grbSignalMonitor.Controls.Add(Me.lblE_Status)
        Me.grbSignalMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalMonitor.Location = New System.Drawing.Point(260, 152)
        Me.grbSignalMonitor.Name = "grbSignalMonitor"
        Me.grbSignalMonitor.Size = New System.Drawing.Size(232, 80)
        Me.grbSignalMonitor.TabIndex = 32
        Me.grbSignalMonitor.TabStop = False
        Me.grbSignalMonitor.Text = " Signaling Monitor"
        '
        'SignallingMode
        '
        Me.SignallingMode.BackColor = System.Drawing.SystemColors.Window
        Me.SignallingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignallingMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignallingMode.ForeColor = System.Drawing.Color.Black
        Me.SignallingMode.FormatToType = valrevexComboBox.FormatType.None
        Me.SignallingMode.Location = New System.Drawing.Point(157, 20)
        Me.SignallingMode.MaxDropDownItems = 10
        Me.SignallingMode.Name = "SignallingMode"
        Me.SignallingMode.Size = New System.Drawing.Size(80, 21)
        Me.SignallingMode.TabIndex = 6
        Me.SignallingMode.valrevexDisableText = False
        Me.SignallingMode.valrevexDpAdditionalValue = Nothing
        Me.SignallingMode.valrevexDpMax = 0
        Me.SignallingMode.valrevexDpMin = 0
        Me.SignallingMode.valrevexDpName = "SignallingMode"
        Me.SignallingMode.valrevexGrpIndex = 1
        '
        'lblSignallingMode
        '
        Me.lblSignallingMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignallingMode.Location = New System.Drawing.Point(8, 20)
        Me.lblSignallingMode.Name = "lblSignallingMode"
        Me.lblSignallingMode.Size = New System.Drawing.Size(169, 21)
        Me.lblSignallingMode.TabIndex = 5
        Me.lblSignallingMode.Text = "E&&M Signaling"
        Me.lblSignallingMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignallingMode.valrevexDpName = "SignallingMode"
        Me.lblSignallingMode.valrevexGrpIndex = 1
        '
        'XmtSigTestMode
        '
        Me.XmtSigTestMode.BackColor = System.Drawing.SystemColors.Window
        Me.XmtSigTestMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtSigTestMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigTestMode.ForeColor = System.Drawing.Color.Black
        Me.XmtSigTestMode.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtSigTestMode.Location = New System.Drawing.Point(144, 64)
        Me.XmtSigTestMode.MaxDropDownItems = 10
        Me.XmtSigTestMode.Name = "XmtSigTestMode"
        Me.XmtSigTestMode.Size = New System.Drawing.Size(80, 21)
        Me.XmtSigTestMode.TabIndex = 29
        Me.XmtSigTestMode.valrevexDisableText = False
        Me.XmtSigTestMode.valrevexDpAdditionalValue = Nothing
        Me.XmtSigTestMode.valrevexDpMax = 0
        Me.XmtSigTestMode.valrevexDpMin = 0
        Me.XmtSigTestMode.valrevexDpName = "XmtSigTestMode"
        Me.XmtSigTestMode.valrevexGrpIndex = 1
        '
        'lblXmtSigTestMode
        '
        Me.lblXmtSigTestMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtSigTestMode.Location = New System.Drawing.Point(7, 64)
        Me.lblXmtSigTestMode.Name = "lblXmtSigTestMode"
        Me.lblXmtSigTestMode.Size = New System.Drawing.Size(136, 21)
        Me.lblXmtSigTestMode.TabIndex = 28
        Me.lblXmtSigTestMode.Text = "Transmit Signaling"
        Me.lblXmtSigTestMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigTestMode.valrevexDpName = "XmtSigTestMode"
        Me.lblXmtSigTestMode.valrevexGrpIndex = 1
        '
        'RcvSigTestMode
        '
        Me.RcvSigTestMode.BackColor = System.Drawing.SystemColors.Window
        Me.RcvSigTestMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvSigTestMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigTestMode.ForeColor = System.Drawing.Color.Black
        Me.RcvSigTestMode.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvSigTestMode.ItemHeight = 13
        Me.RcvSigTestMode.Location = New System.Drawing.Point(144, 88)
        Me.RcvSigTestMode.MaxDropDownItems = 10
        Me.RcvSigTestMode.Name = "RcvSigTestMode"
        Me.RcvSigTestMode.Size = New System.Drawing.Size(80, 21)
        Me.RcvSigTestMode.TabIndex = 31
        Me.RcvSigTestMode.valrevexDisableText = False
        Me.RcvSigTestMode.valrevexDpAdditionalValue = Nothing
        Me.RcvSigTestMode.valrevexDpMax = 0
        Me.RcvSigTestMode.valrevexDpMin = 0
        Me.RcvSigTestMode.valrevexDpName = "RcvSigTestMode"
        Me.RcvSigTestMode.valrevexGrpIndex = 1
        '
        'lblRcvSigTestMode
        '
        Me.lblRcvSigTestMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvSigTestMode.Location = New System.Drawing.Point(7, 88)
        Me.lblRcvSigTestMode.Name = "lblRcvSigTestMode"
        Me.lblRcvSigTestMode.Size = New System.Drawing.Size(136, 21)
        Me.lblRcvSigTestMode.TabIndex = 30
        Me.lblRcvSigTestMode.Text = "Receive Signaling"
        Me.lblRcvSigTestMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigTestMode.valrevexDpName = "RcvSigTestMode"
        Me.lblRcvSigTestMode.valrevexGrpIndex = 1
        '
        'grbUnitSetup
        '
        Me.grbUnitSetup.Controls.Add(Me.NeedClearTest)
        Me.grbUnitSetup.Controls.Add(Me.Access)
        Me.grbUnitSetup.Controls.Add(Me.Loopback)
        Me.grbUnitSetup.Controls.Add(Me.lblAccess)
        Me.grbUnitSetup.Controls.Add(Me.lblLoopback)
        Me.grbUnitSetup.Controls.Add(Me.lblXmtSigTestMode)
        Me.grbUnitSetup.Controls.Add(Me.lblRcvSigTestMode)
        Me.grbUnitSetup.Controls.Add(Me.RcvSigTestMode)
        Me.grbUnitSetup.Controls.Add(Me.XmtSigTestMode)
        Me.grbUnitSetup.Controls.Add(Me.clrSigTest)
        Me.grbUnitSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitSetup.Location = New System.Drawing.Point(260, 28)
        Me.grbUnitSetup.Name = "grbUnitSetup"
        Me.grbUnitSetup.Size = New System.Drawing.Size(232, 116)
        Me.grbUnitSetup.TabIndex = 23
        Me.grbUnitSetup.TabStop = False
        Me.grbUnitSetup.Text = " Test Setup "
        '
        'NeedClearTest
        '
        Me.NeedClearTest.BackColor = System.Drawing.SystemColors.Control
        Me.NeedClearTest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NeedClearTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeedClearTest.ForeColor = System.Drawing.Color.Black
        Me.NeedClearTest.FormatToType = valrevexLabel.FormatType.Int
        Me.NeedClearTest.Location = New System.Drawing.Point(12, 12)
        Me.NeedClearTest.Name = "NeedClearTest"
        Me.NeedClearTest.Size = New System.Drawing.Size(12, 12)
        Me.NeedClearTest.TabIndex = 532
        Me.NeedClearTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NeedClearTest.valrevexDisableBackColor = False
        Me.NeedClearTest.valrevexDisableText = False
        Me.NeedClearTest.valrevexDpName = "NeedClr"
        Me.NeedClearTest.valrevexGrpIndex = 1
        Me.NeedClearTest.valrevexSpareGroupIndex = 2
        Me.NeedClearTest.Visible = False
        '
        'Access
        '
        Me.Access.BackColor = System.Drawing.SystemColors.Window
        Me.Access.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Access.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access.ForeColor = System.Drawing.Color.Black
        Me.Access.FormatToType = valrevexComboBox.FormatType.None
        Me.Access.Location = New System.Drawing.Point(144, 20)
        Me.Access.MaxDropDownItems = 10
        Me.Access.Name = "Access"
        Me.Access.Size = New System.Drawing.Size(80, 21)
        Me.Access.TabIndex = 25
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
        Me.Loopback.Location = New System.Drawing.Point(144, 42)
        Me.Loopback.MaxDropDownItems = 10
        Me.Loopback.Name = "Loopback"
        Me.Loopback.Size = New System.Drawing.Size(80, 21)
        Me.Loopback.TabIndex = 27
        Me.Loopback.valrevexDisableText = False
        Me.Loopback.valrevexDpAdditionalValue = Nothing
        Me.Loopback.valrevexDpMax = 0
        Me.Loopback.valrevexDpMin = 0
        Me.Loopback.valrevexDpName = "Loopback"
        Me.Loopback.valrevexGrpIndex = 1
        '
        'lblAccess
        '
        Me.lblAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccess.Location = New System.Drawing.Point(7, 20)
        Me.lblAccess.Name = "lblAccess"
        Me.lblAccess.Size = New System.Drawing.Size(153, 21)
        Me.lblAccess.TabIndex = 24
        Me.lblAccess.Text = "Bantam Jack"
        Me.lblAccess.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccess.valrevexDpName = "Access"
        Me.lblAccess.valrevexGrpIndex = 1
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(7, 42)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(153, 21)
        Me.lblLoopback.TabIndex = 26
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 1
        '
        'clrSigTest
        '
        Me.clrSigTest.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrSigTest.BackColor = System.Drawing.SystemColors.Control
        Me.clrSigTest.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrSigTest.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.clrSigTest.ForeColor = System.Drawing.Color.Black
        Me.clrSigTest.Location = New System.Drawing.Point(7, 64)
        Me.clrSigTest.Name = "clrSigTest"
        Me.clrSigTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrSigTest.Size = New System.Drawing.Size(217, 46)
        Me.clrSigTest.TabIndex = 531
        Me.clrSigTest.Text = "CLICK TO CLEAR FALSE TEST MODES"
        Me.clrSigTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrSigTest.valrevexDisableBackColor = False
        Me.clrSigTest.valrevexDisableText = False
        Me.clrSigTest.valrevexDpName = "ClrSignallingTest"
        Me.clrSigTest.valrevexGrpIndex = 1
        Me.clrSigTest.Visible = False
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexLabel1)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexHeader1)
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(260, 238)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(232, 72)
        Me.grbUnitMonitor.TabIndex = 37
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = "Unit Monitor"
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.Int
        Me.ValrevexLabel1.Location = New System.Drawing.Point(114, 20)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(110, 21)
        Me.ValrevexLabel1.TabIndex = 39
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "UnitStatus"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(7, 20)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(153, 21)
        Me.ValrevexHeader1.TabIndex = 38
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
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.Int
        Me.UnitTemperature.Location = New System.Drawing.Point(114, 44)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(110, 21)
        Me.UnitTemperature.TabIndex = 41
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 44)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(153, 21)
        Me.lblUnitTemperature.TabIndex = 40
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup.Location = New System.Drawing.Point(8, 28)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(242, 48)
        Me.grbChannelSetup.TabIndex = 1
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'grbSignalSetup
        '
        Me.grbSignalSetup.Controls.Add(Me.SignallingMode)
        Me.grbSignalSetup.Controls.Add(Me.lblSignallingMode)
        Me.grbSignalSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalSetup.Location = New System.Drawing.Point(8, 83)
        Me.grbSignalSetup.Name = "grbSignalSetup"
        Me.grbSignalSetup.Size = New System.Drawing.Size(242, 48)
        Me.grbSignalSetup.TabIndex = 4
        Me.grbSignalSetup.TabStop = False
        Me.grbSignalSetup.Text = " Signaling Setup"
        '
        '_2WVF
        '
        Me.Controls.Add(Me.grbSignalSetup)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Controls.Add(Me.grbUnitSetup)
        Me.Controls.Add(Me.grbSignalMonitor)
        Me.Controls.Add(Me.grbVFSetup)
        Me.Controls.Add(Me.grbAddress)
        Me.Name = "_2WVF"
        Me.Size = New System.Drawing.Size(500, 372)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbVFSetup, 0)
        Me.Controls.SetChildIndex(Me.grbSignalMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbUnitSetup, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.grbSignalSetup, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbVFSetup.ResumeLayout(False)
        CType(Me.RcvLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSignalMonitor.ResumeLayout(False)
        Me.grbUnitSetup.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbSignalSetup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
