Partial Public Class DTTR
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grbTimers As System.Windows.Forms.GroupBox
    Friend WithEvents lblCCT4t As System.Windows.Forms.Label
    Friend WithEvents lblCCT3t As System.Windows.Forms.Label
    Friend WithEvents lblCCT2t As System.Windows.Forms.Label
    Friend WithEvents lblCCT1t As System.Windows.Forms.Label
    Friend WithEvents grbStatus As System.Windows.Forms.GroupBox
    Friend WithEvents lblCCT4s As System.Windows.Forms.Label
    Friend WithEvents lblCCT3s As System.Windows.Forms.Label
    Friend WithEvents lblCCT2s As System.Windows.Forms.Label
    Friend WithEvents lblCCT1s As System.Windows.Forms.Label
    Friend WithEvents TimerMode1 As valrevexComboBox
    Friend WithEvents lblTimerMode As valrevexHeader
    Friend WithEvents TimerMode4 As valrevexComboBox
    Friend WithEvents TimerMode3 As valrevexComboBox
    Friend WithEvents TimerMode2 As valrevexComboBox
    Friend WithEvents Timer4 As valrevexComboBox
    Friend WithEvents Timer3 As valrevexComboBox
    Friend WithEvents Timer2 As valrevexComboBox
    Friend WithEvents Timer1 As valrevexComboBox
    Friend WithEvents lblTimer As valrevexHeader
    Friend WithEvents AlertStatus As valrevexCheckBox
    Friend WithEvents TripStatus4 As valrevexLabel
    Friend WithEvents TripStatus3 As valrevexLabel
    Friend WithEvents TripStatus2 As valrevexLabel
    Friend WithEvents TripStatus1 As valrevexLabel
    Friend WithEvents lblTripStatus As valrevexHeader
    Friend WithEvents lblRcvTestStatus As valrevexHeader
    Friend WithEvents XmtTestStatus4 As valrevexLabel
    Friend WithEvents XmtTestStatus3 As valrevexLabel
    Friend WithEvents XmtTestStatus2 As valrevexLabel
    Friend WithEvents XmtTestStatus1 As valrevexLabel
    Friend WithEvents lblXmtTestStatus As valrevexHeader
    Friend WithEvents RcvTestStatus4 As valrevexLabel
    Friend WithEvents RcvTestStatus3 As valrevexLabel
    Friend WithEvents RcvTestStatus2 As valrevexLabel
    Friend WithEvents RcvTestStatus1 As valrevexLabel
    Friend WithEvents FetConfig2 As valrevexCheckBox
    Friend WithEvents FetConfig3 As valrevexCheckBox
    Friend WithEvents FetConfig4 As valrevexCheckBox
    Friend WithEvents FetConfig1 As valrevexCheckBox
    Friend WithEvents DrvMonitorStatus4 As valrevexLabel
    Friend WithEvents DrvMonitorStatus3 As valrevexLabel
    Friend WithEvents DrvMonitorStatus2 As valrevexLabel
    Friend WithEvents DrvMonitorStatus1 As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbBC96AddressSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbOutputAlertMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents lblFetConfigEnabled As valrevexHeader
    Friend WithEvents lblDrvMonStatus As valrevexHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkStatus As valrevexLabel
    Friend WithEvents lblLinkStatus As valrevexHeader
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents ActualRcvdBC96 As valrevexLabel
    Friend WithEvents ExpectedRcvBC96 As valrevexSpinBoxInt
    Friend WithEvents lblActualRcvdBC96 As valrevexHeader
    Friend WithEvents lblExpectedRcvBC96 As valrevexHeader
    Friend WithEvents AIS As valrevexLabel
    Friend WithEvents AckButton As valrevexCheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbTimers = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTimer = New valrevexHeader()
        Me.lblTimerMode = New valrevexHeader()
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
        Me.grbStatus = New System.Windows.Forms.GroupBox()
        Me.AckButton = New valrevexCheckBox()
        Me.XmtTestStatus4 = New valrevexLabel()
        Me.XmtTestStatus3 = New valrevexLabel()
        Me.XmtTestStatus2 = New valrevexLabel()
        Me.XmtTestStatus1 = New valrevexLabel()
        Me.lblXmtTestStatus = New valrevexHeader()
        Me.RcvTestStatus4 = New valrevexLabel()
        Me.RcvTestStatus3 = New valrevexLabel()
        Me.RcvTestStatus2 = New valrevexLabel()
        Me.RcvTestStatus1 = New valrevexLabel()
        Me.TripStatus4 = New valrevexLabel()
        Me.TripStatus3 = New valrevexLabel()
        Me.TripStatus2 = New valrevexLabel()
        Me.TripStatus1 = New valrevexLabel()
        Me.lblRcvTestStatus = New valrevexHeader()
        Me.lblTripStatus = New valrevexHeader()
        Me.lblCCT4s = New System.Windows.Forms.Label()
        Me.lblCCT3s = New System.Windows.Forms.Label()
        Me.lblCCT2s = New System.Windows.Forms.Label()
        Me.lblCCT1s = New System.Windows.Forms.Label()
        Me.DrvMonitorStatus4 = New valrevexLabel()
        Me.DrvMonitorStatus3 = New valrevexLabel()
        Me.DrvMonitorStatus2 = New valrevexLabel()
        Me.DrvMonitorStatus1 = New valrevexLabel()
        Me.FetConfig2 = New valrevexCheckBox()
        Me.FetConfig3 = New valrevexCheckBox()
        Me.FetConfig4 = New valrevexCheckBox()
        Me.FetConfig1 = New valrevexCheckBox()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.Channel = New valrevexComboBox()
        Me.lblChannel = New valrevexHeader()
        Me.grbBC96AddressSetup = New System.Windows.Forms.GroupBox()
        Me.ActualRcvdBC96 = New valrevexLabel()
        Me.ExpectedRcvBC96 = New valrevexSpinBoxInt()
        Me.lblExpectedRcvBC96 = New valrevexHeader()
        Me.AIS = New valrevexLabel()
        Me.lblActualRcvdBC96 = New valrevexHeader()
        Me.grbMonitor = New System.Windows.Forms.GroupBox()
        Me.LinkStatus = New valrevexLabel()
        Me.lblLinkStatus = New valrevexHeader()
        Me.grbOutputAlertMonitor = New System.Windows.Forms.GroupBox()
        Me.lblFetConfigEnabled = New valrevexHeader()
        Me.lblDrvMonStatus = New valrevexHeader()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTimers.SuspendLayout()
        Me.grbStatus.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbBC96AddressSetup.SuspendLayout()
        CType(Me.ExpectedRcvBC96, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMonitor.SuspendLayout()
        Me.grbOutputAlertMonitor.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(16, 392)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(472, 48)
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "DTT-RCV (86442-01)"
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
        Me.grbAddress.Location = New System.Drawing.Point(16, 336)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(248, 52)
        Me.grbAddress.TabIndex = 1
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(196, 21)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, Integer.MinValue})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(44, 21)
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
        Me.Shelf.Location = New System.Drawing.Point(119, 21)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, Integer.MinValue})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(44, 21)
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
        Me.Rack.Location = New System.Drawing.Point(38, 21)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, Integer.MinValue})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(44, 21)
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
        Me.lblSlot.Location = New System.Drawing.Point(170, 21)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(41, 21)
        Me.lblSlot.TabIndex = 6
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(86, 21)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(41, 21)
        Me.lblShelf.TabIndex = 4
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(7, 21)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(41, 21)
        Me.lblRack.TabIndex = 2
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbTimers
        '
        Me.grbTimers.Controls.Add(Me.lblTimer)
        Me.grbTimers.Controls.Add(Me.lblTimerMode)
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
        Me.grbTimers.Controls.Add(Me.Label1)
        Me.grbTimers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTimers.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTimers.Location = New System.Drawing.Point(224, 24)
        Me.grbTimers.Name = "grbTimers"
        Me.grbTimers.Size = New System.Drawing.Size(264, 143)
        Me.grbTimers.TabIndex = 2
        Me.grbTimers.TabStop = False
        Me.grbTimers.Text = " Timers "
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(0, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 2)
        Me.Label1.TabIndex = 15
        '
        'lblTimer
        '
        Me.lblTimer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimer.Location = New System.Drawing.Point(188, 10)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(65, 16)
        Me.lblTimer.TabIndex = 14
        Me.lblTimer.Text = "Interval"
        Me.lblTimer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTimer.valrevexDpName = "Timer1"
        Me.lblTimer.valrevexGrpIndex = 1
        '
        'lblTimerMode
        '
        Me.lblTimerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimerMode.Location = New System.Drawing.Point(56, 10)
        Me.lblTimerMode.Name = "lblTimerMode"
        Me.lblTimerMode.Size = New System.Drawing.Size(128, 16)
        Me.lblTimerMode.TabIndex = 13
        Me.lblTimerMode.Text = "Mode"
        Me.lblTimerMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTimerMode.valrevexDpName = "TimerMode"
        Me.lblTimerMode.valrevexGrpIndex = 1
        '
        'Timer4
        '
        Me.Timer4.BackColor = System.Drawing.SystemColors.Window
        Me.Timer4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Timer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timer4.ForeColor = System.Drawing.Color.Black
        Me.Timer4.FormatToType = valrevexComboBox.FormatType.None
        Me.Timer4.Location = New System.Drawing.Point(185, 89)
        Me.Timer4.MaxDropDownItems = 15
        Me.Timer4.Name = "Timer4"
        Me.Timer4.Size = New System.Drawing.Size(72, 21)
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
        Me.Timer3.Location = New System.Drawing.Point(185, 68)
        Me.Timer3.MaxDropDownItems = 15
        Me.Timer3.Name = "Timer3"
        Me.Timer3.Size = New System.Drawing.Size(72, 21)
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
        Me.Timer2.Location = New System.Drawing.Point(185, 47)
        Me.Timer2.MaxDropDownItems = 15
        Me.Timer2.Name = "Timer2"
        Me.Timer2.Size = New System.Drawing.Size(72, 21)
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
        Me.Timer1.Location = New System.Drawing.Point(185, 26)
        Me.Timer1.MaxDropDownItems = 15
        Me.Timer1.Name = "Timer1"
        Me.Timer1.Size = New System.Drawing.Size(72, 21)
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
        Me.TimerMode4.Location = New System.Drawing.Point(51, 89)
        Me.TimerMode4.MaxDropDownItems = 15
        Me.TimerMode4.Name = "TimerMode4"
        Me.TimerMode4.Size = New System.Drawing.Size(131, 21)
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
        Me.TimerMode3.Location = New System.Drawing.Point(51, 68)
        Me.TimerMode3.MaxDropDownItems = 15
        Me.TimerMode3.Name = "TimerMode3"
        Me.TimerMode3.Size = New System.Drawing.Size(131, 21)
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
        Me.TimerMode2.Location = New System.Drawing.Point(51, 47)
        Me.TimerMode2.MaxDropDownItems = 15
        Me.TimerMode2.Name = "TimerMode2"
        Me.TimerMode2.Size = New System.Drawing.Size(131, 21)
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
        Me.TimerMode1.Location = New System.Drawing.Point(51, 26)
        Me.TimerMode1.MaxDropDownItems = 15
        Me.TimerMode1.Name = "TimerMode1"
        Me.TimerMode1.Size = New System.Drawing.Size(131, 21)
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
        Me.AlertStatus.Location = New System.Drawing.Point(80, 118)
        Me.AlertStatus.Name = "AlertStatus"
        Me.AlertStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AlertStatus.Size = New System.Drawing.Size(144, 21)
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
        Me.lblCCT4t.Location = New System.Drawing.Point(7, 89)
        Me.lblCCT4t.Name = "lblCCT4t"
        Me.lblCCT4t.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT4t.TabIndex = 3
        Me.lblCCT4t.Text = "CCT 4"
        Me.lblCCT4t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT3t
        '
        Me.lblCCT3t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT3t.Location = New System.Drawing.Point(7, 68)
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
        Me.lblCCT1t.Location = New System.Drawing.Point(7, 26)
        Me.lblCCT1t.Name = "lblCCT1t"
        Me.lblCCT1t.Size = New System.Drawing.Size(48, 21)
        Me.lblCCT1t.TabIndex = 0
        Me.lblCCT1t.Text = "CCT 1"
        Me.lblCCT1t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbStatus
        '
        Me.grbStatus.Controls.Add(Me.AckButton)
        Me.grbStatus.Controls.Add(Me.XmtTestStatus4)
        Me.grbStatus.Controls.Add(Me.XmtTestStatus3)
        Me.grbStatus.Controls.Add(Me.XmtTestStatus2)
        Me.grbStatus.Controls.Add(Me.XmtTestStatus1)
        Me.grbStatus.Controls.Add(Me.lblXmtTestStatus)
        Me.grbStatus.Controls.Add(Me.RcvTestStatus4)
        Me.grbStatus.Controls.Add(Me.RcvTestStatus3)
        Me.grbStatus.Controls.Add(Me.RcvTestStatus2)
        Me.grbStatus.Controls.Add(Me.RcvTestStatus1)
        Me.grbStatus.Controls.Add(Me.TripStatus4)
        Me.grbStatus.Controls.Add(Me.TripStatus3)
        Me.grbStatus.Controls.Add(Me.TripStatus2)
        Me.grbStatus.Controls.Add(Me.TripStatus1)
        Me.grbStatus.Controls.Add(Me.lblRcvTestStatus)
        Me.grbStatus.Controls.Add(Me.lblTripStatus)
        Me.grbStatus.Controls.Add(Me.lblCCT4s)
        Me.grbStatus.Controls.Add(Me.lblCCT3s)
        Me.grbStatus.Controls.Add(Me.lblCCT2s)
        Me.grbStatus.Controls.Add(Me.lblCCT1s)
        Me.grbStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatus.Location = New System.Drawing.Point(16, 176)
        Me.grbStatus.Name = "grbStatus"
        Me.grbStatus.Size = New System.Drawing.Size(296, 133)
        Me.grbStatus.TabIndex = 3
        Me.grbStatus.TabStop = False
        Me.grbStatus.Text = " Trip Status "
        '
        'AckButton
        '
        Me.AckButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.AckButton.BackColor = System.Drawing.SystemColors.Control
        Me.AckButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AckButton.ForeColor = System.Drawing.Color.Black
        Me.AckButton.Location = New System.Drawing.Point(96, 16)
        Me.AckButton.Name = "AckButton"
        Me.AckButton.Size = New System.Drawing.Size(35, 21)
        Me.AckButton.TabIndex = 46
        Me.AckButton.Text = "ACK"
        Me.AckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AckButton.valrevexDisableBackColor = True
        Me.AckButton.valrevexDisableText = False
        Me.AckButton.valrevexDpName = "ACKDTTR"
        Me.AckButton.valrevexGrpIndex = 1
        Me.AckButton.Visible = False
        '
        'XmtTestStatus4
        '
        Me.XmtTestStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtTestStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestStatus4.ForeColor = System.Drawing.Color.Black
        Me.XmtTestStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.XmtTestStatus4.Location = New System.Drawing.Point(213, 103)
        Me.XmtTestStatus4.Name = "XmtTestStatus4"
        Me.XmtTestStatus4.Size = New System.Drawing.Size(76, 21)
        Me.XmtTestStatus4.TabIndex = 12
        Me.XmtTestStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtTestStatus4.valrevexDisableBackColor = False
        Me.XmtTestStatus4.valrevexDisableText = False
        Me.XmtTestStatus4.valrevexDpArrayIndex = 3
        Me.XmtTestStatus4.valrevexDpName = "XmtTestStatus"
        Me.XmtTestStatus4.valrevexGrpIndex = 1
        '
        'XmtTestStatus3
        '
        Me.XmtTestStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtTestStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestStatus3.ForeColor = System.Drawing.Color.Black
        Me.XmtTestStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.XmtTestStatus3.Location = New System.Drawing.Point(213, 81)
        Me.XmtTestStatus3.Name = "XmtTestStatus3"
        Me.XmtTestStatus3.Size = New System.Drawing.Size(76, 21)
        Me.XmtTestStatus3.TabIndex = 11
        Me.XmtTestStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtTestStatus3.valrevexDisableBackColor = False
        Me.XmtTestStatus3.valrevexDisableText = False
        Me.XmtTestStatus3.valrevexDpArrayIndex = 2
        Me.XmtTestStatus3.valrevexDpName = "XmtTestStatus"
        Me.XmtTestStatus3.valrevexGrpIndex = 1
        '
        'XmtTestStatus2
        '
        Me.XmtTestStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtTestStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestStatus2.ForeColor = System.Drawing.Color.Black
        Me.XmtTestStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.XmtTestStatus2.Location = New System.Drawing.Point(213, 59)
        Me.XmtTestStatus2.Name = "XmtTestStatus2"
        Me.XmtTestStatus2.Size = New System.Drawing.Size(76, 21)
        Me.XmtTestStatus2.TabIndex = 10
        Me.XmtTestStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtTestStatus2.valrevexDisableBackColor = False
        Me.XmtTestStatus2.valrevexDisableText = False
        Me.XmtTestStatus2.valrevexDpArrayIndex = 1
        Me.XmtTestStatus2.valrevexDpName = "XmtTestStatus"
        Me.XmtTestStatus2.valrevexGrpIndex = 1
        '
        'XmtTestStatus1
        '
        Me.XmtTestStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtTestStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestStatus1.ForeColor = System.Drawing.Color.Black
        Me.XmtTestStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.XmtTestStatus1.Location = New System.Drawing.Point(213, 37)
        Me.XmtTestStatus1.Name = "XmtTestStatus1"
        Me.XmtTestStatus1.Size = New System.Drawing.Size(76, 21)
        Me.XmtTestStatus1.TabIndex = 9
        Me.XmtTestStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtTestStatus1.valrevexDisableBackColor = False
        Me.XmtTestStatus1.valrevexDisableText = False
        Me.XmtTestStatus1.valrevexDpName = "XmtTestStatus"
        Me.XmtTestStatus1.valrevexGrpIndex = 1
        '
        'lblXmtTestStatus
        '
        Me.lblXmtTestStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtTestStatus.Location = New System.Drawing.Point(215, 20)
        Me.lblXmtTestStatus.Name = "lblXmtTestStatus"
        Me.lblXmtTestStatus.Size = New System.Drawing.Size(70, 16)
        Me.lblXmtTestStatus.TabIndex = 26
        Me.lblXmtTestStatus.Text = "XMT Test"
        Me.lblXmtTestStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXmtTestStatus.valrevexDpName = "XmtTestStatus"
        Me.lblXmtTestStatus.valrevexGrpIndex = 1
        '
        'RcvTestStatus4
        '
        Me.RcvTestStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestStatus4.ForeColor = System.Drawing.Color.Black
        Me.RcvTestStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestStatus4.Location = New System.Drawing.Point(134, 103)
        Me.RcvTestStatus4.Name = "RcvTestStatus4"
        Me.RcvTestStatus4.Size = New System.Drawing.Size(76, 21)
        Me.RcvTestStatus4.TabIndex = 8
        Me.RcvTestStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestStatus4.valrevexDisableBackColor = False
        Me.RcvTestStatus4.valrevexDisableText = False
        Me.RcvTestStatus4.valrevexDpArrayIndex = 3
        Me.RcvTestStatus4.valrevexDpName = "RcvTestStatus"
        Me.RcvTestStatus4.valrevexGrpIndex = 1
        '
        'RcvTestStatus3
        '
        Me.RcvTestStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestStatus3.ForeColor = System.Drawing.Color.Black
        Me.RcvTestStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestStatus3.Location = New System.Drawing.Point(134, 81)
        Me.RcvTestStatus3.Name = "RcvTestStatus3"
        Me.RcvTestStatus3.Size = New System.Drawing.Size(76, 21)
        Me.RcvTestStatus3.TabIndex = 7
        Me.RcvTestStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestStatus3.valrevexDisableBackColor = False
        Me.RcvTestStatus3.valrevexDisableText = False
        Me.RcvTestStatus3.valrevexDpArrayIndex = 2
        Me.RcvTestStatus3.valrevexDpName = "RcvTestStatus"
        Me.RcvTestStatus3.valrevexGrpIndex = 1
        '
        'RcvTestStatus2
        '
        Me.RcvTestStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestStatus2.ForeColor = System.Drawing.Color.Black
        Me.RcvTestStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestStatus2.Location = New System.Drawing.Point(134, 59)
        Me.RcvTestStatus2.Name = "RcvTestStatus2"
        Me.RcvTestStatus2.Size = New System.Drawing.Size(76, 21)
        Me.RcvTestStatus2.TabIndex = 6
        Me.RcvTestStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestStatus2.valrevexDisableBackColor = False
        Me.RcvTestStatus2.valrevexDisableText = False
        Me.RcvTestStatus2.valrevexDpArrayIndex = 1
        Me.RcvTestStatus2.valrevexDpName = "RcvTestStatus"
        Me.RcvTestStatus2.valrevexGrpIndex = 1
        '
        'RcvTestStatus1
        '
        Me.RcvTestStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestStatus1.ForeColor = System.Drawing.Color.Black
        Me.RcvTestStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestStatus1.Location = New System.Drawing.Point(134, 37)
        Me.RcvTestStatus1.Name = "RcvTestStatus1"
        Me.RcvTestStatus1.Size = New System.Drawing.Size(76, 21)
        Me.RcvTestStatus1.TabIndex = 5
        Me.RcvTestStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestStatus1.valrevexDisableBackColor = False
        Me.RcvTestStatus1.valrevexDisableText = False
        Me.RcvTestStatus1.valrevexDpName = "RcvTestStatus"
        Me.RcvTestStatus1.valrevexGrpIndex = 1
        '
        'TripStatus4
        '
        Me.TripStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus4.ForeColor = System.Drawing.Color.Black
        Me.TripStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatus4.Location = New System.Drawing.Point(55, 103)
        Me.TripStatus4.Name = "TripStatus4"
        Me.TripStatus4.Size = New System.Drawing.Size(76, 21)
        Me.TripStatus4.TabIndex = 4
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
        Me.TripStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatus3.Location = New System.Drawing.Point(55, 81)
        Me.TripStatus3.Name = "TripStatus3"
        Me.TripStatus3.Size = New System.Drawing.Size(76, 21)
        Me.TripStatus3.TabIndex = 3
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
        Me.TripStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatus2.Location = New System.Drawing.Point(55, 59)
        Me.TripStatus2.Name = "TripStatus2"
        Me.TripStatus2.Size = New System.Drawing.Size(76, 21)
        Me.TripStatus2.TabIndex = 2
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
        Me.TripStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatus1.Location = New System.Drawing.Point(55, 37)
        Me.TripStatus1.Name = "TripStatus1"
        Me.TripStatus1.Size = New System.Drawing.Size(76, 21)
        Me.TripStatus1.TabIndex = 1
        Me.TripStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus1.valrevexDisableBackColor = False
        Me.TripStatus1.valrevexDisableText = False
        Me.TripStatus1.valrevexDpName = "TripStatus"
        Me.TripStatus1.valrevexGrpIndex = 1
        '
        'lblRcvTestStatus
        '
        Me.lblRcvTestStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvTestStatus.Location = New System.Drawing.Point(137, 20)
        Me.lblRcvTestStatus.Name = "lblRcvTestStatus"
        Me.lblRcvTestStatus.Size = New System.Drawing.Size(70, 16)
        Me.lblRcvTestStatus.TabIndex = 16
        Me.lblRcvTestStatus.Text = "RCV Test"
        Me.lblRcvTestStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRcvTestStatus.valrevexDpName = "RcvTestStatus"
        Me.lblRcvTestStatus.valrevexGrpIndex = 1
        '
        'lblTripStatus
        '
        Me.lblTripStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTripStatus.Location = New System.Drawing.Point(56, 21)
        Me.lblTripStatus.Name = "lblTripStatus"
        Me.lblTripStatus.Size = New System.Drawing.Size(32, 16)
        Me.lblTripStatus.TabIndex = 15
        Me.lblTripStatus.Text = "Trip"
        Me.lblTripStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTripStatus.valrevexDpName = "TripStatus"
        Me.lblTripStatus.valrevexGrpIndex = 1
        '
        'lblCCT4s
        '
        Me.lblCCT4s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT4s.Location = New System.Drawing.Point(7, 103)
        Me.lblCCT4s.Name = "lblCCT4s"
        Me.lblCCT4s.Size = New System.Drawing.Size(57, 21)
        Me.lblCCT4s.TabIndex = 7
        Me.lblCCT4s.Text = "CCT 4"
        Me.lblCCT4s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT3s
        '
        Me.lblCCT3s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT3s.Location = New System.Drawing.Point(7, 81)
        Me.lblCCT3s.Name = "lblCCT3s"
        Me.lblCCT3s.Size = New System.Drawing.Size(57, 21)
        Me.lblCCT3s.TabIndex = 6
        Me.lblCCT3s.Text = "CCT 3"
        Me.lblCCT3s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT2s
        '
        Me.lblCCT2s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT2s.Location = New System.Drawing.Point(7, 59)
        Me.lblCCT2s.Name = "lblCCT2s"
        Me.lblCCT2s.Size = New System.Drawing.Size(57, 21)
        Me.lblCCT2s.TabIndex = 5
        Me.lblCCT2s.Text = "CCT 2"
        Me.lblCCT2s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT1s
        '
        Me.lblCCT1s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT1s.Location = New System.Drawing.Point(7, 37)
        Me.lblCCT1s.Name = "lblCCT1s"
        Me.lblCCT1s.Size = New System.Drawing.Size(57, 21)
        Me.lblCCT1s.TabIndex = 4
        Me.lblCCT1s.Text = "CCT 1"
        Me.lblCCT1s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DrvMonitorStatus4
        '
        Me.DrvMonitorStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.DrvMonitorStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrvMonitorStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrvMonitorStatus4.ForeColor = System.Drawing.Color.Black
        Me.DrvMonitorStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.DrvMonitorStatus4.Location = New System.Drawing.Point(79, 103)
        Me.DrvMonitorStatus4.Name = "DrvMonitorStatus4"
        Me.DrvMonitorStatus4.Size = New System.Drawing.Size(81, 21)
        Me.DrvMonitorStatus4.TabIndex = 16
        Me.DrvMonitorStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrvMonitorStatus4.valrevexDisableBackColor = False
        Me.DrvMonitorStatus4.valrevexDisableText = False
        Me.DrvMonitorStatus4.valrevexDpName = "DrvMonStatus4"
        Me.DrvMonitorStatus4.valrevexGrpIndex = 1
        '
        'DrvMonitorStatus3
        '
        Me.DrvMonitorStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.DrvMonitorStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrvMonitorStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrvMonitorStatus3.ForeColor = System.Drawing.Color.Black
        Me.DrvMonitorStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.DrvMonitorStatus3.Location = New System.Drawing.Point(79, 81)
        Me.DrvMonitorStatus3.Name = "DrvMonitorStatus3"
        Me.DrvMonitorStatus3.Size = New System.Drawing.Size(81, 21)
        Me.DrvMonitorStatus3.TabIndex = 15
        Me.DrvMonitorStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrvMonitorStatus3.valrevexDisableBackColor = False
        Me.DrvMonitorStatus3.valrevexDisableText = False
        Me.DrvMonitorStatus3.valrevexDpName = "DrvMonStatus3"
        Me.DrvMonitorStatus3.valrevexGrpIndex = 1
        '
        'DrvMonitorStatus2
        '
        Me.DrvMonitorStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.DrvMonitorStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrvMonitorStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrvMonitorStatus2.ForeColor = System.Drawing.Color.Black
        Me.DrvMonitorStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.DrvMonitorStatus2.Location = New System.Drawing.Point(79, 59)
        Me.DrvMonitorStatus2.Name = "DrvMonitorStatus2"
        Me.DrvMonitorStatus2.Size = New System.Drawing.Size(81, 21)
        Me.DrvMonitorStatus2.TabIndex = 14
        Me.DrvMonitorStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrvMonitorStatus2.valrevexDisableBackColor = False
        Me.DrvMonitorStatus2.valrevexDisableText = False
        Me.DrvMonitorStatus2.valrevexDpName = "DrvMonStatus2"
        Me.DrvMonitorStatus2.valrevexGrpIndex = 1
        '
        'DrvMonitorStatus1
        '
        Me.DrvMonitorStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.DrvMonitorStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrvMonitorStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrvMonitorStatus1.ForeColor = System.Drawing.Color.Black
        Me.DrvMonitorStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.DrvMonitorStatus1.Location = New System.Drawing.Point(79, 37)
        Me.DrvMonitorStatus1.Name = "DrvMonitorStatus1"
        Me.DrvMonitorStatus1.Size = New System.Drawing.Size(81, 21)
        Me.DrvMonitorStatus1.TabIndex = 13
        Me.DrvMonitorStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrvMonitorStatus1.valrevexDisableBackColor = False
        Me.DrvMonitorStatus1.valrevexDisableText = False
        Me.DrvMonitorStatus1.valrevexDpName = "DrvMonStatus1"
        Me.DrvMonitorStatus1.valrevexGrpIndex = 1
        '
        'FetConfig2
        '
        Me.FetConfig2.BackColor = System.Drawing.SystemColors.Window
        Me.FetConfig2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FetConfig2.ForeColor = System.Drawing.Color.Black
        Me.FetConfig2.Location = New System.Drawing.Point(48, 59)
        Me.FetConfig2.Name = "FetConfig2"
        Me.FetConfig2.Size = New System.Drawing.Size(20, 21)
        Me.FetConfig2.TabIndex = 2
        Me.FetConfig2.valrevexDisableBackColor = False
        Me.FetConfig2.valrevexDisableText = False
        Me.FetConfig2.valrevexDpArrayIndex = 1
        Me.FetConfig2.valrevexDpName = "FetConfigEnabled"
        Me.FetConfig2.valrevexGrpIndex = 1
        '
        'FetConfig3
        '
        Me.FetConfig3.BackColor = System.Drawing.SystemColors.Window
        Me.FetConfig3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FetConfig3.ForeColor = System.Drawing.Color.Black
        Me.FetConfig3.Location = New System.Drawing.Point(48, 81)
        Me.FetConfig3.Name = "FetConfig3"
        Me.FetConfig3.Size = New System.Drawing.Size(20, 21)
        Me.FetConfig3.TabIndex = 3
        Me.FetConfig3.valrevexDisableBackColor = False
        Me.FetConfig3.valrevexDisableText = False
        Me.FetConfig3.valrevexDpArrayIndex = 2
        Me.FetConfig3.valrevexDpName = "FetConfigEnabled"
        Me.FetConfig3.valrevexGrpIndex = 1
        '
        'FetConfig4
        '
        Me.FetConfig4.BackColor = System.Drawing.SystemColors.Window
        Me.FetConfig4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FetConfig4.ForeColor = System.Drawing.Color.Black
        Me.FetConfig4.Location = New System.Drawing.Point(48, 103)
        Me.FetConfig4.Name = "FetConfig4"
        Me.FetConfig4.Size = New System.Drawing.Size(20, 21)
        Me.FetConfig4.TabIndex = 4
        Me.FetConfig4.valrevexDisableBackColor = False
        Me.FetConfig4.valrevexDisableText = False
        Me.FetConfig4.valrevexDpArrayIndex = 3
        Me.FetConfig4.valrevexDpName = "FetConfigEnabled"
        Me.FetConfig4.valrevexGrpIndex = 1
        '
        'FetConfig1
        '
        Me.FetConfig1.BackColor = System.Drawing.SystemColors.Window
        Me.FetConfig1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FetConfig1.ForeColor = System.Drawing.Color.Black
        Me.FetConfig1.Location = New System.Drawing.Point(48, 37)
        Me.FetConfig1.Name = "FetConfig1"
        Me.FetConfig1.Size = New System.Drawing.Size(20, 21)
        Me.FetConfig1.TabIndex = 1
        Me.FetConfig1.valrevexDisableBackColor = False
        Me.FetConfig1.valrevexDisableText = False
        Me.FetConfig1.valrevexDpName = "FetConfigEnabled"
        Me.FetConfig1.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(96, 41)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(112, 21)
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
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 41)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(86, 21)
        Me.lblUnitTemperature.TabIndex = 36
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbChannelSetup.Location = New System.Drawing.Point(16, 24)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(200, 58)
        Me.grbChannelSetup.TabIndex = 14
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'Channel
        '
        Me.Channel.BackColor = System.Drawing.SystemColors.Window
        Me.Channel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel.ForeColor = System.Drawing.Color.Black
        Me.Channel.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel.ItemHeight = 13
        Me.Channel.Location = New System.Drawing.Point(120, 24)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(72, 21)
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
        Me.lblChannel.Size = New System.Drawing.Size(124, 21)
        Me.lblChannel.TabIndex = 0
        Me.lblChannel.Text = "Channel"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel.valrevexDpName = "Channel"
        Me.lblChannel.valrevexGrpIndex = 1
        '
        'grbBC96AddressSetup
        '
        Me.grbBC96AddressSetup.Controls.Add(Me.ActualRcvdBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.ExpectedRcvBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblExpectedRcvBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.AIS)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblActualRcvdBC96)
        Me.grbBC96AddressSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBC96AddressSetup.Location = New System.Drawing.Point(16, 93)
        Me.grbBC96AddressSetup.Name = "grbBC96AddressSetup"
        Me.grbBC96AddressSetup.Size = New System.Drawing.Size(200, 74)
        Me.grbBC96AddressSetup.TabIndex = 15
        Me.grbBC96AddressSetup.TabStop = False
        Me.grbBC96AddressSetup.Text = " BC96 Address"
        '
        'ActualRcvdBC96
        '
        Me.ActualRcvdBC96.BackColor = System.Drawing.SystemColors.Control
        Me.ActualRcvdBC96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ActualRcvdBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualRcvdBC96.ForeColor = System.Drawing.Color.Black
        Me.ActualRcvdBC96.FormatToType = valrevexLabel.FormatType.None
        Me.ActualRcvdBC96.Location = New System.Drawing.Point(120, 43)
        Me.ActualRcvdBC96.Name = "ActualRcvdBC96"
        Me.ActualRcvdBC96.Size = New System.Drawing.Size(72, 21)
        Me.ActualRcvdBC96.TabIndex = 6
        Me.ActualRcvdBC96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActualRcvdBC96.valrevexDisableBackColor = False
        Me.ActualRcvdBC96.valrevexDisableText = False
        Me.ActualRcvdBC96.valrevexDpName = "ActualRcvdBC96"
        Me.ActualRcvdBC96.valrevexGrpIndex = 1
        '
        'ExpectedRcvBC96
        '
        Me.ExpectedRcvBC96.BackColor = System.Drawing.SystemColors.Window
        Me.ExpectedRcvBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpectedRcvBC96.ForeColor = System.Drawing.Color.Black
        Me.ExpectedRcvBC96.Location = New System.Drawing.Point(120, 21)
        Me.ExpectedRcvBC96.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ExpectedRcvBC96.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, Integer.MinValue})
        Me.ExpectedRcvBC96.Name = "ExpectedRcvBC96"
        Me.ExpectedRcvBC96.Size = New System.Drawing.Size(72, 21)
        Me.ExpectedRcvBC96.TabIndex = 5
        Me.ExpectedRcvBC96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExpectedRcvBC96.valrevexDpMax = 4095
        Me.ExpectedRcvBC96.valrevexDpMin = 1
        Me.ExpectedRcvBC96.valrevexDpName = "ExpectedRcvBC96"
        Me.ExpectedRcvBC96.valrevexGrpIndex = 1
        '
        'lblExpectedRcvBC96
        '
        Me.lblExpectedRcvBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpectedRcvBC96.Location = New System.Drawing.Point(7, 21)
        Me.lblExpectedRcvBC96.Name = "lblExpectedRcvBC96"
        Me.lblExpectedRcvBC96.Size = New System.Drawing.Size(124, 21)
        Me.lblExpectedRcvBC96.TabIndex = 8
        Me.lblExpectedRcvBC96.Text = "Expected Address"
        Me.lblExpectedRcvBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpectedRcvBC96.valrevexDpName = "ExpectedRcvBC96"
        Me.lblExpectedRcvBC96.valrevexGrpIndex = 1
        '
        'AIS
        '
        Me.AIS.BackColor = System.Drawing.SystemColors.Control
        Me.AIS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AIS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AIS.ForeColor = System.Drawing.Color.Black
        Me.AIS.FormatToType = valrevexLabel.FormatType.None
        Me.AIS.Location = New System.Drawing.Point(120, 43)
        Me.AIS.Name = "AIS"
        Me.AIS.Size = New System.Drawing.Size(72, 21)
        Me.AIS.TabIndex = 11
        Me.AIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AIS.valrevexDisableBackColor = False
        Me.AIS.valrevexDisableText = False
        Me.AIS.valrevexDpName = "AIS"
        Me.AIS.valrevexGrpIndex = 1
        Me.AIS.Visible = False
        '
        'lblActualRcvdBC96
        '
        Me.lblActualRcvdBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActualRcvdBC96.Location = New System.Drawing.Point(7, 43)
        Me.lblActualRcvdBC96.Name = "lblActualRcvdBC96"
        Me.lblActualRcvdBC96.Size = New System.Drawing.Size(124, 21)
        Me.lblActualRcvdBC96.TabIndex = 10
        Me.lblActualRcvdBC96.Text = "Received Address"
        Me.lblActualRcvdBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblActualRcvdBC96.valrevexDpName = "ActualRcvdBC96"
        Me.lblActualRcvdBC96.valrevexGrpIndex = 1
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.LinkStatus)
        Me.grbMonitor.Controls.Add(Me.lblLinkStatus)
        Me.grbMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMonitor.Location = New System.Drawing.Point(272, 320)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(216, 68)
        Me.grbMonitor.TabIndex = 38
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = " Unit Monitor"
        '
        'LinkStatus
        '
        Me.LinkStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LinkStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkStatus.ForeColor = System.Drawing.Color.Black
        Me.LinkStatus.FormatToType = valrevexLabel.FormatType.None
        Me.LinkStatus.Location = New System.Drawing.Point(96, 18)
        Me.LinkStatus.Name = "LinkStatus"
        Me.LinkStatus.Size = New System.Drawing.Size(112, 21)
        Me.LinkStatus.TabIndex = 39
        Me.LinkStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkStatus.valrevexDisableBackColor = False
        Me.LinkStatus.valrevexDisableText = False
        Me.LinkStatus.valrevexDpName = "UnitStatus"
        Me.LinkStatus.valrevexGrpIndex = 1
        '
        'lblLinkStatus
        '
        Me.lblLinkStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinkStatus.Location = New System.Drawing.Point(7, 18)
        Me.lblLinkStatus.Name = "lblLinkStatus"
        Me.lblLinkStatus.Size = New System.Drawing.Size(86, 21)
        Me.lblLinkStatus.TabIndex = 38
        Me.lblLinkStatus.Text = "Unit Status"
        Me.lblLinkStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLinkStatus.valrevexDpName = "UnitStatus"
        Me.lblLinkStatus.valrevexGrpIndex = 1
        '
        'grbOutputAlertMonitor
        '
        Me.grbOutputAlertMonitor.Controls.Add(Me.DrvMonitorStatus4)
        Me.grbOutputAlertMonitor.Controls.Add(Me.DrvMonitorStatus2)
        Me.grbOutputAlertMonitor.Controls.Add(Me.DrvMonitorStatus3)
        Me.grbOutputAlertMonitor.Controls.Add(Me.DrvMonitorStatus1)
        Me.grbOutputAlertMonitor.Controls.Add(Me.FetConfig4)
        Me.grbOutputAlertMonitor.Controls.Add(Me.FetConfig1)
        Me.grbOutputAlertMonitor.Controls.Add(Me.FetConfig2)
        Me.grbOutputAlertMonitor.Controls.Add(Me.FetConfig3)
        Me.grbOutputAlertMonitor.Controls.Add(Me.lblFetConfigEnabled)
        Me.grbOutputAlertMonitor.Controls.Add(Me.lblDrvMonStatus)
        Me.grbOutputAlertMonitor.Controls.Add(Me.Label2)
        Me.grbOutputAlertMonitor.Controls.Add(Me.Label3)
        Me.grbOutputAlertMonitor.Controls.Add(Me.Label4)
        Me.grbOutputAlertMonitor.Controls.Add(Me.Label5)
        Me.grbOutputAlertMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOutputAlertMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbOutputAlertMonitor.Location = New System.Drawing.Point(320, 176)
        Me.grbOutputAlertMonitor.Name = "grbOutputAlertMonitor"
        Me.grbOutputAlertMonitor.Size = New System.Drawing.Size(168, 133)
        Me.grbOutputAlertMonitor.TabIndex = 39
        Me.grbOutputAlertMonitor.TabStop = False
        Me.grbOutputAlertMonitor.Text = " Output Loop Monitor"
        '
        'lblFetConfigEnabled
        '
        Me.lblFetConfigEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFetConfigEnabled.Location = New System.Drawing.Point(5, 21)
        Me.lblFetConfigEnabled.Name = "lblFetConfigEnabled"
        Me.lblFetConfigEnabled.Size = New System.Drawing.Size(83, 16)
        Me.lblFetConfigEnabled.TabIndex = 32
        Me.lblFetConfigEnabled.Text = "Enable Alarm"
        Me.lblFetConfigEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFetConfigEnabled.valrevexDpName = "FetConfigEnabled"
        Me.lblFetConfigEnabled.valrevexGrpIndex = 1
        '
        'lblDrvMonStatus
        '
        Me.lblDrvMonStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrvMonStatus.Location = New System.Drawing.Point(75, 21)
        Me.lblDrvMonStatus.Name = "lblDrvMonStatus"
        Me.lblDrvMonStatus.Size = New System.Drawing.Size(87, 16)
        Me.lblDrvMonStatus.TabIndex = 33
        Me.lblDrvMonStatus.Text = "Status"
        Me.lblDrvMonStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDrvMonStatus.valrevexDpName = "DrvMonStatus1"
        Me.lblDrvMonStatus.valrevexGrpIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 21)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "CCT 4"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 21)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "CCT 3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 21)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "CCT 2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 21)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "CCT 1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTTR
        '
        Me.Controls.Add(Me.grbOutputAlertMonitor)
        Me.Controls.Add(Me.grbMonitor)
        Me.Controls.Add(Me.grbBC96AddressSetup)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbStatus)
        Me.Controls.Add(Me.grbTimers)
        Me.Controls.Add(Me.grbAddress)
        Me.Name = "DTTR"
        Me.Size = New System.Drawing.Size(500, 448)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.grbTimers, 0)
        Me.Controls.SetChildIndex(Me.grbStatus, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.grbBC96AddressSetup, 0)
        Me.Controls.SetChildIndex(Me.grbMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbOutputAlertMonitor, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTimers.ResumeLayout(False)
        Me.grbStatus.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbBC96AddressSetup.ResumeLayout(False)
        CType(Me.ExpectedRcvBC96, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMonitor.ResumeLayout(False)
        Me.grbOutputAlertMonitor.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
