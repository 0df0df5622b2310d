Partial Class CDR
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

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
        Me.grbLinkStatus = New System.Windows.Forms.GroupBox()
        Me.FarPwVolts = New valrevexLabel()
        Me.PwVolts = New valrevexLabel()
        Me.lblPwVolts = New valrevexHeader()
        Me.FarPwCurrent = New valrevexLabel()
        Me.FarCdrVolts = New valrevexLabel()
        Me.CdrVolts = New valrevexLabel()
        Me.PwCurrent = New valrevexLabel()
        Me.lblLinkFarEnd = New System.Windows.Forms.Label()
        Me.lblLinkLocal = New System.Windows.Forms.Label()
        Me.lblCdrVolts = New valrevexHeader()
        Me.lblPilotWire = New valrevexHeader()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.BER = New valrevexLabel()
        Me.lblBER = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.UnitStatus = New valrevexLabel()
        Me.lblUnitStatus = New valrevexHeader()
        Me.KeyingLoopOptos = New valrevexLabel()
        Me.lblKeyingLoopOptos = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.Channels = New valrevexComboBox()
        Me.lblChannels = New valrevexHeader()
        Me.grbBC96AddressSetup = New System.Windows.Forms.GroupBox()
        Me.XmtBC96 = New valrevexSpinBoxInt()
        Me.lblXmtBC96 = New valrevexHeader()
        Me.ActualBC96 = New valrevexLabel()
        Me.RcvBC96 = New valrevexSpinBoxInt()
        Me.lblRcvBC96 = New valrevexHeader()
        Me.AIS = New valrevexLabel()
        Me.lblActualBC96 = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.OutputTimer = New valrevexComboBox()
        Me.OutputTimerMode = New valrevexComboBox()
        Me.KeyingTimer = New valrevexComboBox()
        Me.KeyingTimerMode = New valrevexComboBox()
        Me.lblKeyingLoop = New valrevexHeader()
        Me.lblOutputDriver = New valrevexHeader()
        Me.lblTimerInterval = New valrevexHeader()
        Me.lblTimerMode = New valrevexHeader()
        Me.AlertStatus = New valrevexCheckBox()
        Me.Immunity = New valrevexRadioGroupBox()
        Me.Immunity1 = New RadioButtonColored()
        Me.Immunity2 = New RadioButtonColored()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AckButton = New valrevexCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OutputLoopMonStatus = New valrevexCheckBox()
        Me.OutputDriverStatus = New valrevexLabel()
        Me.FarLoopStatus = New valrevexLabel()
        Me.KeyingLoopStatus = New valrevexLabel()
        Me.lblKeyingLoopStatus = New valrevexHeader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblFetStatus = New valrevexHeader()
        Me.FetStatus = New valrevexLabel()
        Me.lblOutputDriverStatus = New valrevexHeader()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RelayType = New valrevexComboBox()
        Me.lblRelayType = New valrevexHeader()
        Me.grbFailureConfig = New System.Windows.Forms.GroupBox()
        Me.InitialCircuitFailAction = New valrevexLabel()
        Me.CircuitFailAction = New valrevexLabel()
        Me.ProtDelay = New valrevexComboBox()
        Me.ProtMode = New valrevexComboBox()
        Me.lblInitialCircuitFailAction = New valrevexHeader()
        Me.lblProtDelay = New valrevexHeader()
        Me.lblCircuitFailAction = New valrevexHeader()
        Me.lblProtMode = New valrevexHeader()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.tpCDR = New System.Windows.Forms.TabPage()
        Me.tpDTT = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbLinkStatus.SuspendLayout()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbBC96AddressSetup.SuspendLayout()
        CType(Me.XmtBC96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcvBC96, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Immunity.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.grbFailureConfig.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.tpCDR.SuspendLayout()
        Me.tpDTT.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(496, 24)
        Me.lblUnitName.Text = "CDR (86443-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 402)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(495, 46)
        '
        'grbAddress
        '
        Me.grbAddress.Controls.Add(Me.Slot)
        Me.grbAddress.Controls.Add(Me.Shelf)
        Me.grbAddress.Controls.Add(Me.Rack)
        Me.grbAddress.Controls.Add(Me.lblSlot)
        Me.grbAddress.Controls.Add(Me.lblShelf)
        Me.grbAddress.Controls.Add(Me.lblRack)
        Me.grbAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAddress.Location = New System.Drawing.Point(8, 260)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(208, 88)
        Me.grbAddress.TabIndex = 20
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(120, 61)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(82, 21)
        Me.Slot.TabIndex = 26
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
        Me.Shelf.Location = New System.Drawing.Point(120, 39)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(82, 21)
        Me.Shelf.TabIndex = 24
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
        Me.Rack.Location = New System.Drawing.Point(120, 17)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(82, 21)
        Me.Rack.TabIndex = 22
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(7, 61)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(153, 21)
        Me.lblSlot.TabIndex = 25
        Me.lblSlot.Text = "Slot Number"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(7, 39)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(153, 21)
        Me.lblShelf.TabIndex = 23
        Me.lblShelf.Text = "Shelf Number"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(7, 17)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(153, 21)
        Me.lblRack.TabIndex = 21
        Me.lblRack.Text = "Rack Number"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbLinkStatus
        '
        Me.grbLinkStatus.Controls.Add(Me.FarPwVolts)
        Me.grbLinkStatus.Controls.Add(Me.PwVolts)
        Me.grbLinkStatus.Controls.Add(Me.lblPwVolts)
        Me.grbLinkStatus.Controls.Add(Me.FarPwCurrent)
        Me.grbLinkStatus.Controls.Add(Me.FarCdrVolts)
        Me.grbLinkStatus.Controls.Add(Me.CdrVolts)
        Me.grbLinkStatus.Controls.Add(Me.PwCurrent)
        Me.grbLinkStatus.Controls.Add(Me.lblLinkFarEnd)
        Me.grbLinkStatus.Controls.Add(Me.lblLinkLocal)
        Me.grbLinkStatus.Controls.Add(Me.lblCdrVolts)
        Me.grbLinkStatus.Controls.Add(Me.lblPilotWire)
        Me.grbLinkStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLinkStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbLinkStatus.Location = New System.Drawing.Point(224, 69)
        Me.grbLinkStatus.Name = "grbLinkStatus"
        Me.grbLinkStatus.Size = New System.Drawing.Size(256, 112)
        Me.grbLinkStatus.TabIndex = 30
        Me.grbLinkStatus.TabStop = False
        Me.grbLinkStatus.Text = " CDR Monitor"
        '
        'FarPwVolts
        '
        Me.FarPwVolts.BackColor = System.Drawing.SystemColors.Control
        Me.FarPwVolts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarPwVolts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarPwVolts.ForeColor = System.Drawing.Color.Black
        Me.FarPwVolts.FormatToType = valrevexLabel.FormatType.None
        Me.FarPwVolts.Location = New System.Drawing.Point(176, 56)
        Me.FarPwVolts.Name = "FarPwVolts"
        Me.FarPwVolts.Size = New System.Drawing.Size(75, 21)
        Me.FarPwVolts.TabIndex = 38
        Me.FarPwVolts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarPwVolts.valrevexDisableBackColor = False
        Me.FarPwVolts.valrevexDisableText = False
        Me.FarPwVolts.valrevexDpName = "FarPwVolts"
        Me.FarPwVolts.valrevexGrpIndex = 1
        '
        'PwVolts
        '
        Me.PwVolts.BackColor = System.Drawing.SystemColors.Control
        Me.PwVolts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PwVolts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PwVolts.ForeColor = System.Drawing.Color.Black
        Me.PwVolts.FormatToType = valrevexLabel.FormatType.None
        Me.PwVolts.Location = New System.Drawing.Point(96, 56)
        Me.PwVolts.Name = "PwVolts"
        Me.PwVolts.Size = New System.Drawing.Size(75, 21)
        Me.PwVolts.TabIndex = 37
        Me.PwVolts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PwVolts.valrevexDisableBackColor = False
        Me.PwVolts.valrevexDisableText = False
        Me.PwVolts.valrevexDpName = "PwVolts"
        Me.PwVolts.valrevexGrpIndex = 1
        '
        'lblPwVolts
        '
        Me.lblPwVolts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPwVolts.Location = New System.Drawing.Point(7, 56)
        Me.lblPwVolts.Name = "lblPwVolts"
        Me.lblPwVolts.Size = New System.Drawing.Size(121, 21)
        Me.lblPwVolts.TabIndex = 36
        Me.lblPwVolts.Text = "Pilot Wire (V)"
        Me.lblPwVolts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPwVolts.valrevexDpName = "PwVolts"
        Me.lblPwVolts.valrevexGrpIndex = 1
        '
        'FarPwCurrent
        '
        Me.FarPwCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.FarPwCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarPwCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarPwCurrent.ForeColor = System.Drawing.Color.Black
        Me.FarPwCurrent.FormatToType = valrevexLabel.FormatType.None
        Me.FarPwCurrent.Location = New System.Drawing.Point(176, 33)
        Me.FarPwCurrent.Name = "FarPwCurrent"
        Me.FarPwCurrent.Size = New System.Drawing.Size(75, 21)
        Me.FarPwCurrent.TabIndex = 35
        Me.FarPwCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarPwCurrent.valrevexDisableBackColor = False
        Me.FarPwCurrent.valrevexDisableText = False
        Me.FarPwCurrent.valrevexDpName = "FarPwCurrent"
        Me.FarPwCurrent.valrevexGrpIndex = 1
        '
        'FarCdrVolts
        '
        Me.FarCdrVolts.BackColor = System.Drawing.SystemColors.Control
        Me.FarCdrVolts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCdrVolts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCdrVolts.ForeColor = System.Drawing.Color.Black
        Me.FarCdrVolts.FormatToType = valrevexLabel.FormatType.None
        Me.FarCdrVolts.Location = New System.Drawing.Point(176, 79)
        Me.FarCdrVolts.Name = "FarCdrVolts"
        Me.FarCdrVolts.Size = New System.Drawing.Size(75, 21)
        Me.FarCdrVolts.TabIndex = 41
        Me.FarCdrVolts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCdrVolts.valrevexDisableBackColor = False
        Me.FarCdrVolts.valrevexDisableText = False
        Me.FarCdrVolts.valrevexDpName = "FarCdrVolts"
        Me.FarCdrVolts.valrevexGrpIndex = 1
        '
        'CdrVolts
        '
        Me.CdrVolts.BackColor = System.Drawing.SystemColors.Control
        Me.CdrVolts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CdrVolts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CdrVolts.ForeColor = System.Drawing.Color.Black
        Me.CdrVolts.FormatToType = valrevexLabel.FormatType.None
        Me.CdrVolts.Location = New System.Drawing.Point(96, 79)
        Me.CdrVolts.Name = "CdrVolts"
        Me.CdrVolts.Size = New System.Drawing.Size(75, 21)
        Me.CdrVolts.TabIndex = 40
        Me.CdrVolts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CdrVolts.valrevexDisableBackColor = False
        Me.CdrVolts.valrevexDisableText = False
        Me.CdrVolts.valrevexDpName = "CdrVolts"
        Me.CdrVolts.valrevexGrpIndex = 1
        '
        'PwCurrent
        '
        Me.PwCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.PwCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PwCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PwCurrent.ForeColor = System.Drawing.Color.Black
        Me.PwCurrent.FormatToType = valrevexLabel.FormatType.None
        Me.PwCurrent.Location = New System.Drawing.Point(96, 33)
        Me.PwCurrent.Name = "PwCurrent"
        Me.PwCurrent.Size = New System.Drawing.Size(75, 21)
        Me.PwCurrent.TabIndex = 34
        Me.PwCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PwCurrent.valrevexDisableBackColor = False
        Me.PwCurrent.valrevexDisableText = False
        Me.PwCurrent.valrevexDpName = "PwCurrent"
        Me.PwCurrent.valrevexGrpIndex = 1
        '
        'lblLinkFarEnd
        '
        Me.lblLinkFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinkFarEnd.Location = New System.Drawing.Point(176, 12)
        Me.lblLinkFarEnd.Name = "lblLinkFarEnd"
        Me.lblLinkFarEnd.Size = New System.Drawing.Size(75, 16)
        Me.lblLinkFarEnd.TabIndex = 32
        Me.lblLinkFarEnd.Text = "Far End"
        Me.lblLinkFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLinkLocal
        '
        Me.lblLinkLocal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinkLocal.Location = New System.Drawing.Point(96, 12)
        Me.lblLinkLocal.Name = "lblLinkLocal"
        Me.lblLinkLocal.Size = New System.Drawing.Size(80, 16)
        Me.lblLinkLocal.TabIndex = 31
        Me.lblLinkLocal.Text = "Local"
        Me.lblLinkLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCdrVolts
        '
        Me.lblCdrVolts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCdrVolts.Location = New System.Drawing.Point(7, 79)
        Me.lblCdrVolts.Name = "lblCdrVolts"
        Me.lblCdrVolts.Size = New System.Drawing.Size(121, 21)
        Me.lblCdrVolts.TabIndex = 39
        Me.lblCdrVolts.Text = "2.5V Check"
        Me.lblCdrVolts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCdrVolts.valrevexDpName = "CdrVolts"
        Me.lblCdrVolts.valrevexGrpIndex = 1
        '
        'lblPilotWire
        '
        Me.lblPilotWire.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotWire.Location = New System.Drawing.Point(7, 33)
        Me.lblPilotWire.Name = "lblPilotWire"
        Me.lblPilotWire.Size = New System.Drawing.Size(121, 21)
        Me.lblPilotWire.TabIndex = 33
        Me.lblPilotWire.Text = "Pilot Wire (mA)"
        Me.lblPilotWire.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPilotWire.valrevexDpName = "PwCurrent"
        Me.lblPilotWire.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.BER)
        Me.grbUnitMonitor.Controls.Add(Me.lblBER)
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.UnitStatus)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(224, 248)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(256, 100)
        Me.grbUnitMonitor.TabIndex = 42
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Unit Monitor"
        '
        'BER
        '
        Me.BER.BackColor = System.Drawing.SystemColors.Control
        Me.BER.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BER.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BER.ForeColor = System.Drawing.Color.Black
        Me.BER.FormatToType = valrevexLabel.FormatType.Int
        Me.BER.Location = New System.Drawing.Point(136, 45)
        Me.BER.Name = "BER"
        Me.BER.Size = New System.Drawing.Size(112, 21)
        Me.BER.TabIndex = 48
        Me.BER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BER.valrevexDisableBackColor = False
        Me.BER.valrevexDisableText = False
        Me.BER.valrevexDpName = "BER"
        Me.BER.valrevexGrpIndex = 1
        '
        'lblBER
        '
        Me.lblBER.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBER.Location = New System.Drawing.Point(7, 45)
        Me.lblBER.Name = "lblBER"
        Me.lblBER.Size = New System.Drawing.Size(145, 21)
        Me.lblBER.TabIndex = 47
        Me.lblBER.Text = "BC96 Error Count"
        Me.lblBER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBER.valrevexDpName = "BER"
        Me.lblBER.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(136, 69)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(112, 21)
        Me.UnitTemperature.TabIndex = 50
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 69)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(145, 21)
        Me.lblUnitTemperature.TabIndex = 49
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(136, 21)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(112, 21)
        Me.UnitStatus.TabIndex = 44
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(7, 21)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(145, 21)
        Me.lblUnitStatus.TabIndex = 43
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'KeyingLoopOptos
        '
        Me.KeyingLoopOptos.BackColor = System.Drawing.SystemColors.Control
        Me.KeyingLoopOptos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyingLoopOptos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyingLoopOptos.ForeColor = System.Drawing.Color.Black
        Me.KeyingLoopOptos.FormatToType = valrevexLabel.FormatType.None
        Me.KeyingLoopOptos.Location = New System.Drawing.Point(320, 43)
        Me.KeyingLoopOptos.Name = "KeyingLoopOptos"
        Me.KeyingLoopOptos.Size = New System.Drawing.Size(120, 21)
        Me.KeyingLoopOptos.TabIndex = 70
        Me.KeyingLoopOptos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyingLoopOptos.valrevexDisableBackColor = False
        Me.KeyingLoopOptos.valrevexDisableText = False
        Me.KeyingLoopOptos.valrevexDpName = "KeyingLoopOptos"
        Me.KeyingLoopOptos.valrevexGrpIndex = 1
        '
        'lblKeyingLoopOptos
        '
        Me.lblKeyingLoopOptos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyingLoopOptos.Location = New System.Drawing.Point(320, 26)
        Me.lblKeyingLoopOptos.Name = "lblKeyingLoopOptos"
        Me.lblKeyingLoopOptos.Size = New System.Drawing.Size(128, 16)
        Me.lblKeyingLoopOptos.TabIndex = 69
        Me.lblKeyingLoopOptos.Text = "Keying Loop Optos"
        Me.lblKeyingLoopOptos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKeyingLoopOptos.valrevexDpName = "KeyingLoopOptos"
        Me.lblKeyingLoopOptos.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channels)
        Me.grbChannelSetup.Controls.Add(Me.lblChannels)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.Location = New System.Drawing.Point(8, 3)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(208, 48)
        Me.grbChannelSetup.TabIndex = 1
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'Channels
        '
        Me.Channels.BackColor = System.Drawing.SystemColors.Window
        Me.Channels.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channels.ForeColor = System.Drawing.Color.Black
        Me.Channels.FormatToType = valrevexComboBox.FormatType.None
        Me.Channels.ItemHeight = 13
        Me.Channels.Location = New System.Drawing.Point(120, 18)
        Me.Channels.MaxDropDownItems = 26
        Me.Channels.Name = "Channels"
        Me.Channels.Size = New System.Drawing.Size(82, 21)
        Me.Channels.TabIndex = 3
        Me.Channels.valrevexDisableText = False
        Me.Channels.valrevexDpAdditionalValue = "-"
        Me.Channels.valrevexDpMax = 0
        Me.Channels.valrevexDpMin = 0
        Me.Channels.valrevexDpName = "Channels"
        Me.Channels.valrevexGrpIndex = 1
        '
        'lblChannels
        '
        Me.lblChannels.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannels.Location = New System.Drawing.Point(8, 18)
        Me.lblChannels.Name = "lblChannels"
        Me.lblChannels.Size = New System.Drawing.Size(153, 21)
        Me.lblChannels.TabIndex = 2
        Me.lblChannels.Text = "Channels"
        Me.lblChannels.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannels.valrevexDpName = "Channels"
        Me.lblChannels.valrevexGrpIndex = 1
        '
        'grbBC96AddressSetup
        '
        Me.grbBC96AddressSetup.Controls.Add(Me.XmtBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblXmtBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.ActualBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.RcvBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblRcvBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.AIS)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblActualBC96)
        Me.grbBC96AddressSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBC96AddressSetup.Location = New System.Drawing.Point(8, 54)
        Me.grbBC96AddressSetup.Name = "grbBC96AddressSetup"
        Me.grbBC96AddressSetup.Size = New System.Drawing.Size(208, 88)
        Me.grbBC96AddressSetup.TabIndex = 4
        Me.grbBC96AddressSetup.TabStop = False
        Me.grbBC96AddressSetup.Text = " BC96 Address"
        '
        'XmtBC96
        '
        Me.XmtBC96.BackColor = System.Drawing.SystemColors.Window
        Me.XmtBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtBC96.ForeColor = System.Drawing.Color.Black
        Me.XmtBC96.Location = New System.Drawing.Point(120, 16)
        Me.XmtBC96.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtBC96.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtBC96.Name = "XmtBC96"
        Me.XmtBC96.Size = New System.Drawing.Size(82, 21)
        Me.XmtBC96.TabIndex = 6
        Me.XmtBC96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtBC96.valrevexDpMax = 4095
        Me.XmtBC96.valrevexDpMin = 1
        Me.XmtBC96.valrevexDpName = "XmtBC96Address"
        Me.XmtBC96.valrevexGrpIndex = 1
        '
        'lblXmtBC96
        '
        Me.lblXmtBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtBC96.Location = New System.Drawing.Point(7, 16)
        Me.lblXmtBC96.Name = "lblXmtBC96"
        Me.lblXmtBC96.Size = New System.Drawing.Size(153, 21)
        Me.lblXmtBC96.TabIndex = 5
        Me.lblXmtBC96.Text = "Transmit Address"
        Me.lblXmtBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtBC96.valrevexDpName = "XmtBC96Address"
        Me.lblXmtBC96.valrevexGrpIndex = 1
        '
        'ActualBC96
        '
        Me.ActualBC96.BackColor = System.Drawing.SystemColors.Control
        Me.ActualBC96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ActualBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualBC96.ForeColor = System.Drawing.Color.Black
        Me.ActualBC96.FormatToType = valrevexLabel.FormatType.None
        Me.ActualBC96.Location = New System.Drawing.Point(120, 60)
        Me.ActualBC96.Name = "ActualBC96"
        Me.ActualBC96.Size = New System.Drawing.Size(82, 21)
        Me.ActualBC96.TabIndex = 10
        Me.ActualBC96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActualBC96.valrevexDisableBackColor = False
        Me.ActualBC96.valrevexDisableText = False
        Me.ActualBC96.valrevexDpName = "RcvBC96Address"
        Me.ActualBC96.valrevexGrpIndex = 1
        '
        'RcvBC96
        '
        Me.RcvBC96.BackColor = System.Drawing.SystemColors.Window
        Me.RcvBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvBC96.ForeColor = System.Drawing.Color.Black
        Me.RcvBC96.Location = New System.Drawing.Point(120, 38)
        Me.RcvBC96.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvBC96.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvBC96.Name = "RcvBC96"
        Me.RcvBC96.Size = New System.Drawing.Size(82, 21)
        Me.RcvBC96.TabIndex = 8
        Me.RcvBC96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvBC96.valrevexDpMax = 4095
        Me.RcvBC96.valrevexDpMin = 1
        Me.RcvBC96.valrevexDpName = "ExpBC96Address"
        Me.RcvBC96.valrevexGrpIndex = 1
        '
        'lblRcvBC96
        '
        Me.lblRcvBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvBC96.Location = New System.Drawing.Point(7, 38)
        Me.lblRcvBC96.Name = "lblRcvBC96"
        Me.lblRcvBC96.Size = New System.Drawing.Size(153, 21)
        Me.lblRcvBC96.TabIndex = 7
        Me.lblRcvBC96.Text = "Expected Address"
        Me.lblRcvBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvBC96.valrevexDpName = "ExpBC96Address"
        Me.lblRcvBC96.valrevexGrpIndex = 1
        '
        'AIS
        '
        Me.AIS.BackColor = System.Drawing.SystemColors.Control
        Me.AIS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AIS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AIS.ForeColor = System.Drawing.Color.Black
        Me.AIS.FormatToType = valrevexLabel.FormatType.None
        Me.AIS.Location = New System.Drawing.Point(120, 60)
        Me.AIS.Name = "AIS"
        Me.AIS.Size = New System.Drawing.Size(82, 21)
        Me.AIS.TabIndex = 22
        Me.AIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AIS.valrevexDisableBackColor = False
        Me.AIS.valrevexDisableText = False
        Me.AIS.valrevexDpName = "AIS"
        Me.AIS.valrevexGrpIndex = 1
        Me.AIS.Visible = False
        '
        'lblActualBC96
        '
        Me.lblActualBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActualBC96.Location = New System.Drawing.Point(7, 60)
        Me.lblActualBC96.Name = "lblActualBC96"
        Me.lblActualBC96.Size = New System.Drawing.Size(153, 21)
        Me.lblActualBC96.TabIndex = 9
        Me.lblActualBC96.Text = "Received Address"
        Me.lblActualBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblActualBC96.valrevexDpName = "RcvBC96Address"
        Me.lblActualBC96.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.OutputTimer)
        Me.GroupBox1.Controls.Add(Me.OutputTimerMode)
        Me.GroupBox1.Controls.Add(Me.KeyingTimer)
        Me.GroupBox1.Controls.Add(Me.KeyingTimerMode)
        Me.GroupBox1.Controls.Add(Me.lblKeyingLoop)
        Me.GroupBox1.Controls.Add(Me.lblOutputDriver)
        Me.GroupBox1.Controls.Add(Me.lblTimerInterval)
        Me.GroupBox1.Controls.Add(Me.lblTimerMode)
        Me.GroupBox1.Controls.Add(Me.AlertStatus)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(168, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 128)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " DTT Timing"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(0, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(312, 2)
        Me.Label3.TabIndex = 63
        '
        'OutputTimer
        '
        Me.OutputTimer.BackColor = System.Drawing.SystemColors.Window
        Me.OutputTimer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTimer.ForeColor = System.Drawing.Color.Black
        Me.OutputTimer.FormatToType = valrevexComboBox.FormatType.None
        Me.OutputTimer.ItemHeight = 13
        Me.OutputTimer.Location = New System.Drawing.Point(224, 60)
        Me.OutputTimer.MaxDropDownItems = 15
        Me.OutputTimer.Name = "OutputTimer"
        Me.OutputTimer.Size = New System.Drawing.Size(68, 21)
        Me.OutputTimer.TabIndex = 62
        Me.OutputTimer.valrevexDisableText = False
        Me.OutputTimer.valrevexDpAdditionalValue = Nothing
        Me.OutputTimer.valrevexDpMax = 0
        Me.OutputTimer.valrevexDpMin = 0
        Me.OutputTimer.valrevexDpName = "OutputTimer"
        Me.OutputTimer.valrevexGrpIndex = 1
        '
        'OutputTimerMode
        '
        Me.OutputTimerMode.BackColor = System.Drawing.SystemColors.Window
        Me.OutputTimerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTimerMode.ForeColor = System.Drawing.Color.Black
        Me.OutputTimerMode.FormatToType = valrevexComboBox.FormatType.None
        Me.OutputTimerMode.ItemHeight = 13
        Me.OutputTimerMode.Location = New System.Drawing.Point(96, 60)
        Me.OutputTimerMode.MaxDropDownItems = 15
        Me.OutputTimerMode.Name = "OutputTimerMode"
        Me.OutputTimerMode.Size = New System.Drawing.Size(120, 21)
        Me.OutputTimerMode.TabIndex = 61
        Me.OutputTimerMode.valrevexDisableText = False
        Me.OutputTimerMode.valrevexDpAdditionalValue = Nothing
        Me.OutputTimerMode.valrevexDpMax = 0
        Me.OutputTimerMode.valrevexDpMin = 0
        Me.OutputTimerMode.valrevexDpName = "OutputTimerMode"
        Me.OutputTimerMode.valrevexGrpIndex = 1
        '
        'KeyingTimer
        '
        Me.KeyingTimer.BackColor = System.Drawing.SystemColors.Window
        Me.KeyingTimer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyingTimer.ForeColor = System.Drawing.Color.Black
        Me.KeyingTimer.FormatToType = valrevexComboBox.FormatType.None
        Me.KeyingTimer.ItemHeight = 13
        Me.KeyingTimer.Location = New System.Drawing.Point(224, 37)
        Me.KeyingTimer.MaxDropDownItems = 15
        Me.KeyingTimer.Name = "KeyingTimer"
        Me.KeyingTimer.Size = New System.Drawing.Size(68, 21)
        Me.KeyingTimer.TabIndex = 59
        Me.KeyingTimer.valrevexDisableText = False
        Me.KeyingTimer.valrevexDpAdditionalValue = Nothing
        Me.KeyingTimer.valrevexDpMax = 0
        Me.KeyingTimer.valrevexDpMin = 0
        Me.KeyingTimer.valrevexDpName = "KeyingTimer"
        Me.KeyingTimer.valrevexGrpIndex = 1
        '
        'KeyingTimerMode
        '
        Me.KeyingTimerMode.BackColor = System.Drawing.SystemColors.Window
        Me.KeyingTimerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyingTimerMode.ForeColor = System.Drawing.Color.Black
        Me.KeyingTimerMode.FormatToType = valrevexComboBox.FormatType.None
        Me.KeyingTimerMode.ItemHeight = 13
        Me.KeyingTimerMode.Location = New System.Drawing.Point(96, 37)
        Me.KeyingTimerMode.MaxDropDownItems = 15
        Me.KeyingTimerMode.Name = "KeyingTimerMode"
        Me.KeyingTimerMode.Size = New System.Drawing.Size(120, 21)
        Me.KeyingTimerMode.TabIndex = 58
        Me.KeyingTimerMode.valrevexDisableText = False
        Me.KeyingTimerMode.valrevexDpAdditionalValue = Nothing
        Me.KeyingTimerMode.valrevexDpMax = 0
        Me.KeyingTimerMode.valrevexDpMin = 0
        Me.KeyingTimerMode.valrevexDpName = "KeyingTimerMode"
        Me.KeyingTimerMode.valrevexGrpIndex = 1
        '
        'lblKeyingLoop
        '
        Me.lblKeyingLoop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyingLoop.Location = New System.Drawing.Point(7, 37)
        Me.lblKeyingLoop.Name = "lblKeyingLoop"
        Me.lblKeyingLoop.Size = New System.Drawing.Size(97, 21)
        Me.lblKeyingLoop.TabIndex = 57
        Me.lblKeyingLoop.Text = "Transmit"
        Me.lblKeyingLoop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKeyingLoop.valrevexDpName = "KeyingTimerMode"
        Me.lblKeyingLoop.valrevexGrpIndex = 1
        '
        'lblOutputDriver
        '
        Me.lblOutputDriver.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputDriver.Location = New System.Drawing.Point(7, 60)
        Me.lblOutputDriver.Name = "lblOutputDriver"
        Me.lblOutputDriver.Size = New System.Drawing.Size(97, 21)
        Me.lblOutputDriver.TabIndex = 60
        Me.lblOutputDriver.Text = "Receive"
        Me.lblOutputDriver.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutputDriver.valrevexDpName = "OutputTimerMode"
        Me.lblOutputDriver.valrevexGrpIndex = 1
        '
        'lblTimerInterval
        '
        Me.lblTimerInterval.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimerInterval.Location = New System.Drawing.Point(224, 16)
        Me.lblTimerInterval.Name = "lblTimerInterval"
        Me.lblTimerInterval.Size = New System.Drawing.Size(64, 16)
        Me.lblTimerInterval.TabIndex = 56
        Me.lblTimerInterval.Text = "Interval"
        Me.lblTimerInterval.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTimerInterval.valrevexDpName = "Timer1"
        Me.lblTimerInterval.valrevexGrpIndex = 1
        '
        'lblTimerMode
        '
        Me.lblTimerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimerMode.Location = New System.Drawing.Point(96, 16)
        Me.lblTimerMode.Name = "lblTimerMode"
        Me.lblTimerMode.Size = New System.Drawing.Size(120, 16)
        Me.lblTimerMode.TabIndex = 55
        Me.lblTimerMode.Text = "Mode"
        Me.lblTimerMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTimerMode.valrevexDpName = "TimerMode"
        Me.lblTimerMode.valrevexGrpIndex = 1
        '
        'AlertStatus
        '
        Me.AlertStatus.BackColor = System.Drawing.SystemColors.Window
        Me.AlertStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AlertStatus.ForeColor = System.Drawing.Color.Black
        Me.AlertStatus.Location = New System.Drawing.Point(96, 96)
        Me.AlertStatus.Name = "AlertStatus"
        Me.AlertStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AlertStatus.Size = New System.Drawing.Size(144, 21)
        Me.AlertStatus.TabIndex = 64
        Me.AlertStatus.Text = " Enable Trip Alert"
        Me.AlertStatus.valrevexDisableBackColor = False
        Me.AlertStatus.valrevexDisableText = False
        Me.AlertStatus.valrevexDpName = "Trip Alert Enabled"
        Me.AlertStatus.valrevexGrpIndex = 1
        '
        'Immunity
        '
        Me.Immunity.Controls.Add(Me.Immunity1)
        Me.Immunity.Controls.Add(Me.Immunity2)
        Me.Immunity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Immunity.Location = New System.Drawing.Point(8, 16)
        Me.Immunity.Name = "Immunity"
        Me.Immunity.Size = New System.Drawing.Size(104, 64)
        Me.Immunity.TabIndex = 51
        Me.Immunity.valrevexDisableBackColor = True
        Me.Immunity.valrevexDisableText = False
        Me.Immunity.valrevexDpName = "Immunity"
        Me.Immunity.valrevexGrpIndex = 1
        Me.Immunity.valrevexShowValueAsLabel = False
        Me.Immunity.valrevexUseOwnStatusColor = False
        '
        'Immunity1
        '
        Me.Immunity1.CausesValidation = False
        Me.Immunity1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Immunity1.HiddenValue = Nothing
        Me.Immunity1.Location = New System.Drawing.Point(24, 16)
        Me.Immunity1.Name = "Immunity1"
        Me.Immunity1.SetColor = System.Drawing.Color.Empty
        Me.Immunity1.SetNoCheck = False
        Me.Immunity1.SetReadOnly = False
        Me.Immunity1.Size = New System.Drawing.Size(61, 20)
        Me.Immunity1.StatusColor = System.Drawing.SystemColors.Window
        Me.Immunity1.TabIndex = 52
        Me.Immunity1.Text = "0.8 ms"
        '
        'Immunity2
        '
        Me.Immunity2.CausesValidation = False
        Me.Immunity2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Immunity2.HiddenValue = Nothing
        Me.Immunity2.Location = New System.Drawing.Point(24, 40)
        Me.Immunity2.Name = "Immunity2"
        Me.Immunity2.SetColor = System.Drawing.Color.Empty
        Me.Immunity2.SetNoCheck = False
        Me.Immunity2.SetReadOnly = False
        Me.Immunity2.Size = New System.Drawing.Size(62, 20)
        Me.Immunity2.StatusColor = System.Drawing.SystemColors.Window
        Me.Immunity2.TabIndex = 53
        Me.Immunity2.Text = "2.0 ms"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.AckButton)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.OutputLoopMonStatus)
        Me.GroupBox3.Controls.Add(Me.OutputDriverStatus)
        Me.GroupBox3.Controls.Add(Me.FarLoopStatus)
        Me.GroupBox3.Controls.Add(Me.KeyingLoopStatus)
        Me.GroupBox3.Controls.Add(Me.lblKeyingLoopStatus)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.lblKeyingLoopOptos)
        Me.GroupBox3.Controls.Add(Me.KeyingLoopOptos)
        Me.GroupBox3.Controls.Add(Me.lblFetStatus)
        Me.GroupBox3.Controls.Add(Me.FetStatus)
        Me.GroupBox3.Controls.Add(Me.lblOutputDriverStatus)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox3.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(472, 176)
        Me.GroupBox3.TabIndex = 65
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " DTT Monitor"
        '
        'AckButton
        '
        Me.AckButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.AckButton.BackColor = System.Drawing.SystemColors.Control
        Me.AckButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AckButton.ForeColor = System.Drawing.Color.Black
        Me.AckButton.Location = New System.Drawing.Point(212, 136)
        Me.AckButton.Name = "AckButton"
        Me.AckButton.Size = New System.Drawing.Size(35, 21)
        Me.AckButton.TabIndex = 80
        Me.AckButton.Text = "ACK"
        Me.AckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AckButton.valrevexDisableBackColor = True
        Me.AckButton.valrevexDisableText = False
        Me.AckButton.valrevexDpName = "ACKCDR"
        Me.AckButton.valrevexGrpIndex = 1
        Me.AckButton.Visible = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(0, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(472, 2)
        Me.Label4.TabIndex = 71
        '
        'OutputLoopMonStatus
        '
        Me.OutputLoopMonStatus.BackColor = System.Drawing.SystemColors.Window
        Me.OutputLoopMonStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.OutputLoopMonStatus.ForeColor = System.Drawing.Color.Black
        Me.OutputLoopMonStatus.Location = New System.Drawing.Point(296, 144)
        Me.OutputLoopMonStatus.Name = "OutputLoopMonStatus"
        Me.OutputLoopMonStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OutputLoopMonStatus.Size = New System.Drawing.Size(168, 21)
        Me.OutputLoopMonStatus.TabIndex = 81
        Me.OutputLoopMonStatus.Text = " Enable Output Loop Alarm"
        Me.OutputLoopMonStatus.valrevexDisableBackColor = False
        Me.OutputLoopMonStatus.valrevexDisableText = False
        Me.OutputLoopMonStatus.valrevexDpName = "Output Alarm Enabled"
        Me.OutputLoopMonStatus.valrevexGrpIndex = 1
        '
        'OutputDriverStatus
        '
        Me.OutputDriverStatus.BackColor = System.Drawing.SystemColors.Control
        Me.OutputDriverStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputDriverStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputDriverStatus.ForeColor = System.Drawing.Color.Black
        Me.OutputDriverStatus.FormatToType = valrevexLabel.FormatType.None
        Me.OutputDriverStatus.Location = New System.Drawing.Point(212, 104)
        Me.OutputDriverStatus.Name = "OutputDriverStatus"
        Me.OutputDriverStatus.Size = New System.Drawing.Size(80, 21)
        Me.OutputDriverStatus.TabIndex = 78
        Me.OutputDriverStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputDriverStatus.valrevexDisableBackColor = False
        Me.OutputDriverStatus.valrevexDisableText = False
        Me.OutputDriverStatus.valrevexDpName = "OutputDriverStatus"
        Me.OutputDriverStatus.valrevexGrpIndex = 1
        '
        'FarLoopStatus
        '
        Me.FarLoopStatus.BackColor = System.Drawing.SystemColors.Control
        Me.FarLoopStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarLoopStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarLoopStatus.ForeColor = System.Drawing.Color.Black
        Me.FarLoopStatus.FormatToType = valrevexLabel.FormatType.None
        Me.FarLoopStatus.Location = New System.Drawing.Point(104, 104)
        Me.FarLoopStatus.Name = "FarLoopStatus"
        Me.FarLoopStatus.Size = New System.Drawing.Size(80, 21)
        Me.FarLoopStatus.TabIndex = 76
        Me.FarLoopStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarLoopStatus.valrevexDisableBackColor = False
        Me.FarLoopStatus.valrevexDisableText = False
        Me.FarLoopStatus.valrevexDpName = "FarLoopStatus"
        Me.FarLoopStatus.valrevexGrpIndex = 1
        '
        'KeyingLoopStatus
        '
        Me.KeyingLoopStatus.BackColor = System.Drawing.SystemColors.Control
        Me.KeyingLoopStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyingLoopStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyingLoopStatus.ForeColor = System.Drawing.Color.Black
        Me.KeyingLoopStatus.FormatToType = valrevexLabel.FormatType.None
        Me.KeyingLoopStatus.Location = New System.Drawing.Point(104, 43)
        Me.KeyingLoopStatus.Name = "KeyingLoopStatus"
        Me.KeyingLoopStatus.Size = New System.Drawing.Size(80, 21)
        Me.KeyingLoopStatus.TabIndex = 68
        Me.KeyingLoopStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyingLoopStatus.valrevexDisableBackColor = False
        Me.KeyingLoopStatus.valrevexDisableText = False
        Me.KeyingLoopStatus.valrevexDpName = "KeyingLoopStatus"
        Me.KeyingLoopStatus.valrevexGrpIndex = 1
        '
        'lblKeyingLoopStatus
        '
        Me.lblKeyingLoopStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyingLoopStatus.Location = New System.Drawing.Point(7, 43)
        Me.lblKeyingLoopStatus.Name = "lblKeyingLoopStatus"
        Me.lblKeyingLoopStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblKeyingLoopStatus.TabIndex = 67
        Me.lblKeyingLoopStatus.Text = "Transmit Circuit"
        Me.lblKeyingLoopStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKeyingLoopStatus.valrevexDpName = "KeyingLoopStatus"
        Me.lblKeyingLoopStatus.valrevexGrpIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(104, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Far End"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(104, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Near End"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFetStatus
        '
        Me.lblFetStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFetStatus.Location = New System.Drawing.Point(320, 88)
        Me.lblFetStatus.Name = "lblFetStatus"
        Me.lblFetStatus.Size = New System.Drawing.Size(120, 16)
        Me.lblFetStatus.TabIndex = 74
        Me.lblFetStatus.Text = "Output Loop Monitor"
        Me.lblFetStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFetStatus.valrevexDpName = "Output Loop Status"
        Me.lblFetStatus.valrevexGrpIndex = 1
        '
        'FetStatus
        '
        Me.FetStatus.BackColor = System.Drawing.SystemColors.Control
        Me.FetStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FetStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FetStatus.ForeColor = System.Drawing.Color.Black
        Me.FetStatus.FormatToType = valrevexLabel.FormatType.None
        Me.FetStatus.Location = New System.Drawing.Point(320, 104)
        Me.FetStatus.Name = "FetStatus"
        Me.FetStatus.Size = New System.Drawing.Size(120, 21)
        Me.FetStatus.TabIndex = 79
        Me.FetStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FetStatus.valrevexDisableBackColor = False
        Me.FetStatus.valrevexDisableText = False
        Me.FetStatus.valrevexDpName = "Output Loop Status"
        Me.FetStatus.valrevexGrpIndex = 1
        '
        'lblOutputDriverStatus
        '
        Me.lblOutputDriverStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputDriverStatus.Location = New System.Drawing.Point(7, 104)
        Me.lblOutputDriverStatus.Name = "lblOutputDriverStatus"
        Me.lblOutputDriverStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblOutputDriverStatus.TabIndex = 75
        Me.lblOutputDriverStatus.Text = "Receive Circuit"
        Me.lblOutputDriverStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutputDriverStatus.valrevexDpName = "OutputDriverStatus"
        Me.lblOutputDriverStatus.valrevexGrpIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(212, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "Near End"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(188, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 16)
        Me.Label6.TabIndex = 77
        Me.Label6.Text = "-->"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RelayType)
        Me.GroupBox4.Controls.Add(Me.lblRelayType)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox4.Location = New System.Drawing.Point(224, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(256, 48)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " CDR Setup"
        '
        'RelayType
        '
        Me.RelayType.BackColor = System.Drawing.SystemColors.Window
        Me.RelayType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelayType.ForeColor = System.Drawing.Color.Black
        Me.RelayType.FormatToType = valrevexComboBox.FormatType.None
        Me.RelayType.ItemHeight = 13
        Me.RelayType.Location = New System.Drawing.Point(160, 16)
        Me.RelayType.MaxDropDownItems = 15
        Me.RelayType.Name = "RelayType"
        Me.RelayType.Size = New System.Drawing.Size(90, 21)
        Me.RelayType.TabIndex = 29
        Me.RelayType.valrevexDisableText = False
        Me.RelayType.valrevexDpAdditionalValue = Nothing
        Me.RelayType.valrevexDpMax = 0
        Me.RelayType.valrevexDpMin = 0
        Me.RelayType.valrevexDpName = "RelayType"
        Me.RelayType.valrevexGrpIndex = 1
        '
        'lblRelayType
        '
        Me.lblRelayType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelayType.Location = New System.Drawing.Point(7, 16)
        Me.lblRelayType.Name = "lblRelayType"
        Me.lblRelayType.Size = New System.Drawing.Size(144, 20)
        Me.lblRelayType.TabIndex = 28
        Me.lblRelayType.Text = "Relay Type"
        Me.lblRelayType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRelayType.valrevexDpName = "RelayType"
        Me.lblRelayType.valrevexGrpIndex = 1
        '
        'grbFailureConfig
        '
        Me.grbFailureConfig.Controls.Add(Me.InitialCircuitFailAction)
        Me.grbFailureConfig.Controls.Add(Me.CircuitFailAction)
        Me.grbFailureConfig.Controls.Add(Me.ProtDelay)
        Me.grbFailureConfig.Controls.Add(Me.ProtMode)
        Me.grbFailureConfig.Controls.Add(Me.lblInitialCircuitFailAction)
        Me.grbFailureConfig.Controls.Add(Me.lblProtDelay)
        Me.grbFailureConfig.Controls.Add(Me.lblCircuitFailAction)
        Me.grbFailureConfig.Controls.Add(Me.lblProtMode)
        Me.grbFailureConfig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbFailureConfig.Location = New System.Drawing.Point(8, 145)
        Me.grbFailureConfig.Name = "grbFailureConfig"
        Me.grbFailureConfig.Size = New System.Drawing.Size(208, 112)
        Me.grbFailureConfig.TabIndex = 11
        Me.grbFailureConfig.TabStop = False
        Me.grbFailureConfig.Text = " Failure Configuration"
        '
        'InitialCircuitFailAction
        '
        Me.InitialCircuitFailAction.BackColor = System.Drawing.SystemColors.Control
        Me.InitialCircuitFailAction.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InitialCircuitFailAction.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialCircuitFailAction.ForeColor = System.Drawing.Color.Black
        Me.InitialCircuitFailAction.FormatToType = valrevexLabel.FormatType.None
        Me.InitialCircuitFailAction.Location = New System.Drawing.Point(112, 40)
        Me.InitialCircuitFailAction.Name = "InitialCircuitFailAction"
        Me.InitialCircuitFailAction.Size = New System.Drawing.Size(90, 21)
        Me.InitialCircuitFailAction.TabIndex = 15
        Me.InitialCircuitFailAction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialCircuitFailAction.valrevexDisableBackColor = False
        Me.InitialCircuitFailAction.valrevexDisableText = False
        Me.InitialCircuitFailAction.valrevexDpName = "OnLinkFailAction"
        Me.InitialCircuitFailAction.valrevexGrpIndex = 1
        '
        'CircuitFailAction
        '
        Me.CircuitFailAction.BackColor = System.Drawing.SystemColors.Control
        Me.CircuitFailAction.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CircuitFailAction.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CircuitFailAction.ForeColor = System.Drawing.Color.Black
        Me.CircuitFailAction.FormatToType = valrevexLabel.FormatType.None
        Me.CircuitFailAction.Location = New System.Drawing.Point(112, 84)
        Me.CircuitFailAction.Name = "CircuitFailAction"
        Me.CircuitFailAction.Size = New System.Drawing.Size(90, 21)
        Me.CircuitFailAction.TabIndex = 19
        Me.CircuitFailAction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CircuitFailAction.valrevexDisableBackColor = False
        Me.CircuitFailAction.valrevexDisableText = False
        Me.CircuitFailAction.valrevexDpName = "CircuitFailAction"
        Me.CircuitFailAction.valrevexGrpIndex = 1
        '
        'ProtDelay
        '
        Me.ProtDelay.BackColor = System.Drawing.SystemColors.Window
        Me.ProtDelay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtDelay.ForeColor = System.Drawing.Color.Black
        Me.ProtDelay.FormatToType = valrevexComboBox.FormatType.None
        Me.ProtDelay.ItemHeight = 13
        Me.ProtDelay.Location = New System.Drawing.Point(112, 62)
        Me.ProtDelay.MaxDropDownItems = 15
        Me.ProtDelay.Name = "ProtDelay"
        Me.ProtDelay.Size = New System.Drawing.Size(90, 21)
        Me.ProtDelay.TabIndex = 17
        Me.ProtDelay.valrevexDisableText = False
        Me.ProtDelay.valrevexDpAdditionalValue = Nothing
        Me.ProtDelay.valrevexDpMax = 0
        Me.ProtDelay.valrevexDpMin = 0
        Me.ProtDelay.valrevexDpName = "Delay"
        Me.ProtDelay.valrevexGrpIndex = 1
        '
        'ProtMode
        '
        Me.ProtMode.BackColor = System.Drawing.SystemColors.Window
        Me.ProtMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtMode.ForeColor = System.Drawing.Color.Black
        Me.ProtMode.FormatToType = valrevexComboBox.FormatType.None
        Me.ProtMode.ItemHeight = 13
        Me.ProtMode.Location = New System.Drawing.Point(112, 18)
        Me.ProtMode.MaxDropDownItems = 15
        Me.ProtMode.Name = "ProtMode"
        Me.ProtMode.Size = New System.Drawing.Size(90, 21)
        Me.ProtMode.TabIndex = 13
        Me.ProtMode.valrevexDisableText = False
        Me.ProtMode.valrevexDpAdditionalValue = Nothing
        Me.ProtMode.valrevexDpMax = 0
        Me.ProtMode.valrevexDpMin = 0
        Me.ProtMode.valrevexDpName = "OnPowerFailAction"
        Me.ProtMode.valrevexGrpIndex = 1
        '
        'lblInitialCircuitFailAction
        '
        Me.lblInitialCircuitFailAction.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitialCircuitFailAction.Location = New System.Drawing.Point(7, 40)
        Me.lblInitialCircuitFailAction.Name = "lblInitialCircuitFailAction"
        Me.lblInitialCircuitFailAction.Size = New System.Drawing.Size(145, 21)
        Me.lblInitialCircuitFailAction.TabIndex = 14
        Me.lblInitialCircuitFailAction.Text = "On Link Fail"
        Me.lblInitialCircuitFailAction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInitialCircuitFailAction.valrevexDpName = "OnLinkFailAction"
        Me.lblInitialCircuitFailAction.valrevexGrpIndex = 1
        '
        'lblProtDelay
        '
        Me.lblProtDelay.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProtDelay.Location = New System.Drawing.Point(48, 62)
        Me.lblProtDelay.Name = "lblProtDelay"
        Me.lblProtDelay.Size = New System.Drawing.Size(104, 21)
        Me.lblProtDelay.TabIndex = 16
        Me.lblProtDelay.Text = "for"
        Me.lblProtDelay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProtDelay.valrevexDpName = "Delay"
        Me.lblProtDelay.valrevexGrpIndex = 1
        '
        'lblCircuitFailAction
        '
        Me.lblCircuitFailAction.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCircuitFailAction.Location = New System.Drawing.Point(48, 84)
        Me.lblCircuitFailAction.Name = "lblCircuitFailAction"
        Me.lblCircuitFailAction.Size = New System.Drawing.Size(104, 21)
        Me.lblCircuitFailAction.TabIndex = 18
        Me.lblCircuitFailAction.Text = "then"
        Me.lblCircuitFailAction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCircuitFailAction.valrevexDpName = "CircuitFailAction"
        Me.lblCircuitFailAction.valrevexGrpIndex = 1
        '
        'lblProtMode
        '
        Me.lblProtMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProtMode.Location = New System.Drawing.Point(7, 18)
        Me.lblProtMode.Name = "lblProtMode"
        Me.lblProtMode.Size = New System.Drawing.Size(145, 21)
        Me.lblProtMode.TabIndex = 12
        Me.lblProtMode.Text = "On Power Fail"
        Me.lblProtMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProtMode.valrevexDpName = "OnPowerFailAction"
        Me.lblProtMode.valrevexGrpIndex = 1
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tpCDR)
        Me.MainTabControl.Controls.Add(Me.tpDTT)
        Me.MainTabControl.ItemSize = New System.Drawing.Size(42, 19)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(496, 376)
        Me.MainTabControl.TabIndex = 35
        '
        'tpCDR
        '
        Me.tpCDR.Controls.Add(Me.grbChannelSetup)
        Me.tpCDR.Controls.Add(Me.grbBC96AddressSetup)
        Me.tpCDR.Controls.Add(Me.GroupBox4)
        Me.tpCDR.Controls.Add(Me.grbAddress)
        Me.tpCDR.Controls.Add(Me.grbFailureConfig)
        Me.tpCDR.Controls.Add(Me.grbLinkStatus)
        Me.tpCDR.Controls.Add(Me.grbUnitMonitor)
        Me.tpCDR.Location = New System.Drawing.Point(4, 23)
        Me.tpCDR.Name = "tpCDR"
        Me.tpCDR.Size = New System.Drawing.Size(488, 349)
        Me.tpCDR.TabIndex = 0
        Me.tpCDR.Text = " CDR"
        '
        'tpDTT
        '
        Me.tpDTT.Controls.Add(Me.GroupBox2)
        Me.tpDTT.Controls.Add(Me.GroupBox1)
        Me.tpDTT.Controls.Add(Me.GroupBox3)
        Me.tpDTT.Location = New System.Drawing.Point(4, 23)
        Me.tpDTT.Name = "tpDTT"
        Me.tpDTT.Size = New System.Drawing.Size(488, 349)
        Me.tpDTT.TabIndex = 1
        Me.tpDTT.Text = " DTT"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Immunity)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox2.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 96)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Trip Immunity "
        '
        'CDR
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "CDR"
        Me.Size = New System.Drawing.Size(496, 448)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbLinkStatus.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbBC96AddressSetup.ResumeLayout(False)
        CType(Me.XmtBC96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcvBC96, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Immunity.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.grbFailureConfig.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.tpCDR.ResumeLayout(False)
        Me.tpDTT.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grbLinkStatus As System.Windows.Forms.GroupBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents FarPwVolts As valrevexLabel
    Friend WithEvents PwVolts As valrevexLabel
    Friend WithEvents FarPwCurrent As valrevexLabel
    Friend WithEvents FarCdrVolts As valrevexLabel
    Friend WithEvents CdrVolts As valrevexLabel
    Friend WithEvents PwCurrent As valrevexLabel
    Friend WithEvents lblLinkFarEnd As System.Windows.Forms.Label
    Friend WithEvents lblLinkLocal As System.Windows.Forms.Label
    Friend WithEvents lblPilotWire As valrevexHeader
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents BER As valrevexLabel
    Friend WithEvents lblBER As valrevexHeader
    Friend WithEvents lblPwVolts As valrevexHeader
    Friend WithEvents lblCdrVolts As valrevexHeader
    Friend WithEvents KeyingLoopOptos As valrevexLabel
    Friend WithEvents lblKeyingLoopOptos As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbBC96AddressSetup As System.Windows.Forms.GroupBox
    Friend WithEvents XmtBC96 As valrevexSpinBoxInt
    Friend WithEvents lblXmtBC96 As valrevexHeader
    Friend WithEvents ActualBC96 As valrevexLabel
    Friend WithEvents RcvBC96 As valrevexSpinBoxInt
    Friend WithEvents lblActualBC96 As valrevexHeader
    Friend WithEvents lblRcvBC96 As valrevexHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputTimer As valrevexComboBox
    Friend WithEvents OutputTimerMode As valrevexComboBox
    Friend WithEvents KeyingTimer As valrevexComboBox
    Friend WithEvents KeyingTimerMode As valrevexComboBox
    Friend WithEvents lblKeyingLoop As valrevexHeader
    Friend WithEvents lblOutputDriver As valrevexHeader
    Friend WithEvents Immunity As valrevexRadioGroupBox
    Friend WithEvents lblTimerInterval As valrevexHeader
    Friend WithEvents lblTimerMode As valrevexHeader
    Friend WithEvents AlertStatus As valrevexCheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FetStatus As valrevexLabel
    Friend WithEvents lblFetStatus As valrevexHeader
    Friend WithEvents OutputLoopMonStatus As valrevexCheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RelayType As valrevexComboBox
    Friend WithEvents lblRelayType As valrevexHeader
    Friend WithEvents grbFailureConfig As System.Windows.Forms.GroupBox
    Friend WithEvents InitialCircuitFailAction As valrevexLabel
    Friend WithEvents CircuitFailAction As valrevexLabel
    Friend WithEvents ProtDelay As valrevexComboBox
    Friend WithEvents ProtMode As valrevexComboBox
    Friend WithEvents lblProtMode As valrevexHeader
    Friend WithEvents lblInitialCircuitFailAction As valrevexHeader
    Friend WithEvents lblProtDelay As valrevexHeader
    Friend WithEvents lblCircuitFailAction As valrevexHeader
    Friend WithEvents tpCDR As System.Windows.Forms.TabPage
    Friend WithEvents tpDTT As System.Windows.Forms.TabPage
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Immunity1 As RadioButtonColored
    Friend WithEvents Immunity2 As RadioButtonColored
    Friend WithEvents OutputDriverStatus As valrevexLabel
    Friend WithEvents lblOutputDriverStatus As valrevexHeader
    Friend WithEvents Channels As valrevexComboBox
    Friend WithEvents lblChannels As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents FarLoopStatus As valrevexLabel
    Friend WithEvents KeyingLoopStatus As valrevexLabel
    Friend WithEvents lblKeyingLoopStatus As valrevexHeader
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AIS As valrevexLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AckButton As valrevexCheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

End Class
