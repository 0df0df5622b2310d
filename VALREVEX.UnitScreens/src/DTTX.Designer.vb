<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DTTX
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grbTimers As System.Windows.Forms.GroupBox
    Friend WithEvents grbLoop As System.Windows.Forms.GroupBox
    Friend WithEvents grbStatus As System.Windows.Forms.GroupBox
    Friend WithEvents lblTripStatus As valrevexHeader
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents lblTimerInterval As valrevexHeader
    Friend WithEvents lblTimerMode As valrevexHeader
    Friend WithEvents Timer4 As valrevexComboBox
    Friend WithEvents Timer3 As valrevexComboBox
    Friend WithEvents Timer2 As valrevexComboBox
    Friend WithEvents Timer1 As valrevexComboBox
    Friend WithEvents TimerMode4 As valrevexComboBox
    Friend WithEvents TimerMode3 As valrevexComboBox
    Friend WithEvents TimerMode2 As valrevexComboBox
    Friend WithEvents TimerMode1 As valrevexComboBox
    Friend WithEvents AlertStatus As valrevexCheckBox
    Friend WithEvents lblCCT4t As System.Windows.Forms.Label
    Friend WithEvents lblCCT3t As System.Windows.Forms.Label
    Friend WithEvents lblCCT2t As System.Windows.Forms.Label
    Friend WithEvents lblCCT1t As System.Windows.Forms.Label
    Friend WithEvents Config As valrevexRadioGroupBox
    Friend WithEvents Config1 As RadioButtonColored
    Friend WithEvents Config2 As RadioButtonColored
    Friend WithEvents Immunity As valrevexRadioGroupBox
    Friend WithEvents Immunity1 As RadioButtonColored
    Friend WithEvents Immunity2 As RadioButtonColored
    Friend WithEvents TripStatus As valrevexHeader
    Friend WithEvents TestStatus4 As valrevexLabel
    Friend WithEvents TestStatus3 As valrevexLabel
    Friend WithEvents TestStatus2 As valrevexLabel
    Friend WithEvents TestStatus1 As valrevexLabel
    Friend WithEvents TripStatus4 As valrevexLabel
    Friend WithEvents TripStatus3 As valrevexLabel
    Friend WithEvents TripStatus2 As valrevexLabel
    Friend WithEvents TripStatus1 As valrevexLabel
    Friend WithEvents lblTestStatus As valrevexHeader
    Friend WithEvents lblCCT4s As System.Windows.Forms.Label
    Friend WithEvents lblCCT3s As System.Windows.Forms.Label
    Friend WithEvents lblCCT2s As System.Windows.Forms.Label
    Friend WithEvents lblCCT1s As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents XmtBC96 As valrevexSpinBoxInt
    Friend WithEvents lblXmtBC96 As valrevexHeader
    Friend WithEvents grbBC96AddressSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents SelfTest As valrevexLabel
    Friend WithEvents lblSelfTest As valrevexHeader
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents AckButton As valrevexCheckBox
    Friend WithEvents ValrevexHeader1 As valrevexHeader
    Friend WithEvents ValrevexHeader2 As valrevexHeader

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
        Me.grbTimers = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer4 = New valrevexComboBox()
        Me.Timer3 = New valrevexComboBox()
        Me.Timer2 = New valrevexComboBox()
        Me.Timer1 = New valrevexComboBox()
        Me.TimerMode4 = New valrevexComboBox()
        Me.TimerMode3 = New valrevexComboBox()
        Me.TimerMode2 = New valrevexComboBox()
        Me.TimerMode1 = New valrevexComboBox()
        Me.AlertStatus = New valrevexCheckBox()
        Me.lblCCT4t = New System.Windows.Forms.Label()
        Me.lblCCT3t = New System.Windows.Forms.Label()
        Me.lblCCT2t = New System.Windows.Forms.Label()
        Me.lblCCT1t = New System.Windows.Forms.Label()
        Me.lblTimerMode = New valrevexHeader()
        Me.lblTimerInterval = New valrevexHeader()
        Me.grbLoop = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader2 = New valrevexHeader()
        Me.ValrevexHeader1 = New valrevexHeader()
        Me.Config = New valrevexRadioGroupBox()
        Me.Config1 = New RadioButtonColored()
        Me.Config2 = New RadioButtonColored()
        Me.Immunity = New valrevexRadioGroupBox()
        Me.Immunity1 = New RadioButtonColored()
        Me.Immunity2 = New RadioButtonColored()
        Me.grbStatus = New System.Windows.Forms.GroupBox()
        Me.AckButton = New valrevexCheckBox()
        Me.TestStatus4 = New valrevexLabel()
        Me.TestStatus3 = New valrevexLabel()
        Me.TestStatus2 = New valrevexLabel()
        Me.TestStatus1 = New valrevexLabel()
        Me.TripStatus4 = New valrevexLabel()
        Me.TripStatus3 = New valrevexLabel()
        Me.TripStatus2 = New valrevexLabel()
        Me.TripStatus1 = New valrevexLabel()
        Me.lblTestStatus = New valrevexHeader()
        Me.lblCCT4s = New System.Windows.Forms.Label()
        Me.lblCCT3s = New System.Windows.Forms.Label()
        Me.lblCCT2s = New System.Windows.Forms.Label()
        Me.lblCCT1s = New System.Windows.Forms.Label()
        Me.TripStatus = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.XmtBC96 = New valrevexSpinBoxInt()
        Me.lblXmtBC96 = New valrevexHeader()
        Me.grbBC96AddressSetup = New System.Windows.Forms.GroupBox()
        Me.grbMonitor = New System.Windows.Forms.GroupBox()
        Me.SelfTest = New valrevexLabel()
        Me.lblSelfTest = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTimers.SuspendLayout()
        Me.grbLoop.SuspendLayout()
        Me.Config.SuspendLayout()
        Me.Immunity.SuspendLayout()
        Me.grbStatus.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        CType(Me.XmtBC96, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbBC96AddressSetup.SuspendLayout()
        Me.grbMonitor.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "DTT-XMT (86441-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(5, 376)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(490, 56)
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
        Me.grbAddress.Location = New System.Drawing.Point(5, 312)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(228, 56)
        Me.grbAddress.TabIndex = 1
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(180, 20)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 4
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
        Me.Shelf.Location = New System.Drawing.Point(111, 20)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 3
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
        Me.Rack.Location = New System.Drawing.Point(35, 20)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 2
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(156, 20)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(41, 21)
        Me.lblSlot.TabIndex = 3
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(79, 20)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(41, 21)
        Me.lblShelf.TabIndex = 2
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(6, 20)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(41, 21)
        Me.lblRack.TabIndex = 1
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
        Me.Channel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Channel.ItemHeight = 13
        Me.Channel.Location = New System.Drawing.Point(136, 24)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(80, 21)
        Me.Channel.TabIndex = 1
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
        Me.lblChannel.Location = New System.Drawing.Point(7, 24)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(121, 21)
        Me.lblChannel.TabIndex = 0
        Me.lblChannel.Text = "Channel"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel.valrevexDpName = "Channel"
        Me.lblChannel.valrevexGrpIndex = 1
        '
        'grbTimers
        '
        Me.grbTimers.Controls.Add(Me.Label1)
        Me.grbTimers.Controls.Add(Me.Timer4)
        Me.grbTimers.Controls.Add(Me.Timer3)
        Me.grbTimers.Controls.Add(Me.Timer2)
        Me.grbTimers.Controls.Add(Me.Timer1)
        Me.grbTimers.Controls.Add(Me.TimerMode4)
        Me.grbTimers.Controls.Add(Me.TimerMode3)
        Me.grbTimers.Controls.Add(Me.TimerMode2)
        Me.grbTimers.Controls.Add(Me.TimerMode1)
        Me.grbTimers.Controls.Add(Me.AlertStatus)
        Me.grbTimers.Controls.Add(Me.lblCCT4t)
        Me.grbTimers.Controls.Add(Me.lblCCT3t)
        Me.grbTimers.Controls.Add(Me.lblCCT2t)
        Me.grbTimers.Controls.Add(Me.lblCCT1t)
        Me.grbTimers.Controls.Add(Me.lblTimerMode)
        Me.grbTimers.Controls.Add(Me.lblTimerInterval)
        Me.grbTimers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTimers.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTimers.Location = New System.Drawing.Point(239, 24)
        Me.grbTimers.Name = "grbTimers"
        Me.grbTimers.Size = New System.Drawing.Size(256, 146)
        Me.grbTimers.TabIndex = 2
        Me.grbTimers.TabStop = False
        Me.grbTimers.Text = " Timers "
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(0, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 2)
        Me.Label1.TabIndex = 16
        '
        'Timer4
        '
        Me.Timer4.BackColor = System.Drawing.SystemColors.Window
        Me.Timer4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Timer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timer4.ForeColor = System.Drawing.Color.Black
        Me.Timer4.FormatToType = valrevexComboBox.FormatType.None
        Me.Timer4.ItemHeight = 13
        Me.Timer4.Location = New System.Drawing.Point(182, 91)
        Me.Timer4.MaxDropDownItems = 15
        Me.Timer4.Name = "Timer4"
        Me.Timer4.Size = New System.Drawing.Size(65, 21)
        Me.Timer4.TabIndex = 8
        Me.Timer4.valrevexDisableText = False
        Me.Timer4.valrevexDpAdditionalValue = Nothing
        Me.Timer4.valrevexDpMax = 0
        Me.Timer4.valrevexDpMin = 0
        Me.Timer4.valrevexDpName = "Timer4"
        Me.Timer4.valrevexGrpIndex = 1
        '
        'Timer3
        '
        Me.Timer3.BackColor = System.Drawing.SystemColors.Window
        Me.Timer3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Timer3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timer3.ForeColor = System.Drawing.Color.Black
        Me.Timer3.FormatToType = valrevexComboBox.FormatType.None
        Me.Timer3.ItemHeight = 13
        Me.Timer3.Location = New System.Drawing.Point(182, 69)
        Me.Timer3.MaxDropDownItems = 15
        Me.Timer3.Name = "Timer3"
        Me.Timer3.Size = New System.Drawing.Size(65, 21)
        Me.Timer3.TabIndex = 6
        Me.Timer3.valrevexDisableText = False
        Me.Timer3.valrevexDpAdditionalValue = Nothing
        Me.Timer3.valrevexDpMax = 0
        Me.Timer3.valrevexDpMin = 0
        Me.Timer3.valrevexDpName = "Timer3"
        Me.Timer3.valrevexGrpIndex = 1
        '
        'Timer2
        '
        Me.Timer2.BackColor = System.Drawing.SystemColors.Window
        Me.Timer2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Timer2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timer2.ForeColor = System.Drawing.Color.Black
        Me.Timer2.FormatToType = valrevexComboBox.FormatType.None
        Me.Timer2.ItemHeight = 13
        Me.Timer2.Location = New System.Drawing.Point(182, 47)
        Me.Timer2.MaxDropDownItems = 15
        Me.Timer2.Name = "Timer2"
        Me.Timer2.Size = New System.Drawing.Size(65, 21)
        Me.Timer2.TabIndex = 4
        Me.Timer2.valrevexDisableText = False
        Me.Timer2.valrevexDpAdditionalValue = Nothing
        Me.Timer2.valrevexDpMax = 0
        Me.Timer2.valrevexDpMin = 0
        Me.Timer2.valrevexDpName = "Timer2"
        Me.Timer2.valrevexGrpIndex = 1
        '
        'Timer1
        '
        Me.Timer1.BackColor = System.Drawing.SystemColors.Window
        Me.Timer1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Timer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timer1.ForeColor = System.Drawing.Color.Black
        Me.Timer1.FormatToType = valrevexComboBox.FormatType.None
        Me.Timer1.ItemHeight = 13
        Me.Timer1.Location = New System.Drawing.Point(182, 25)
        Me.Timer1.MaxDropDownItems = 15
        Me.Timer1.Name = "Timer1"
        Me.Timer1.Size = New System.Drawing.Size(65, 21)
        Me.Timer1.TabIndex = 2
        Me.Timer1.valrevexDisableText = False
        Me.Timer1.valrevexDpAdditionalValue = Nothing
        Me.Timer1.valrevexDpMax = 0
        Me.Timer1.valrevexDpMin = 0
        Me.Timer1.valrevexDpName = "Timer1"
        Me.Timer1.valrevexGrpIndex = 1
        '
        'TimerMode4
        '
        Me.TimerMode4.BackColor = System.Drawing.SystemColors.Window
        Me.TimerMode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimerMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerMode4.ForeColor = System.Drawing.Color.Black
        Me.TimerMode4.FormatToType = valrevexComboBox.FormatType.None
        Me.TimerMode4.ItemHeight = 13
        Me.TimerMode4.Location = New System.Drawing.Point(47, 91)
        Me.TimerMode4.MaxDropDownItems = 15
        Me.TimerMode4.Name = "TimerMode4"
        Me.TimerMode4.Size = New System.Drawing.Size(134, 21)
        Me.TimerMode4.TabIndex = 7
        Me.TimerMode4.valrevexDisableText = False
        Me.TimerMode4.valrevexDpAdditionalValue = Nothing
        Me.TimerMode4.valrevexDpArrayIndex = 3
        Me.TimerMode4.valrevexDpMax = 0
        Me.TimerMode4.valrevexDpMin = 0
        Me.TimerMode4.valrevexDpName = "TimerMode"
        Me.TimerMode4.valrevexGrpIndex = 1
        '
        'TimerMode3
        '
        Me.TimerMode3.BackColor = System.Drawing.SystemColors.Window
        Me.TimerMode3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimerMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerMode3.ForeColor = System.Drawing.Color.Black
        Me.TimerMode3.FormatToType = valrevexComboBox.FormatType.None
        Me.TimerMode3.ItemHeight = 13
        Me.TimerMode3.Location = New System.Drawing.Point(47, 69)
        Me.TimerMode3.MaxDropDownItems = 15
        Me.TimerMode3.Name = "TimerMode3"
        Me.TimerMode3.Size = New System.Drawing.Size(134, 21)
        Me.TimerMode3.TabIndex = 5
        Me.TimerMode3.valrevexDisableText = False
        Me.TimerMode3.valrevexDpAdditionalValue = Nothing
        Me.TimerMode3.valrevexDpArrayIndex = 2
        Me.TimerMode3.valrevexDpMax = 0
        Me.TimerMode3.valrevexDpMin = 0
        Me.TimerMode3.valrevexDpName = "TimerMode"
        Me.TimerMode3.valrevexGrpIndex = 1
        '
        'TimerMode2
        '
        Me.TimerMode2.BackColor = System.Drawing.SystemColors.Window
        Me.TimerMode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimerMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerMode2.ForeColor = System.Drawing.Color.Black
        Me.TimerMode2.FormatToType = valrevexComboBox.FormatType.None
        Me.TimerMode2.ItemHeight = 13
        Me.TimerMode2.Location = New System.Drawing.Point(47, 47)
        Me.TimerMode2.MaxDropDownItems = 15
        Me.TimerMode2.Name = "TimerMode2"
        Me.TimerMode2.Size = New System.Drawing.Size(134, 21)
        Me.TimerMode2.TabIndex = 3
        Me.TimerMode2.valrevexDisableText = False
        Me.TimerMode2.valrevexDpAdditionalValue = Nothing
        Me.TimerMode2.valrevexDpArrayIndex = 1
        Me.TimerMode2.valrevexDpMax = 0
        Me.TimerMode2.valrevexDpMin = 0
        Me.TimerMode2.valrevexDpName = "TimerMode"
        Me.TimerMode2.valrevexGrpIndex = 1
        '
        'TimerMode1
        '
        Me.TimerMode1.BackColor = System.Drawing.SystemColors.Window
        Me.TimerMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimerMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerMode1.ForeColor = System.Drawing.Color.Black
        Me.TimerMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.TimerMode1.ItemHeight = 13
        Me.TimerMode1.Location = New System.Drawing.Point(47, 25)
        Me.TimerMode1.MaxDropDownItems = 15
        Me.TimerMode1.Name = "TimerMode1"
        Me.TimerMode1.Size = New System.Drawing.Size(134, 21)
        Me.TimerMode1.TabIndex = 1
        Me.TimerMode1.valrevexDisableText = False
        Me.TimerMode1.valrevexDpAdditionalValue = Nothing
        Me.TimerMode1.valrevexDpMax = 0
        Me.TimerMode1.valrevexDpMin = 0
        Me.TimerMode1.valrevexDpName = "TimerMode"
        Me.TimerMode1.valrevexGrpIndex = 1
        '
        'AlertStatus
        '
        Me.AlertStatus.BackColor = System.Drawing.SystemColors.Window
        Me.AlertStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertStatus.ForeColor = System.Drawing.Color.Black
        Me.AlertStatus.Location = New System.Drawing.Point(88, 120)
        Me.AlertStatus.Name = "AlertStatus"
        Me.AlertStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AlertStatus.Size = New System.Drawing.Size(136, 21)
        Me.AlertStatus.TabIndex = 9
        Me.AlertStatus.Text = " Enable Trip Alert"
        Me.AlertStatus.valrevexDisableBackColor = False
        Me.AlertStatus.valrevexDisableText = False
        Me.AlertStatus.valrevexDpName = "Trip Alert Enabled"
        Me.AlertStatus.valrevexGrpIndex = 1
        '
        'lblCCT4t
        '
        Me.lblCCT4t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT4t.Location = New System.Drawing.Point(7, 91)
        Me.lblCCT4t.Name = "lblCCT4t"
        Me.lblCCT4t.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT4t.TabIndex = 3
        Me.lblCCT4t.Text = "CCT 4"
        Me.lblCCT4t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT3t
        '
        Me.lblCCT3t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT3t.Location = New System.Drawing.Point(7, 69)
        Me.lblCCT3t.Name = "lblCCT3t"
        Me.lblCCT3t.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT3t.TabIndex = 2
        Me.lblCCT3t.Text = "CCT 3"
        Me.lblCCT3t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT2t
        '
        Me.lblCCT2t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT2t.Location = New System.Drawing.Point(7, 47)
        Me.lblCCT2t.Name = "lblCCT2t"
        Me.lblCCT2t.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT2t.TabIndex = 1
        Me.lblCCT2t.Text = "CCT 2"
        Me.lblCCT2t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT1t
        '
        Me.lblCCT1t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT1t.Location = New System.Drawing.Point(7, 25)
        Me.lblCCT1t.Name = "lblCCT1t"
        Me.lblCCT1t.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT1t.TabIndex = 0
        Me.lblCCT1t.Text = "CCT 1"
        Me.lblCCT1t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTimerMode
        '
        Me.lblTimerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimerMode.Location = New System.Drawing.Point(50, 10)
        Me.lblTimerMode.Name = "lblTimerMode"
        Me.lblTimerMode.Size = New System.Drawing.Size(128, 16)
        Me.lblTimerMode.TabIndex = 13
        Me.lblTimerMode.Text = "Mode"
        Me.lblTimerMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTimerMode.valrevexDpName = "TimerMode"
        Me.lblTimerMode.valrevexGrpIndex = 1
        '
        'lblTimerInterval
        '
        Me.lblTimerInterval.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimerInterval.Location = New System.Drawing.Point(182, 10)
        Me.lblTimerInterval.Name = "lblTimerInterval"
        Me.lblTimerInterval.Size = New System.Drawing.Size(60, 16)
        Me.lblTimerInterval.TabIndex = 14
        Me.lblTimerInterval.Text = "Interval"
        Me.lblTimerInterval.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTimerInterval.valrevexDpName = "Timer1"
        Me.lblTimerInterval.valrevexGrpIndex = 1
        '
        'grbLoop
        '
        Me.grbLoop.Controls.Add(Me.ValrevexHeader2)
        Me.grbLoop.Controls.Add(Me.ValrevexHeader1)
        Me.grbLoop.Controls.Add(Me.Config)
        Me.grbLoop.Controls.Add(Me.Immunity)
        Me.grbLoop.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLoop.Location = New System.Drawing.Point(5, 168)
        Me.grbLoop.Name = "grbLoop"
        Me.grbLoop.Size = New System.Drawing.Size(228, 120)
        Me.grbLoop.TabIndex = 3
        Me.grbLoop.TabStop = False
        Me.grbLoop.Text = " Keying Loop Setup"
        '
        'ValrevexHeader2
        '
        Me.ValrevexHeader2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader2.Location = New System.Drawing.Point(120, 24)
        Me.ValrevexHeader2.Name = "ValrevexHeader2"
        Me.ValrevexHeader2.Size = New System.Drawing.Size(96, 16)
        Me.ValrevexHeader2.TabIndex = 15
        Me.ValrevexHeader2.Text = "Configuration "
        Me.ValrevexHeader2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader2.valrevexDpName = "TimerMode"
        Me.ValrevexHeader2.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(8, 24)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(96, 16)
        Me.ValrevexHeader1.TabIndex = 14
        Me.ValrevexHeader1.Text = "Trip Immunity "
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader1.valrevexDpName = "TimerMode"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'Config
        '
        Me.Config.Controls.Add(Me.Config1)
        Me.Config.Controls.Add(Me.Config2)
        Me.Config.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config.Location = New System.Drawing.Point(128, 40)
        Me.Config.Name = "Config"
        Me.Config.Size = New System.Drawing.Size(96, 56)
        Me.Config.TabIndex = 5
        Me.Config.Text = " Configuration "
        Me.Config.valrevexDisableBackColor = True
        Me.Config.valrevexDisableText = False
        Me.Config.valrevexDpName = "Config"
        Me.Config.valrevexGrpIndex = 1
        Me.Config.valrevexShowValueAsLabel = False
        Me.Config.valrevexUseOwnStatusColor = False
        '
        'Config1
        '
        Me.Config1.CausesValidation = False
        Me.Config1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Config1.HiddenValue = Nothing
        Me.Config1.Location = New System.Drawing.Point(8, 8)
        Me.Config1.Name = "Config1"
        Me.Config1.SetColor = System.Drawing.Color.Empty
        Me.Config1.SetNoCheck = False
        Me.Config1.SetReadOnly = False
        Me.Config1.Size = New System.Drawing.Size(80, 16)
        Me.Config1.StatusColor = System.Drawing.SystemColors.Window
        Me.Config1.TabIndex = 1
        Me.Config1.Text = "Main/Aux"
        '
        'Config2
        '
        Me.Config2.CausesValidation = False
        Me.Config2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Config2.HiddenValue = Nothing
        Me.Config2.Location = New System.Drawing.Point(8, 32)
        Me.Config2.Name = "Config2"
        Me.Config2.SetColor = System.Drawing.Color.Empty
        Me.Config2.SetNoCheck = False
        Me.Config2.SetReadOnly = False
        Me.Config2.Size = New System.Drawing.Size(80, 16)
        Me.Config2.StatusColor = System.Drawing.SystemColors.Window
        Me.Config2.TabIndex = 2
        Me.Config2.Text = "MainOnly"
        '
        'Immunity
        '
        Me.Immunity.Controls.Add(Me.Immunity1)
        Me.Immunity.Controls.Add(Me.Immunity2)
        Me.Immunity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Immunity.Location = New System.Drawing.Point(16, 40)
        Me.Immunity.Name = "Immunity"
        Me.Immunity.Size = New System.Drawing.Size(96, 56)
        Me.Immunity.TabIndex = 4
        Me.Immunity.Text = " Trip Immunity "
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
        Me.Immunity1.Location = New System.Drawing.Point(8, 8)
        Me.Immunity1.Name = "Immunity1"
        Me.Immunity1.SetColor = System.Drawing.Color.Empty
        Me.Immunity1.SetNoCheck = False
        Me.Immunity1.SetReadOnly = False
        Me.Immunity1.Size = New System.Drawing.Size(72, 16)
        Me.Immunity1.StatusColor = System.Drawing.SystemColors.Window
        Me.Immunity1.TabIndex = 0
        Me.Immunity1.Text = "0.8 ms"
        '
        'Immunity2
        '
        Me.Immunity2.CausesValidation = False
        Me.Immunity2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Immunity2.HiddenValue = Nothing
        Me.Immunity2.Location = New System.Drawing.Point(8, 32)
        Me.Immunity2.Name = "Immunity2"
        Me.Immunity2.SetColor = System.Drawing.Color.Empty
        Me.Immunity2.SetNoCheck = False
        Me.Immunity2.SetReadOnly = False
        Me.Immunity2.Size = New System.Drawing.Size(72, 16)
        Me.Immunity2.StatusColor = System.Drawing.SystemColors.Window
        Me.Immunity2.TabIndex = 1
        Me.Immunity2.Text = "1.7 ms"
        '
        'grbStatus
        '
        Me.grbStatus.Controls.Add(Me.AckButton)
        Me.grbStatus.Controls.Add(Me.TestStatus4)
        Me.grbStatus.Controls.Add(Me.TestStatus3)
        Me.grbStatus.Controls.Add(Me.TestStatus2)
        Me.grbStatus.Controls.Add(Me.TestStatus1)
        Me.grbStatus.Controls.Add(Me.TripStatus4)
        Me.grbStatus.Controls.Add(Me.TripStatus3)
        Me.grbStatus.Controls.Add(Me.TripStatus2)
        Me.grbStatus.Controls.Add(Me.TripStatus1)
        Me.grbStatus.Controls.Add(Me.lblTestStatus)
        Me.grbStatus.Controls.Add(Me.lblCCT4s)
        Me.grbStatus.Controls.Add(Me.lblCCT3s)
        Me.grbStatus.Controls.Add(Me.lblCCT2s)
        Me.grbStatus.Controls.Add(Me.lblCCT1s)
        Me.grbStatus.Controls.Add(Me.TripStatus)
        Me.grbStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatus.Location = New System.Drawing.Point(239, 174)
        Me.grbStatus.Name = "grbStatus"
        Me.grbStatus.Size = New System.Drawing.Size(256, 126)
        Me.grbStatus.TabIndex = 6
        Me.grbStatus.TabStop = False
        Me.grbStatus.Text = " Keying Loop Status"
        '
        'AckButton
        '
        Me.AckButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.AckButton.BackColor = System.Drawing.SystemColors.Control
        Me.AckButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AckButton.ForeColor = System.Drawing.Color.Black
        Me.AckButton.Location = New System.Drawing.Point(122, 14)
        Me.AckButton.Name = "AckButton"
        Me.AckButton.Size = New System.Drawing.Size(35, 18)
        Me.AckButton.TabIndex = 46
        Me.AckButton.Text = "ACK"
        Me.AckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AckButton.valrevexDisableBackColor = True
        Me.AckButton.valrevexDisableText = False
        Me.AckButton.valrevexDpName = "ACKDTTX"
        Me.AckButton.valrevexGrpIndex = 1
        Me.AckButton.Visible = False
        '
        'TestStatus4
        '
        Me.TestStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus4.ForeColor = System.Drawing.Color.Black
        Me.TestStatus4.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.TestStatus4.Location = New System.Drawing.Point(163, 98)
        Me.TestStatus4.Name = "TestStatus4"
        Me.TestStatus4.Size = New System.Drawing.Size(83, 21)
        Me.TestStatus4.TabIndex = 25
        Me.TestStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus4.valrevexDisableBackColor = False
        Me.TestStatus4.valrevexDisableText = False
        Me.TestStatus4.valrevexDpArrayIndex = 3
        Me.TestStatus4.valrevexDpName = "TestStatus"
        Me.TestStatus4.valrevexGrpIndex = 1
        '
        'TestStatus3
        '
        Me.TestStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus3.ForeColor = System.Drawing.Color.Black
        Me.TestStatus3.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.TestStatus3.Location = New System.Drawing.Point(163, 76)
        Me.TestStatus3.Name = "TestStatus3"
        Me.TestStatus3.Size = New System.Drawing.Size(83, 21)
        Me.TestStatus3.TabIndex = 24
        Me.TestStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus3.valrevexDisableBackColor = False
        Me.TestStatus3.valrevexDisableText = False
        Me.TestStatus3.valrevexDpArrayIndex = 2
        Me.TestStatus3.valrevexDpName = "TestStatus"
        Me.TestStatus3.valrevexGrpIndex = 1
        '
        'TestStatus2
        '
        Me.TestStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus2.ForeColor = System.Drawing.Color.Black
        Me.TestStatus2.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.TestStatus2.Location = New System.Drawing.Point(163, 54)
        Me.TestStatus2.Name = "TestStatus2"
        Me.TestStatus2.Size = New System.Drawing.Size(83, 21)
        Me.TestStatus2.TabIndex = 23
        Me.TestStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus2.valrevexDisableBackColor = False
        Me.TestStatus2.valrevexDisableText = False
        Me.TestStatus2.valrevexDpArrayIndex = 1
        Me.TestStatus2.valrevexDpName = "TestStatus"
        Me.TestStatus2.valrevexGrpIndex = 1
        '
        'TestStatus1
        '
        Me.TestStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus1.ForeColor = System.Drawing.Color.Black
        Me.TestStatus1.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.TestStatus1.Location = New System.Drawing.Point(163, 32)
        Me.TestStatus1.Name = "TestStatus1"
        Me.TestStatus1.Size = New System.Drawing.Size(83, 21)
        Me.TestStatus1.TabIndex = 22
        Me.TestStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus1.valrevexDisableBackColor = False
        Me.TestStatus1.valrevexDisableText = False
        Me.TestStatus1.valrevexDpName = "TestStatus"
        Me.TestStatus1.valrevexGrpIndex = 1
        '
        'TripStatus4
        '
        Me.TripStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus4.ForeColor = System.Drawing.Color.Black
        Me.TripStatus4.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.TripStatus4.Location = New System.Drawing.Point(57, 98)
        Me.TripStatus4.Name = "TripStatus4"
        Me.TripStatus4.Size = New System.Drawing.Size(100, 21)
        Me.TripStatus4.TabIndex = 21
        Me.TripStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus4.valrevexDisableBackColor = False
        Me.TripStatus4.valrevexDisableText = False
        Me.TripStatus4.valrevexDpArrayIndex = 3
        Me.TripStatus4.valrevexDpName = "TripStatus"
        Me.TripStatus4.valrevexGrpIndex = 1
        '
        'TripStatus3
        '
        Me.TripStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus3.ForeColor = System.Drawing.Color.Black
        Me.TripStatus3.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.TripStatus3.Location = New System.Drawing.Point(57, 76)
        Me.TripStatus3.Name = "TripStatus3"
        Me.TripStatus3.Size = New System.Drawing.Size(100, 21)
        Me.TripStatus3.TabIndex = 20
        Me.TripStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus3.valrevexDisableBackColor = False
        Me.TripStatus3.valrevexDisableText = False
        Me.TripStatus3.valrevexDpArrayIndex = 2
        Me.TripStatus3.valrevexDpName = "TripStatus"
        Me.TripStatus3.valrevexGrpIndex = 1
        '
        'TripStatus2
        '
        Me.TripStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus2.ForeColor = System.Drawing.Color.Black
        Me.TripStatus2.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.TripStatus2.Location = New System.Drawing.Point(57, 54)
        Me.TripStatus2.Name = "TripStatus2"
        Me.TripStatus2.Size = New System.Drawing.Size(100, 21)
        Me.TripStatus2.TabIndex = 19
        Me.TripStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus2.valrevexDisableBackColor = False
        Me.TripStatus2.valrevexDisableText = False
        Me.TripStatus2.valrevexDpArrayIndex = 1
        Me.TripStatus2.valrevexDpName = "TripStatus"
        Me.TripStatus2.valrevexGrpIndex = 1
        '
        'TripStatus1
        '
        Me.TripStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus1.ForeColor = System.Drawing.Color.Black
        Me.TripStatus1.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.TripStatus1.Location = New System.Drawing.Point(57, 32)
        Me.TripStatus1.Name = "TripStatus1"
        Me.TripStatus1.Size = New System.Drawing.Size(100, 21)
        Me.TripStatus1.TabIndex = 18
        Me.TripStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus1.valrevexDisableBackColor = False
        Me.TripStatus1.valrevexDisableText = False
        Me.TripStatus1.valrevexDpName = "TripStatus"
        Me.TripStatus1.valrevexGrpIndex = 1
        '
        'lblTestStatus
        '
        Me.lblTestStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestStatus.Location = New System.Drawing.Point(163, 16)
        Me.lblTestStatus.Name = "lblTestStatus"
        Me.lblTestStatus.Size = New System.Drawing.Size(77, 16)
        Me.lblTestStatus.TabIndex = 16
        Me.lblTestStatus.Text = "Test"
        Me.lblTestStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTestStatus.valrevexDpName = "TestStatus"
        Me.lblTestStatus.valrevexGrpIndex = 1
        '
        'lblCCT4s
        '
        Me.lblCCT4s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT4s.Location = New System.Drawing.Point(7, 98)
        Me.lblCCT4s.Name = "lblCCT4s"
        Me.lblCCT4s.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT4s.TabIndex = 7
        Me.lblCCT4s.Text = "CCT 4"
        Me.lblCCT4s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT3s
        '
        Me.lblCCT3s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT3s.Location = New System.Drawing.Point(7, 76)
        Me.lblCCT3s.Name = "lblCCT3s"
        Me.lblCCT3s.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT3s.TabIndex = 6
        Me.lblCCT3s.Text = "CCT 3"
        Me.lblCCT3s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT2s
        '
        Me.lblCCT2s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT2s.Location = New System.Drawing.Point(7, 54)
        Me.lblCCT2s.Name = "lblCCT2s"
        Me.lblCCT2s.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT2s.TabIndex = 5
        Me.lblCCT2s.Text = "CCT 2"
        Me.lblCCT2s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT1s
        '
        Me.lblCCT1s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT1s.Location = New System.Drawing.Point(7, 32)
        Me.lblCCT1s.Name = "lblCCT1s"
        Me.lblCCT1s.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT1s.TabIndex = 4
        Me.lblCCT1s.Text = "CCT 1"
        Me.lblCCT1s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TripStatus
        '
        Me.TripStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus.Location = New System.Drawing.Point(61, 16)
        Me.TripStatus.Name = "TripStatus"
        Me.TripStatus.Size = New System.Drawing.Size(56, 16)
        Me.TripStatus.TabIndex = 27
        Me.TripStatus.Text = "Trip"
        Me.TripStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus.valrevexDpName = "TripStatus"
        Me.TripStatus.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbChannelSetup.Location = New System.Drawing.Point(5, 24)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(228, 58)
        Me.grbChannelSetup.TabIndex = 15
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'XmtBC96
        '
        Me.XmtBC96.BackColor = System.Drawing.SystemColors.Window
        Me.XmtBC96.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.XmtBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtBC96.ForeColor = System.Drawing.Color.Black
        Me.XmtBC96.Location = New System.Drawing.Point(136, 24)
        Me.XmtBC96.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtBC96.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtBC96.Name = "XmtBC96"
        Me.XmtBC96.Size = New System.Drawing.Size(80, 21)
        Me.XmtBC96.TabIndex = 5
        Me.XmtBC96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtBC96.valrevexDpMax = 4095
        Me.XmtBC96.valrevexDpMin = 1
        Me.XmtBC96.valrevexDpName = "XmtBC96"
        Me.XmtBC96.valrevexGrpIndex = 1
        '
        'lblXmtBC96
        '
        Me.lblXmtBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtBC96.Location = New System.Drawing.Point(8, 24)
        Me.lblXmtBC96.Name = "lblXmtBC96"
        Me.lblXmtBC96.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtBC96.TabIndex = 4
        Me.lblXmtBC96.Text = "Transmit Address"
        Me.lblXmtBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtBC96.valrevexDpName = "XmtBC96"
        Me.lblXmtBC96.valrevexGrpIndex = 1
        '
        'grbBC96AddressSetup
        '
        Me.grbBC96AddressSetup.Controls.Add(Me.XmtBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblXmtBC96)
        Me.grbBC96AddressSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBC96AddressSetup.Location = New System.Drawing.Point(5, 96)
        Me.grbBC96AddressSetup.Name = "grbBC96AddressSetup"
        Me.grbBC96AddressSetup.Size = New System.Drawing.Size(228, 57)
        Me.grbBC96AddressSetup.TabIndex = 16
        Me.grbBC96AddressSetup.TabStop = False
        Me.grbBC96AddressSetup.Text = " BC96 Address"
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.SelfTest)
        Me.grbMonitor.Controls.Add(Me.lblSelfTest)
        Me.grbMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMonitor.Location = New System.Drawing.Point(239, 304)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(256, 66)
        Me.grbMonitor.TabIndex = 39
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = " Unit Monitor"
        '
        'SelfTest
        '
        Me.SelfTest.BackColor = System.Drawing.SystemColors.Control
        Me.SelfTest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SelfTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelfTest.ForeColor = System.Drawing.Color.Black
        Me.SelfTest.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.SelfTest.Location = New System.Drawing.Point(125, 16)
        Me.SelfTest.Name = "SelfTest"
        Me.SelfTest.Size = New System.Drawing.Size(120, 21)
        Me.SelfTest.TabIndex = 39
        Me.SelfTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelfTest.valrevexDisableBackColor = False
        Me.SelfTest.valrevexDisableText = False
        Me.SelfTest.valrevexDpName = "UnitStatus"
        Me.SelfTest.valrevexGrpIndex = 1
        '
        'lblSelfTest
        '
        Me.lblSelfTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelfTest.Location = New System.Drawing.Point(7, 16)
        Me.lblSelfTest.Name = "lblSelfTest"
        Me.lblSelfTest.Size = New System.Drawing.Size(113, 21)
        Me.lblSelfTest.TabIndex = 38
        Me.lblSelfTest.Text = "Unit Status"
        Me.lblSelfTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSelfTest.valrevexDpName = "UnitStatus"
        Me.lblSelfTest.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.UnitTemperature.Location = New System.Drawing.Point(125, 38)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(120, 21)
        Me.UnitTemperature.TabIndex = 37
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 38)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(113, 21)
        Me.lblUnitTemperature.TabIndex = 36
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'DTTX
        '
        Me.Controls.Add(Me.grbMonitor)
        Me.Controls.Add(Me.grbBC96AddressSetup)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbLoop)
        Me.Controls.Add(Me.grbAddress)
        Me.Controls.Add(Me.grbStatus)
        Me.Controls.Add(Me.grbTimers)
        Me.Name = "DTTX"
        Me.Size = New System.Drawing.Size(500, 432)
        Me.Controls.SetChildIndex(Me.grbTimers, 0)
        Me.Controls.SetChildIndex(Me.grbStatus, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.grbLoop, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.grbBC96AddressSetup, 0)
        Me.Controls.SetChildIndex(Me.grbMonitor, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTimers.ResumeLayout(False)
        Me.grbLoop.ResumeLayout(False)
        Me.Config.ResumeLayout(False)
        Me.Immunity.ResumeLayout(False)
        Me.grbStatus.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        CType(Me.XmtBC96, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBC96AddressSetup.ResumeLayout(False)
        Me.grbMonitor.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
