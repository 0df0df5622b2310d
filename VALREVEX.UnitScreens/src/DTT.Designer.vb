Partial Class DTT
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
        Me.lblInterval = New valrevexHeader()
        Me.lblExtensionMode = New valrevexHeader()
        Me.IntervalR2 = New valrevexComboBox()
        Me.IntervalT2 = New valrevexComboBox()
        Me.IntervalR1 = New valrevexComboBox()
        Me.IntervalT1 = New valrevexComboBox()
        Me.ExtensionModeR2 = New valrevexComboBox()
        Me.ExtensionModeT2 = New valrevexComboBox()
        Me.ExtensionModeR1 = New valrevexComboBox()
        Me.ExtensionModeT1 = New valrevexComboBox()
        Me.grbTripCircuitMonitor = New System.Windows.Forms.GroupBox()
        Me.lblTripCircuitMonitorArrowR2 = New System.Windows.Forms.Label()
        Me.lblTripCircuitMonitorArrowR1 = New System.Windows.Forms.Label()
        Me.lblFarEnd = New System.Windows.Forms.Label()
        Me.lblNearEnd = New System.Windows.Forms.Label()
        Me.AckButton = New valrevexCheckBox()
        Me.TripTestRxFarEndR2 = New valrevexLabel()
        Me.TripTestRxFarEndR1 = New valrevexLabel()
        Me.lblTripTestRxFarEnd = New valrevexHeader()
        Me.TripTestRxNearEndR2 = New valrevexLabel()
        Me.TripTestTxNearEndT2 = New valrevexLabel()
        Me.TripTestRxNearEndR1 = New valrevexLabel()
        Me.TripTestTxNearEndT1 = New valrevexLabel()
        Me.TripStatusR2 = New valrevexLabel()
        Me.TripStatusT2 = New valrevexLabel()
        Me.TripStatusR1 = New valrevexLabel()
        Me.TripStatusT1 = New valrevexLabel()
        Me.lblRcvTestStatus = New valrevexHeader()
        Me.lblTripStatus = New valrevexHeader()
        Me.lblCCT4s = New System.Windows.Forms.Label()
        Me.lblCCT3s = New System.Windows.Forms.Label()
        Me.lblCCT2s = New System.Windows.Forms.Label()
        Me.lblCCT1s = New System.Windows.Forms.Label()
        Me.TripCircuitEnabledR1 = New valrevexCheckBox()
        Me.TripCircuitEnabledT2 = New valrevexCheckBox()
        Me.TripCircuitEnabledR2 = New valrevexCheckBox()
        Me.TripCircuitEnabledT1 = New valrevexCheckBox()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.Channel = New valrevexComboBox()
        Me.lblChannel = New valrevexHeader()
        Me.grbBC96AddressSetup = New System.Windows.Forms.GroupBox()
        Me.RcvAddress = New valrevexLabel()
        Me.XmtAddress = New valrevexSpinBoxInt()
        Me.lblXmtAddress = New valrevexHeader()
        Me.ExpAddress = New valrevexSpinBoxInt()
        Me.lblExpAddress = New valrevexHeader()
        Me.lblRcvAddress = New valrevexHeader()
        Me.AIS = New valrevexLabel()
        Me.grbMonitor = New System.Windows.Forms.GroupBox()
        Me.LinkStatus = New valrevexLabel()
        Me.lblLinkStatus = New valrevexHeader()
        Me.PaddleboardType = New valrevexLabel()
        Me.lblPaddleboardType = New valrevexHeader()
        Me.grbTripCircuitSetup = New System.Windows.Forms.GroupBox()
        Me.lblTripAlertEnabled = New valrevexHeader()
        Me.lblEnable = New valrevexHeader()
        Me.lblImmunity = New valrevexHeader()
        Me.ImmunityT2 = New valrevexComboBox()
        Me.ImmunityT1 = New valrevexComboBox()
        Me.TripAlertEnabledR2 = New valrevexCheckBox()
        Me.TripAlertEnabledT1 = New valrevexCheckBox()
        Me.TripAlertEnabledR1 = New valrevexCheckBox()
        Me.TripAlertEnabledT2 = New valrevexCheckBox()
        Me.lblR2 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblR1 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.tabMain = New System.Windows.Forms.TabPage()
        Me.tabFirmware = New System.Windows.Forms.TabPage()
        Me.grbFirmware = New System.Windows.Forms.GroupBox()
        Me.grbPackage2 = New System.Windows.Forms.GroupBox()
        Me.BootPackage2 = New valrevexCheckBox()
        Me.Reboot2 = New valrevexCheckBox()
        Me.Package2Status = New valrevexLabel()
        Me.lblPackage2Status = New valrevexHeader()
        Me.Package2Version = New valrevexLabel()
        Me.lblPackage2Version = New valrevexHeader()
        Me.grbPackage1 = New System.Windows.Forms.GroupBox()
        Me.BootPackage1 = New valrevexCheckBox()
        Me.Reboot1 = New valrevexCheckBox()
        Me.Package1Status = New valrevexLabel()
        Me.lblPackage1Status = New valrevexHeader()
        Me.Package1Version = New valrevexLabel()
        Me.lblPackage1Version = New valrevexHeader()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTripCircuitMonitor.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbBC96AddressSetup.SuspendLayout()
        CType(Me.XmtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMonitor.SuspendLayout()
        Me.grbTripCircuitSetup.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.tabFirmware.SuspendLayout()
        Me.grbFirmware.SuspendLayout()
        Me.grbPackage2.SuspendLayout()
        Me.grbPackage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(453, 24)
        Me.lblUnitName.Text = "DTT-RCV (86442-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 526)
        Me.lblHelp.Size = New System.Drawing.Size(453, 54)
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
        Me.grbAddress.Location = New System.Drawing.Point(6, 376)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(144, 90)
        Me.grbAddress.TabIndex = 1
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(88, 61)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(50, 21)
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
        Me.Shelf.Location = New System.Drawing.Point(88, 39)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(50, 21)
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
        Me.Rack.Location = New System.Drawing.Point(88, 17)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(50, 21)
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
        Me.lblSlot.Location = New System.Drawing.Point(7, 61)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(86, 21)
        Me.lblSlot.TabIndex = 6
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
        Me.lblShelf.Size = New System.Drawing.Size(86, 21)
        Me.lblShelf.TabIndex = 4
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
        Me.lblRack.Size = New System.Drawing.Size(86, 21)
        Me.lblRack.TabIndex = 2
        Me.lblRack.Text = "Rack Number"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'lblInterval
        '
        Me.lblInterval.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterval.Location = New System.Drawing.Point(288, 15)
        Me.lblInterval.Name = "lblInterval"
        Me.lblInterval.Size = New System.Drawing.Size(65, 18)
        Me.lblInterval.TabIndex = 14
        Me.lblInterval.Text = "Interval"
        Me.lblInterval.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInterval.valrevexDpName = "Interval"
        Me.lblInterval.valrevexGrpIndex = 1
        '
        'lblExtensionMode
        '
        Me.lblExtensionMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtensionMode.Location = New System.Drawing.Point(151, 15)
        Me.lblExtensionMode.Name = "lblExtensionMode"
        Me.lblExtensionMode.Size = New System.Drawing.Size(128, 18)
        Me.lblExtensionMode.TabIndex = 13
        Me.lblExtensionMode.Text = "Extension Mode"
        Me.lblExtensionMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblExtensionMode.valrevexDpName = "ExtensionMode"
        Me.lblExtensionMode.valrevexGrpIndex = 1
        '
        'IntervalR2
        '
        Me.IntervalR2.BackColor = System.Drawing.SystemColors.Control
        Me.IntervalR2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.IntervalR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalR2.ForeColor = System.Drawing.Color.Black
        Me.IntervalR2.FormatToType = valrevexComboBox.FormatType.None
        Me.IntervalR2.Location = New System.Drawing.Point(285, 106)
        Me.IntervalR2.MaxDropDownItems = 15
        Me.IntervalR2.Name = "IntervalR2"
        Me.IntervalR2.Size = New System.Drawing.Size(72, 21)
        Me.IntervalR2.TabIndex = 8
        Me.IntervalR2.Text = "-"
        Me.IntervalR2.ValuesToDiscard = Nothing
        Me.IntervalR2.ValuesToKeep = Nothing
        Me.IntervalR2.valrevexDisableText = True
        Me.IntervalR2.valrevexDpAdditionalValue = Nothing
        Me.IntervalR2.valrevexDpMax = 0
        Me.IntervalR2.valrevexDpMin = 0
        Me.IntervalR2.valrevexDpName = "IntervalR2"
        Me.IntervalR2.valrevexGrpIndex = 1
        '
        'IntervalT2
        '
        Me.IntervalT2.BackColor = System.Drawing.SystemColors.Control
        Me.IntervalT2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.IntervalT2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalT2.ForeColor = System.Drawing.Color.Black
        Me.IntervalT2.FormatToType = valrevexComboBox.FormatType.None
        Me.IntervalT2.Location = New System.Drawing.Point(285, 83)
        Me.IntervalT2.MaxDropDownItems = 15
        Me.IntervalT2.Name = "IntervalT2"
        Me.IntervalT2.Size = New System.Drawing.Size(72, 21)
        Me.IntervalT2.TabIndex = 6
        Me.IntervalT2.Text = "-"
        Me.IntervalT2.ValuesToDiscard = Nothing
        Me.IntervalT2.ValuesToKeep = Nothing
        Me.IntervalT2.valrevexDisableText = True
        Me.IntervalT2.valrevexDpAdditionalValue = Nothing
        Me.IntervalT2.valrevexDpMax = 0
        Me.IntervalT2.valrevexDpMin = 0
        Me.IntervalT2.valrevexDpName = "IntervalT2"
        Me.IntervalT2.valrevexGrpIndex = 1
        '
        'IntervalR1
        '
        Me.IntervalR1.BackColor = System.Drawing.SystemColors.Control
        Me.IntervalR1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.IntervalR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalR1.ForeColor = System.Drawing.Color.Black
        Me.IntervalR1.FormatToType = valrevexComboBox.FormatType.None
        Me.IntervalR1.Location = New System.Drawing.Point(285, 60)
        Me.IntervalR1.MaxDropDownItems = 15
        Me.IntervalR1.Name = "IntervalR1"
        Me.IntervalR1.Size = New System.Drawing.Size(72, 21)
        Me.IntervalR1.TabIndex = 4
        Me.IntervalR1.Text = "-"
        Me.IntervalR1.ValuesToDiscard = Nothing
        Me.IntervalR1.ValuesToKeep = Nothing
        Me.IntervalR1.valrevexDisableText = True
        Me.IntervalR1.valrevexDpAdditionalValue = Nothing
        Me.IntervalR1.valrevexDpMax = 0
        Me.IntervalR1.valrevexDpMin = 0
        Me.IntervalR1.valrevexDpName = "IntervalR1"
        Me.IntervalR1.valrevexGrpIndex = 1
        '
        'IntervalT1
        '
        Me.IntervalT1.BackColor = System.Drawing.SystemColors.Control
        Me.IntervalT1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.IntervalT1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalT1.ForeColor = System.Drawing.Color.Black
        Me.IntervalT1.FormatToType = valrevexComboBox.FormatType.None
        Me.IntervalT1.Location = New System.Drawing.Point(285, 37)
        Me.IntervalT1.MaxDropDownItems = 15
        Me.IntervalT1.Name = "IntervalT1"
        Me.IntervalT1.Size = New System.Drawing.Size(72, 21)
        Me.IntervalT1.TabIndex = 2
        Me.IntervalT1.Text = "-"
        Me.IntervalT1.ValuesToDiscard = Nothing
        Me.IntervalT1.ValuesToKeep = Nothing
        Me.IntervalT1.valrevexDisableText = True
        Me.IntervalT1.valrevexDpAdditionalValue = Nothing
        Me.IntervalT1.valrevexDpMax = 0
        Me.IntervalT1.valrevexDpMin = 0
        Me.IntervalT1.valrevexDpName = "IntervalT1"
        Me.IntervalT1.valrevexGrpIndex = 1
        '
        'ExtensionModeR2
        '
        Me.ExtensionModeR2.BackColor = System.Drawing.SystemColors.Control
        Me.ExtensionModeR2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ExtensionModeR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionModeR2.ForeColor = System.Drawing.Color.Black
        Me.ExtensionModeR2.FormatToType = valrevexComboBox.FormatType.None
        Me.ExtensionModeR2.Location = New System.Drawing.Point(146, 106)
        Me.ExtensionModeR2.MaxDropDownItems = 15
        Me.ExtensionModeR2.Name = "ExtensionModeR2"
        Me.ExtensionModeR2.Size = New System.Drawing.Size(131, 21)
        Me.ExtensionModeR2.TabIndex = 7
        Me.ExtensionModeR2.Text = "-"
        Me.ExtensionModeR2.ValuesToDiscard = Nothing
        Me.ExtensionModeR2.ValuesToKeep = Nothing
        Me.ExtensionModeR2.valrevexDisableText = True
        Me.ExtensionModeR2.valrevexDpAdditionalValue = Nothing
        Me.ExtensionModeR2.valrevexDpArrayIndex = 1
        Me.ExtensionModeR2.valrevexDpMax = 0
        Me.ExtensionModeR2.valrevexDpMin = 0
        Me.ExtensionModeR2.valrevexDpName = "ExtensionMode"
        Me.ExtensionModeR2.valrevexGrpIndex = 1
        '
        'ExtensionModeT2
        '
        Me.ExtensionModeT2.BackColor = System.Drawing.SystemColors.Control
        Me.ExtensionModeT2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ExtensionModeT2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionModeT2.ForeColor = System.Drawing.Color.Black
        Me.ExtensionModeT2.FormatToType = valrevexComboBox.FormatType.None
        Me.ExtensionModeT2.Location = New System.Drawing.Point(146, 83)
        Me.ExtensionModeT2.MaxDropDownItems = 15
        Me.ExtensionModeT2.Name = "ExtensionModeT2"
        Me.ExtensionModeT2.Size = New System.Drawing.Size(131, 21)
        Me.ExtensionModeT2.TabIndex = 5
        Me.ExtensionModeT2.Text = "-"
        Me.ExtensionModeT2.ValuesToDiscard = Nothing
        Me.ExtensionModeT2.ValuesToKeep = Nothing
        Me.ExtensionModeT2.valrevexDisableText = True
        Me.ExtensionModeT2.valrevexDpAdditionalValue = Nothing
        Me.ExtensionModeT2.valrevexDpArrayIndex = 3
        Me.ExtensionModeT2.valrevexDpMax = 0
        Me.ExtensionModeT2.valrevexDpMin = 0
        Me.ExtensionModeT2.valrevexDpName = "ExtensionMode"
        Me.ExtensionModeT2.valrevexGrpIndex = 1
        '
        'ExtensionModeR1
        '
        Me.ExtensionModeR1.BackColor = System.Drawing.SystemColors.Control
        Me.ExtensionModeR1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ExtensionModeR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionModeR1.ForeColor = System.Drawing.Color.Black
        Me.ExtensionModeR1.FormatToType = valrevexComboBox.FormatType.None
        Me.ExtensionModeR1.Location = New System.Drawing.Point(146, 60)
        Me.ExtensionModeR1.MaxDropDownItems = 15
        Me.ExtensionModeR1.Name = "ExtensionModeR1"
        Me.ExtensionModeR1.Size = New System.Drawing.Size(131, 21)
        Me.ExtensionModeR1.TabIndex = 3
        Me.ExtensionModeR1.Text = "-"
        Me.ExtensionModeR1.ValuesToDiscard = Nothing
        Me.ExtensionModeR1.ValuesToKeep = Nothing
        Me.ExtensionModeR1.valrevexDisableText = True
        Me.ExtensionModeR1.valrevexDpAdditionalValue = Nothing
        Me.ExtensionModeR1.valrevexDpMax = 0
        Me.ExtensionModeR1.valrevexDpMin = 0
        Me.ExtensionModeR1.valrevexDpName = "ExtensionMode"
        Me.ExtensionModeR1.valrevexGrpIndex = 1
        '
        'ExtensionModeT1
        '
        Me.ExtensionModeT1.BackColor = System.Drawing.SystemColors.Control
        Me.ExtensionModeT1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ExtensionModeT1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionModeT1.ForeColor = System.Drawing.Color.Black
        Me.ExtensionModeT1.FormatToType = valrevexComboBox.FormatType.None
        Me.ExtensionModeT1.Location = New System.Drawing.Point(146, 37)
        Me.ExtensionModeT1.MaxDropDownItems = 15
        Me.ExtensionModeT1.Name = "ExtensionModeT1"
        Me.ExtensionModeT1.Size = New System.Drawing.Size(131, 21)
        Me.ExtensionModeT1.TabIndex = 1
        Me.ExtensionModeT1.Text = "-"
        Me.ExtensionModeT1.ValuesToDiscard = Nothing
        Me.ExtensionModeT1.ValuesToKeep = Nothing
        Me.ExtensionModeT1.valrevexDisableText = True
        Me.ExtensionModeT1.valrevexDpAdditionalValue = Nothing
        Me.ExtensionModeT1.valrevexDpArrayIndex = 2
        Me.ExtensionModeT1.valrevexDpMax = 0
        Me.ExtensionModeT1.valrevexDpMin = 0
        Me.ExtensionModeT1.valrevexDpName = "ExtensionMode"
        Me.ExtensionModeT1.valrevexGrpIndex = 1
        '
        'grbTripCircuitMonitor
        '
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblTripCircuitMonitorArrowR2)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblTripCircuitMonitorArrowR1)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblFarEnd)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblNearEnd)
        Me.grbTripCircuitMonitor.Controls.Add(Me.AckButton)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripTestRxFarEndR2)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripTestRxFarEndR1)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblTripTestRxFarEnd)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripTestRxNearEndR2)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripTestTxNearEndT2)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripTestRxNearEndR1)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripTestTxNearEndT1)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripStatusR2)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripStatusT2)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripStatusR1)
        Me.grbTripCircuitMonitor.Controls.Add(Me.TripStatusT1)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblRcvTestStatus)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblTripStatus)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblCCT4s)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblCCT3s)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblCCT2s)
        Me.grbTripCircuitMonitor.Controls.Add(Me.lblCCT1s)
        Me.grbTripCircuitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTripCircuitMonitor.Location = New System.Drawing.Point(6, 228)
        Me.grbTripCircuitMonitor.Name = "grbTripCircuitMonitor"
        Me.grbTripCircuitMonitor.Size = New System.Drawing.Size(426, 142)
        Me.grbTripCircuitMonitor.TabIndex = 3
        Me.grbTripCircuitMonitor.TabStop = False
        Me.grbTripCircuitMonitor.Text = " Trip Circuit Monitor"
        '
        'lblTripCircuitMonitorArrowR2
        '
        Me.lblTripCircuitMonitorArrowR2.Enabled = False
        Me.lblTripCircuitMonitorArrowR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTripCircuitMonitorArrowR2.Location = New System.Drawing.Point(225, 116)
        Me.lblTripCircuitMonitorArrowR2.Name = "lblTripCircuitMonitorArrowR2"
        Me.lblTripCircuitMonitorArrowR2.Size = New System.Drawing.Size(96, 21)
        Me.lblTripCircuitMonitorArrowR2.TabIndex = 78
        Me.lblTripCircuitMonitorArrowR2.Text = "<----------------"
        Me.lblTripCircuitMonitorArrowR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTripCircuitMonitorArrowR1
        '
        Me.lblTripCircuitMonitorArrowR1.Enabled = False
        Me.lblTripCircuitMonitorArrowR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTripCircuitMonitorArrowR1.Location = New System.Drawing.Point(225, 72)
        Me.lblTripCircuitMonitorArrowR1.Name = "lblTripCircuitMonitorArrowR1"
        Me.lblTripCircuitMonitorArrowR1.Size = New System.Drawing.Size(96, 21)
        Me.lblTripCircuitMonitorArrowR1.TabIndex = 78
        Me.lblTripCircuitMonitorArrowR1.Text = "<----------------"
        Me.lblTripCircuitMonitorArrowR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFarEnd
        '
        Me.lblFarEnd.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarEnd.Location = New System.Drawing.Point(324, 13)
        Me.lblFarEnd.Name = "lblFarEnd"
        Me.lblFarEnd.Size = New System.Drawing.Size(89, 16)
        Me.lblFarEnd.TabIndex = 4
        Me.lblFarEnd.Text = "Far End"
        Me.lblFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNearEnd
        '
        Me.lblNearEnd.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNearEnd.Location = New System.Drawing.Point(89, 13)
        Me.lblNearEnd.Name = "lblNearEnd"
        Me.lblNearEnd.Size = New System.Drawing.Size(89, 16)
        Me.lblNearEnd.TabIndex = 4
        Me.lblNearEnd.Text = "Near End"
        Me.lblNearEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AckButton
        '
        Me.AckButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.AckButton.BackColor = System.Drawing.SystemColors.Control
        Me.AckButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AckButton.ForeColor = System.Drawing.Color.Black
        Me.AckButton.Location = New System.Drawing.Point(10, 28)
        Me.AckButton.Name = "AckButton"
        Me.AckButton.Size = New System.Drawing.Size(35, 21)
        Me.AckButton.TabIndex = 46
        Me.AckButton.Text = "ACK"
        Me.AckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AckButton.UseVisualStyleBackColor = False
        Me.AckButton.valrevexAllowCheckedWhenDisabled = False
        Me.AckButton.valrevexDisableBackColor = True
        Me.AckButton.valrevexDisableText = False
        Me.AckButton.valrevexDpName = "ACKDTT"
        Me.AckButton.valrevexGrpIndex = 1
        Me.AckButton.Visible = False
        '
        'TripTestRxFarEndR2
        '
        Me.TripTestRxFarEndR2.BackColor = System.Drawing.SystemColors.Control
        Me.TripTestRxFarEndR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripTestRxFarEndR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripTestRxFarEndR2.ForeColor = System.Drawing.Color.Black
        Me.TripTestRxFarEndR2.FormatToType = valrevexLabel.FormatType.None
        Me.TripTestRxFarEndR2.Location = New System.Drawing.Point(331, 116)
        Me.TripTestRxFarEndR2.Name = "TripTestRxFarEndR2"
        Me.TripTestRxFarEndR2.Size = New System.Drawing.Size(84, 21)
        Me.TripTestRxFarEndR2.TabIndex = 12
        Me.TripTestRxFarEndR2.Text = "-"
        Me.TripTestRxFarEndR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripTestRxFarEndR2.valrevexDisableBackColor = False
        Me.TripTestRxFarEndR2.valrevexDisableText = True
        Me.TripTestRxFarEndR2.valrevexDpArrayIndex = 1
        Me.TripTestRxFarEndR2.valrevexDpName = "TripTestRxFarEnd"
        Me.TripTestRxFarEndR2.valrevexGrpIndex = 1
        '
        'TripTestRxFarEndR1
        '
        Me.TripTestRxFarEndR1.BackColor = System.Drawing.SystemColors.Control
        Me.TripTestRxFarEndR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripTestRxFarEndR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripTestRxFarEndR1.ForeColor = System.Drawing.Color.Black
        Me.TripTestRxFarEndR1.FormatToType = valrevexLabel.FormatType.None
        Me.TripTestRxFarEndR1.Location = New System.Drawing.Point(331, 72)
        Me.TripTestRxFarEndR1.Name = "TripTestRxFarEndR1"
        Me.TripTestRxFarEndR1.Size = New System.Drawing.Size(84, 21)
        Me.TripTestRxFarEndR1.TabIndex = 10
        Me.TripTestRxFarEndR1.Text = "-"
        Me.TripTestRxFarEndR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripTestRxFarEndR1.valrevexDisableBackColor = False
        Me.TripTestRxFarEndR1.valrevexDisableText = True
        Me.TripTestRxFarEndR1.valrevexDpName = "TripTestRxFarEnd"
        Me.TripTestRxFarEndR1.valrevexGrpIndex = 1
        '
        'lblTripTestRxFarEnd
        '
        Me.lblTripTestRxFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTripTestRxFarEnd.Location = New System.Drawing.Point(328, 28)
        Me.lblTripTestRxFarEnd.Name = "lblTripTestRxFarEnd"
        Me.lblTripTestRxFarEnd.Size = New System.Drawing.Size(84, 18)
        Me.lblTripTestRxFarEnd.TabIndex = 26
        Me.lblTripTestRxFarEnd.Text = "Test"
        Me.lblTripTestRxFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTripTestRxFarEnd.valrevexDpName = "TripTestRxFarEnd"
        Me.lblTripTestRxFarEnd.valrevexGrpIndex = 1
        '
        'TripTestRxNearEndR2
        '
        Me.TripTestRxNearEndR2.BackColor = System.Drawing.SystemColors.Control
        Me.TripTestRxNearEndR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripTestRxNearEndR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripTestRxNearEndR2.ForeColor = System.Drawing.Color.Black
        Me.TripTestRxNearEndR2.FormatToType = valrevexLabel.FormatType.None
        Me.TripTestRxNearEndR2.Location = New System.Drawing.Point(141, 116)
        Me.TripTestRxNearEndR2.Name = "TripTestRxNearEndR2"
        Me.TripTestRxNearEndR2.Size = New System.Drawing.Size(84, 21)
        Me.TripTestRxNearEndR2.TabIndex = 8
        Me.TripTestRxNearEndR2.Text = "-"
        Me.TripTestRxNearEndR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripTestRxNearEndR2.valrevexDisableBackColor = False
        Me.TripTestRxNearEndR2.valrevexDisableText = True
        Me.TripTestRxNearEndR2.valrevexDpArrayIndex = 1
        Me.TripTestRxNearEndR2.valrevexDpName = "TripTestRxNearEnd"
        Me.TripTestRxNearEndR2.valrevexGrpIndex = 1
        '
        'TripTestTxNearEndT2
        '
        Me.TripTestTxNearEndT2.BackColor = System.Drawing.SystemColors.Control
        Me.TripTestTxNearEndT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripTestTxNearEndT2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripTestTxNearEndT2.ForeColor = System.Drawing.Color.Black
        Me.TripTestTxNearEndT2.FormatToType = valrevexLabel.FormatType.None
        Me.TripTestTxNearEndT2.Location = New System.Drawing.Point(141, 94)
        Me.TripTestTxNearEndT2.Name = "TripTestTxNearEndT2"
        Me.TripTestTxNearEndT2.Size = New System.Drawing.Size(84, 21)
        Me.TripTestTxNearEndT2.TabIndex = 7
        Me.TripTestTxNearEndT2.Text = "-"
        Me.TripTestTxNearEndT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripTestTxNearEndT2.valrevexDisableBackColor = False
        Me.TripTestTxNearEndT2.valrevexDisableText = True
        Me.TripTestTxNearEndT2.valrevexDpArrayIndex = 1
        Me.TripTestTxNearEndT2.valrevexDpName = "TripTestTxNearEnd"
        Me.TripTestTxNearEndT2.valrevexGrpIndex = 1
        '
        'TripTestRxNearEndR1
        '
        Me.TripTestRxNearEndR1.BackColor = System.Drawing.SystemColors.Control
        Me.TripTestRxNearEndR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripTestRxNearEndR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripTestRxNearEndR1.ForeColor = System.Drawing.Color.Black
        Me.TripTestRxNearEndR1.FormatToType = valrevexLabel.FormatType.None
        Me.TripTestRxNearEndR1.Location = New System.Drawing.Point(141, 72)
        Me.TripTestRxNearEndR1.Name = "TripTestRxNearEndR1"
        Me.TripTestRxNearEndR1.Size = New System.Drawing.Size(84, 21)
        Me.TripTestRxNearEndR1.TabIndex = 6
        Me.TripTestRxNearEndR1.Text = "-"
        Me.TripTestRxNearEndR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripTestRxNearEndR1.valrevexDisableBackColor = False
        Me.TripTestRxNearEndR1.valrevexDisableText = True
        Me.TripTestRxNearEndR1.valrevexDpName = "TripTestRxNearEnd"
        Me.TripTestRxNearEndR1.valrevexGrpIndex = 1
        '
        'TripTestTxNearEndT1
        '
        Me.TripTestTxNearEndT1.BackColor = System.Drawing.SystemColors.Control
        Me.TripTestTxNearEndT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripTestTxNearEndT1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripTestTxNearEndT1.ForeColor = System.Drawing.Color.Black
        Me.TripTestTxNearEndT1.FormatToType = valrevexLabel.FormatType.None
        Me.TripTestTxNearEndT1.Location = New System.Drawing.Point(141, 50)
        Me.TripTestTxNearEndT1.Name = "TripTestTxNearEndT1"
        Me.TripTestTxNearEndT1.Size = New System.Drawing.Size(84, 21)
        Me.TripTestTxNearEndT1.TabIndex = 5
        Me.TripTestTxNearEndT1.Text = "-"
        Me.TripTestTxNearEndT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripTestTxNearEndT1.valrevexDisableBackColor = False
        Me.TripTestTxNearEndT1.valrevexDisableText = True
        Me.TripTestTxNearEndT1.valrevexDpName = "TripTestTxNearEnd"
        Me.TripTestTxNearEndT1.valrevexGrpIndex = 1
        '
        'TripStatusR2
        '
        Me.TripStatusR2.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatusR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatusR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatusR2.ForeColor = System.Drawing.Color.Black
        Me.TripStatusR2.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatusR2.Location = New System.Drawing.Point(55, 116)
        Me.TripStatusR2.Name = "TripStatusR2"
        Me.TripStatusR2.Size = New System.Drawing.Size(84, 21)
        Me.TripStatusR2.TabIndex = 4
        Me.TripStatusR2.Text = "-"
        Me.TripStatusR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatusR2.valrevexDisableBackColor = False
        Me.TripStatusR2.valrevexDisableText = True
        Me.TripStatusR2.valrevexDpName = "TripStatusR2"
        Me.TripStatusR2.valrevexGrpIndex = 1
        '
        'TripStatusT2
        '
        Me.TripStatusT2.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatusT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatusT2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatusT2.ForeColor = System.Drawing.Color.Black
        Me.TripStatusT2.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatusT2.Location = New System.Drawing.Point(55, 94)
        Me.TripStatusT2.Name = "TripStatusT2"
        Me.TripStatusT2.Size = New System.Drawing.Size(84, 21)
        Me.TripStatusT2.TabIndex = 3
        Me.TripStatusT2.Text = "-"
        Me.TripStatusT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatusT2.valrevexDisableBackColor = False
        Me.TripStatusT2.valrevexDisableText = True
        Me.TripStatusT2.valrevexDpName = "TripStatusT2"
        Me.TripStatusT2.valrevexGrpIndex = 1
        '
        'TripStatusR1
        '
        Me.TripStatusR1.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatusR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatusR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatusR1.ForeColor = System.Drawing.Color.Black
        Me.TripStatusR1.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatusR1.Location = New System.Drawing.Point(55, 72)
        Me.TripStatusR1.Name = "TripStatusR1"
        Me.TripStatusR1.Size = New System.Drawing.Size(84, 21)
        Me.TripStatusR1.TabIndex = 2
        Me.TripStatusR1.Text = "-"
        Me.TripStatusR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatusR1.valrevexDisableBackColor = False
        Me.TripStatusR1.valrevexDisableText = True
        Me.TripStatusR1.valrevexDpName = "TripStatusR1"
        Me.TripStatusR1.valrevexGrpIndex = 1
        '
        'TripStatusT1
        '
        Me.TripStatusT1.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatusT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatusT1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatusT1.ForeColor = System.Drawing.Color.Black
        Me.TripStatusT1.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatusT1.Location = New System.Drawing.Point(55, 50)
        Me.TripStatusT1.Name = "TripStatusT1"
        Me.TripStatusT1.Size = New System.Drawing.Size(84, 21)
        Me.TripStatusT1.TabIndex = 1
        Me.TripStatusT1.Text = "-"
        Me.TripStatusT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatusT1.valrevexDisableBackColor = False
        Me.TripStatusT1.valrevexDisableText = True
        Me.TripStatusT1.valrevexDpName = "TripStatusT1"
        Me.TripStatusT1.valrevexGrpIndex = 1
        '
        'lblRcvTestStatus
        '
        Me.lblRcvTestStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvTestStatus.Location = New System.Drawing.Point(137, 28)
        Me.lblRcvTestStatus.Name = "lblRcvTestStatus"
        Me.lblRcvTestStatus.Size = New System.Drawing.Size(84, 18)
        Me.lblRcvTestStatus.TabIndex = 16
        Me.lblRcvTestStatus.Text = "Test"
        Me.lblRcvTestStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRcvTestStatus.valrevexDpName = "TripTestTxNearEnd"
        Me.lblRcvTestStatus.valrevexGrpIndex = 1
        '
        'lblTripStatus
        '
        Me.lblTripStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTripStatus.Location = New System.Drawing.Point(56, 28)
        Me.lblTripStatus.Name = "lblTripStatus"
        Me.lblTripStatus.Size = New System.Drawing.Size(84, 18)
        Me.lblTripStatus.TabIndex = 15
        Me.lblTripStatus.Text = "Trip"
        Me.lblTripStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTripStatus.valrevexDpName = "TripStatus"
        Me.lblTripStatus.valrevexGrpIndex = 1
        '
        'lblCCT4s
        '
        Me.lblCCT4s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT4s.Location = New System.Drawing.Point(7, 116)
        Me.lblCCT4s.Name = "lblCCT4s"
        Me.lblCCT4s.Size = New System.Drawing.Size(57, 21)
        Me.lblCCT4s.TabIndex = 7
        Me.lblCCT4s.Text = "R2"
        Me.lblCCT4s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT3s
        '
        Me.lblCCT3s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT3s.Location = New System.Drawing.Point(7, 94)
        Me.lblCCT3s.Name = "lblCCT3s"
        Me.lblCCT3s.Size = New System.Drawing.Size(57, 21)
        Me.lblCCT3s.TabIndex = 6
        Me.lblCCT3s.Text = "T2"
        Me.lblCCT3s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT2s
        '
        Me.lblCCT2s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT2s.Location = New System.Drawing.Point(7, 72)
        Me.lblCCT2s.Name = "lblCCT2s"
        Me.lblCCT2s.Size = New System.Drawing.Size(57, 21)
        Me.lblCCT2s.TabIndex = 5
        Me.lblCCT2s.Text = "R1"
        Me.lblCCT2s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT1s
        '
        Me.lblCCT1s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT1s.Location = New System.Drawing.Point(7, 50)
        Me.lblCCT1s.Name = "lblCCT1s"
        Me.lblCCT1s.Size = New System.Drawing.Size(57, 21)
        Me.lblCCT1s.TabIndex = 4
        Me.lblCCT1s.Text = "T1"
        Me.lblCCT1s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TripCircuitEnabledR1
        '
        Me.TripCircuitEnabledR1.BackColor = System.Drawing.SystemColors.Window
        Me.TripCircuitEnabledR1.Checked = True
        Me.TripCircuitEnabledR1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TripCircuitEnabledR1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripCircuitEnabledR1.ForeColor = System.Drawing.Color.Black
        Me.TripCircuitEnabledR1.Location = New System.Drawing.Point(37, 60)
        Me.TripCircuitEnabledR1.Name = "TripCircuitEnabledR1"
        Me.TripCircuitEnabledR1.Size = New System.Drawing.Size(20, 21)
        Me.TripCircuitEnabledR1.TabIndex = 2
        Me.TripCircuitEnabledR1.UseVisualStyleBackColor = False
        Me.TripCircuitEnabledR1.valrevexAllowCheckedWhenDisabled = False
        Me.TripCircuitEnabledR1.valrevexDisableBackColor = False
        Me.TripCircuitEnabledR1.valrevexDisableText = False
        Me.TripCircuitEnabledR1.valrevexDpName = "TripCircuitEnabled"
        Me.TripCircuitEnabledR1.valrevexGrpIndex = 1
        '
        'TripCircuitEnabledT2
        '
        Me.TripCircuitEnabledT2.BackColor = System.Drawing.SystemColors.Window
        Me.TripCircuitEnabledT2.Checked = True
        Me.TripCircuitEnabledT2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TripCircuitEnabledT2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripCircuitEnabledT2.ForeColor = System.Drawing.Color.Black
        Me.TripCircuitEnabledT2.Location = New System.Drawing.Point(37, 83)
        Me.TripCircuitEnabledT2.Name = "TripCircuitEnabledT2"
        Me.TripCircuitEnabledT2.Size = New System.Drawing.Size(20, 21)
        Me.TripCircuitEnabledT2.TabIndex = 3
        Me.TripCircuitEnabledT2.UseVisualStyleBackColor = False
        Me.TripCircuitEnabledT2.valrevexAllowCheckedWhenDisabled = False
        Me.TripCircuitEnabledT2.valrevexDisableBackColor = False
        Me.TripCircuitEnabledT2.valrevexDisableText = False
        Me.TripCircuitEnabledT2.valrevexDpArrayIndex = 3
        Me.TripCircuitEnabledT2.valrevexDpName = "TripCircuitEnabled"
        Me.TripCircuitEnabledT2.valrevexGrpIndex = 1
        '
        'TripCircuitEnabledR2
        '
        Me.TripCircuitEnabledR2.BackColor = System.Drawing.SystemColors.Window
        Me.TripCircuitEnabledR2.Checked = True
        Me.TripCircuitEnabledR2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TripCircuitEnabledR2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripCircuitEnabledR2.ForeColor = System.Drawing.Color.Black
        Me.TripCircuitEnabledR2.Location = New System.Drawing.Point(37, 106)
        Me.TripCircuitEnabledR2.Name = "TripCircuitEnabledR2"
        Me.TripCircuitEnabledR2.Size = New System.Drawing.Size(20, 21)
        Me.TripCircuitEnabledR2.TabIndex = 4
        Me.TripCircuitEnabledR2.UseVisualStyleBackColor = False
        Me.TripCircuitEnabledR2.valrevexAllowCheckedWhenDisabled = False
        Me.TripCircuitEnabledR2.valrevexDisableBackColor = False
        Me.TripCircuitEnabledR2.valrevexDisableText = False
        Me.TripCircuitEnabledR2.valrevexDpArrayIndex = 1
        Me.TripCircuitEnabledR2.valrevexDpName = "TripCircuitEnabled"
        Me.TripCircuitEnabledR2.valrevexGrpIndex = 1
        '
        'TripCircuitEnabledT1
        '
        Me.TripCircuitEnabledT1.BackColor = System.Drawing.SystemColors.Window
        Me.TripCircuitEnabledT1.Checked = True
        Me.TripCircuitEnabledT1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TripCircuitEnabledT1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripCircuitEnabledT1.ForeColor = System.Drawing.Color.Black
        Me.TripCircuitEnabledT1.Location = New System.Drawing.Point(37, 37)
        Me.TripCircuitEnabledT1.Name = "TripCircuitEnabledT1"
        Me.TripCircuitEnabledT1.Size = New System.Drawing.Size(20, 21)
        Me.TripCircuitEnabledT1.TabIndex = 1
        Me.TripCircuitEnabledT1.UseVisualStyleBackColor = False
        Me.TripCircuitEnabledT1.valrevexAllowCheckedWhenDisabled = False
        Me.TripCircuitEnabledT1.valrevexDisableBackColor = False
        Me.TripCircuitEnabledT1.valrevexDisableText = False
        Me.TripCircuitEnabledT1.valrevexDpArrayIndex = 2
        Me.TripCircuitEnabledT1.valrevexDpName = "TripCircuitEnabled"
        Me.TripCircuitEnabledT1.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(114, 61)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(153, 21)
        Me.UnitTemperature.TabIndex = 37
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 61)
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
        Me.grbChannelSetup.Location = New System.Drawing.Point(6, 6)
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
        Me.Channel.ValuesToDiscard = Nothing
        Me.Channel.ValuesToKeep = Nothing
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
        Me.grbBC96AddressSetup.Controls.Add(Me.RcvAddress)
        Me.grbBC96AddressSetup.Controls.Add(Me.XmtAddress)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblXmtAddress)
        Me.grbBC96AddressSetup.Controls.Add(Me.ExpAddress)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblExpAddress)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblRcvAddress)
        Me.grbBC96AddressSetup.Controls.Add(Me.AIS)
        Me.grbBC96AddressSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBC96AddressSetup.Location = New System.Drawing.Point(212, 7)
        Me.grbBC96AddressSetup.Name = "grbBC96AddressSetup"
        Me.grbBC96AddressSetup.Size = New System.Drawing.Size(220, 86)
        Me.grbBC96AddressSetup.TabIndex = 15
        Me.grbBC96AddressSetup.TabStop = False
        Me.grbBC96AddressSetup.Text = " BC96 Address Setup"
        '
        'RcvAddress
        '
        Me.RcvAddress.BackColor = System.Drawing.SystemColors.Control
        Me.RcvAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvAddress.ForeColor = System.Drawing.Color.Black
        Me.RcvAddress.FormatToType = valrevexLabel.FormatType.None
        Me.RcvAddress.Location = New System.Drawing.Point(136, 62)
        Me.RcvAddress.Name = "RcvAddress"
        Me.RcvAddress.Size = New System.Drawing.Size(72, 21)
        Me.RcvAddress.TabIndex = 6
        Me.RcvAddress.Text = "-"
        Me.RcvAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvAddress.valrevexDisableBackColor = False
        Me.RcvAddress.valrevexDisableText = True
        Me.RcvAddress.valrevexDpName = "RcvAddress"
        Me.RcvAddress.valrevexGrpIndex = 1
        '
        'XmtAddress
        '
        Me.XmtAddress.BackColor = System.Drawing.SystemColors.Control
        Me.XmtAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.XmtAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.XmtAddress.Location = New System.Drawing.Point(136, 16)
        Me.XmtAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtAddress.Name = "XmtAddress"
        Me.XmtAddress.ReadOnly = True
        Me.XmtAddress.Size = New System.Drawing.Size(72, 21)
        Me.XmtAddress.TabIndex = 5
        Me.XmtAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtAddress.valrevexDisableText = True
        Me.XmtAddress.valrevexDpMax = 4095
        Me.XmtAddress.valrevexDpMin = 1
        Me.XmtAddress.valrevexDpName = "XmtAddress"
        Me.XmtAddress.valrevexGrpIndex = 1
        '
        'lblXmtAddress
        '
        Me.lblXmtAddress.Enabled = False
        Me.lblXmtAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtAddress.Location = New System.Drawing.Point(7, 16)
        Me.lblXmtAddress.Name = "lblXmtAddress"
        Me.lblXmtAddress.Size = New System.Drawing.Size(123, 21)
        Me.lblXmtAddress.TabIndex = 8
        Me.lblXmtAddress.Text = "Transmit Address"
        Me.lblXmtAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtAddress.valrevexDpName = "XmtAddress"
        Me.lblXmtAddress.valrevexGrpIndex = 1
        '
        'ExpAddress
        '
        Me.ExpAddress.BackColor = System.Drawing.SystemColors.Control
        Me.ExpAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.ExpAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ExpAddress.Location = New System.Drawing.Point(136, 39)
        Me.ExpAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ExpAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ExpAddress.Name = "ExpAddress"
        Me.ExpAddress.ReadOnly = True
        Me.ExpAddress.Size = New System.Drawing.Size(72, 21)
        Me.ExpAddress.TabIndex = 5
        Me.ExpAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExpAddress.valrevexDisableText = True
        Me.ExpAddress.valrevexDpMax = 4095
        Me.ExpAddress.valrevexDpMin = 1
        Me.ExpAddress.valrevexDpName = "ExpAddress"
        Me.ExpAddress.valrevexGrpIndex = 1
        '
        'lblExpAddress
        '
        Me.lblExpAddress.Enabled = False
        Me.lblExpAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpAddress.Location = New System.Drawing.Point(7, 39)
        Me.lblExpAddress.Name = "lblExpAddress"
        Me.lblExpAddress.Size = New System.Drawing.Size(124, 21)
        Me.lblExpAddress.TabIndex = 8
        Me.lblExpAddress.Text = "Expected Address"
        Me.lblExpAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpAddress.valrevexDpName = "ExpAddress"
        Me.lblExpAddress.valrevexGrpIndex = 1
        '
        'lblRcvAddress
        '
        Me.lblRcvAddress.Enabled = False
        Me.lblRcvAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvAddress.Location = New System.Drawing.Point(7, 62)
        Me.lblRcvAddress.Name = "lblRcvAddress"
        Me.lblRcvAddress.Size = New System.Drawing.Size(124, 21)
        Me.lblRcvAddress.TabIndex = 10
        Me.lblRcvAddress.Text = "Received Address"
        Me.lblRcvAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvAddress.valrevexDpName = "RcvAddress"
        Me.lblRcvAddress.valrevexGrpIndex = 1
        '
        'AIS
        '
        Me.AIS.BackColor = System.Drawing.SystemColors.Control
        Me.AIS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AIS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AIS.ForeColor = System.Drawing.Color.Black
        Me.AIS.FormatToType = valrevexLabel.FormatType.None
        Me.AIS.Location = New System.Drawing.Point(136, 62)
        Me.AIS.Name = "AIS"
        Me.AIS.Size = New System.Drawing.Size(72, 21)
        Me.AIS.TabIndex = 12
        Me.AIS.Text = "-"
        Me.AIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AIS.valrevexDisableBackColor = False
        Me.AIS.valrevexDisableText = True
        Me.AIS.valrevexDpName = "AIS"
        Me.AIS.valrevexGrpIndex = 1
        Me.AIS.Visible = False
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.LinkStatus)
        Me.grbMonitor.Controls.Add(Me.lblLinkStatus)
        Me.grbMonitor.Controls.Add(Me.PaddleboardType)
        Me.grbMonitor.Controls.Add(Me.lblPaddleboardType)
        Me.grbMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMonitor.Location = New System.Drawing.Point(155, 376)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(277, 90)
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
        Me.LinkStatus.Location = New System.Drawing.Point(114, 17)
        Me.LinkStatus.Name = "LinkStatus"
        Me.LinkStatus.Size = New System.Drawing.Size(153, 21)
        Me.LinkStatus.TabIndex = 39
        Me.LinkStatus.Text = "-"
        Me.LinkStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkStatus.valrevexDisableBackColor = False
        Me.LinkStatus.valrevexDisableText = False
        Me.LinkStatus.valrevexDpName = "UnitStatus"
        Me.LinkStatus.valrevexGrpIndex = 1
        '
        'lblLinkStatus
        '
        Me.lblLinkStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinkStatus.Location = New System.Drawing.Point(7, 17)
        Me.lblLinkStatus.Name = "lblLinkStatus"
        Me.lblLinkStatus.Size = New System.Drawing.Size(86, 21)
        Me.lblLinkStatus.TabIndex = 38
        Me.lblLinkStatus.Text = "Unit Status"
        Me.lblLinkStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLinkStatus.valrevexDpName = "UnitStatus"
        Me.lblLinkStatus.valrevexGrpIndex = 1
        '
        'PaddleboardType
        '
        Me.PaddleboardType.BackColor = System.Drawing.SystemColors.Control
        Me.PaddleboardType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaddleboardType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaddleboardType.ForeColor = System.Drawing.Color.Black
        Me.PaddleboardType.FormatToType = valrevexLabel.FormatType.None
        Me.PaddleboardType.Location = New System.Drawing.Point(114, 39)
        Me.PaddleboardType.Name = "PaddleboardType"
        Me.PaddleboardType.Size = New System.Drawing.Size(153, 21)
        Me.PaddleboardType.TabIndex = 37
        Me.PaddleboardType.Text = "-"
        Me.PaddleboardType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PaddleboardType.valrevexDisableBackColor = False
        Me.PaddleboardType.valrevexDisableText = False
        Me.PaddleboardType.valrevexDpName = "PaddleboardType"
        Me.PaddleboardType.valrevexGrpIndex = 1
        '
        'lblPaddleboardType
        '
        Me.lblPaddleboardType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleboardType.Location = New System.Drawing.Point(7, 39)
        Me.lblPaddleboardType.Name = "lblPaddleboardType"
        Me.lblPaddleboardType.Size = New System.Drawing.Size(118, 21)
        Me.lblPaddleboardType.TabIndex = 36
        Me.lblPaddleboardType.Text = "Paddleboard Type"
        Me.lblPaddleboardType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaddleboardType.valrevexDpName = "PaddleboardType"
        Me.lblPaddleboardType.valrevexGrpIndex = 1
        '
        'grbTripCircuitSetup
        '
        Me.grbTripCircuitSetup.Controls.Add(Me.lblTripAlertEnabled)
        Me.grbTripCircuitSetup.Controls.Add(Me.lblEnable)
        Me.grbTripCircuitSetup.Controls.Add(Me.lblImmunity)
        Me.grbTripCircuitSetup.Controls.Add(Me.lblExtensionMode)
        Me.grbTripCircuitSetup.Controls.Add(Me.IntervalR2)
        Me.grbTripCircuitSetup.Controls.Add(Me.ImmunityT2)
        Me.grbTripCircuitSetup.Controls.Add(Me.IntervalT2)
        Me.grbTripCircuitSetup.Controls.Add(Me.IntervalR1)
        Me.grbTripCircuitSetup.Controls.Add(Me.ImmunityT1)
        Me.grbTripCircuitSetup.Controls.Add(Me.IntervalT1)
        Me.grbTripCircuitSetup.Controls.Add(Me.ExtensionModeR2)
        Me.grbTripCircuitSetup.Controls.Add(Me.TripAlertEnabledR2)
        Me.grbTripCircuitSetup.Controls.Add(Me.TripCircuitEnabledR2)
        Me.grbTripCircuitSetup.Controls.Add(Me.ExtensionModeT2)
        Me.grbTripCircuitSetup.Controls.Add(Me.TripAlertEnabledT1)
        Me.grbTripCircuitSetup.Controls.Add(Me.TripCircuitEnabledT1)
        Me.grbTripCircuitSetup.Controls.Add(Me.ExtensionModeR1)
        Me.grbTripCircuitSetup.Controls.Add(Me.TripAlertEnabledR1)
        Me.grbTripCircuitSetup.Controls.Add(Me.TripCircuitEnabledR1)
        Me.grbTripCircuitSetup.Controls.Add(Me.ExtensionModeT1)
        Me.grbTripCircuitSetup.Controls.Add(Me.TripAlertEnabledT2)
        Me.grbTripCircuitSetup.Controls.Add(Me.TripCircuitEnabledT2)
        Me.grbTripCircuitSetup.Controls.Add(Me.lblR2)
        Me.grbTripCircuitSetup.Controls.Add(Me.lblT2)
        Me.grbTripCircuitSetup.Controls.Add(Me.lblR1)
        Me.grbTripCircuitSetup.Controls.Add(Me.lblT1)
        Me.grbTripCircuitSetup.Controls.Add(Me.lblInterval)
        Me.grbTripCircuitSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTripCircuitSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTripCircuitSetup.Location = New System.Drawing.Point(6, 93)
        Me.grbTripCircuitSetup.Name = "grbTripCircuitSetup"
        Me.grbTripCircuitSetup.Size = New System.Drawing.Size(426, 132)
        Me.grbTripCircuitSetup.TabIndex = 39
        Me.grbTripCircuitSetup.TabStop = False
        Me.grbTripCircuitSetup.Text = "Trip Circuit Setup"
        '
        'lblTripAlertEnabled
        '
        Me.lblTripAlertEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTripAlertEnabled.Location = New System.Drawing.Point(350, 15)
        Me.lblTripAlertEnabled.Name = "lblTripAlertEnabled"
        Me.lblTripAlertEnabled.Size = New System.Drawing.Size(62, 18)
        Me.lblTripAlertEnabled.TabIndex = 32
        Me.lblTripAlertEnabled.Text = "Trip Alert"
        Me.lblTripAlertEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTripAlertEnabled.valrevexDpName = "TripAlertEnabled"
        Me.lblTripAlertEnabled.valrevexGrpIndex = 1
        '
        'lblEnable
        '
        Me.lblEnable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnable.Location = New System.Drawing.Point(21, 15)
        Me.lblEnable.Name = "lblEnable"
        Me.lblEnable.Size = New System.Drawing.Size(50, 18)
        Me.lblEnable.TabIndex = 32
        Me.lblEnable.Text = "Enable"
        Me.lblEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEnable.valrevexDpName = "FetConfigEnabled"
        Me.lblEnable.valrevexGrpIndex = 1
        '
        'lblImmunity
        '
        Me.lblImmunity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImmunity.Location = New System.Drawing.Point(70, 15)
        Me.lblImmunity.Name = "lblImmunity"
        Me.lblImmunity.Size = New System.Drawing.Size(65, 18)
        Me.lblImmunity.TabIndex = 14
        Me.lblImmunity.Text = "Immunity"
        Me.lblImmunity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblImmunity.valrevexDpName = "Immunity"
        Me.lblImmunity.valrevexGrpIndex = 1
        '
        'ImmunityT2
        '
        Me.ImmunityT2.BackColor = System.Drawing.SystemColors.Control
        Me.ImmunityT2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ImmunityT2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImmunityT2.ForeColor = System.Drawing.Color.Black
        Me.ImmunityT2.FormatToType = valrevexComboBox.FormatType.None
        Me.ImmunityT2.Location = New System.Drawing.Point(67, 83)
        Me.ImmunityT2.MaxDropDownItems = 15
        Me.ImmunityT2.Name = "ImmunityT2"
        Me.ImmunityT2.Size = New System.Drawing.Size(72, 21)
        Me.ImmunityT2.TabIndex = 6
        Me.ImmunityT2.Text = "-"
        Me.ImmunityT2.ValuesToDiscard = Nothing
        Me.ImmunityT2.ValuesToKeep = Nothing
        Me.ImmunityT2.valrevexDisableText = True
        Me.ImmunityT2.valrevexDpAdditionalValue = Nothing
        Me.ImmunityT2.valrevexDpMax = 0
        Me.ImmunityT2.valrevexDpMin = 0
        Me.ImmunityT2.valrevexDpName = "ImmunityT2"
        Me.ImmunityT2.valrevexGrpIndex = 1
        '
        'ImmunityT1
        '
        Me.ImmunityT1.BackColor = System.Drawing.SystemColors.Control
        Me.ImmunityT1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ImmunityT1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImmunityT1.ForeColor = System.Drawing.Color.Black
        Me.ImmunityT1.FormatToType = valrevexComboBox.FormatType.None
        Me.ImmunityT1.Location = New System.Drawing.Point(67, 37)
        Me.ImmunityT1.MaxDropDownItems = 15
        Me.ImmunityT1.Name = "ImmunityT1"
        Me.ImmunityT1.Size = New System.Drawing.Size(72, 21)
        Me.ImmunityT1.TabIndex = 2
        Me.ImmunityT1.Text = "-"
        Me.ImmunityT1.ValuesToDiscard = Nothing
        Me.ImmunityT1.ValuesToKeep = Nothing
        Me.ImmunityT1.valrevexDisableText = True
        Me.ImmunityT1.valrevexDpAdditionalValue = Nothing
        Me.ImmunityT1.valrevexDpMax = 0
        Me.ImmunityT1.valrevexDpMin = 0
        Me.ImmunityT1.valrevexDpName = "ImmunityT1"
        Me.ImmunityT1.valrevexGrpIndex = 1
        '
        'TripAlertEnabledR2
        '
        Me.TripAlertEnabledR2.BackColor = System.Drawing.SystemColors.Control
        Me.TripAlertEnabledR2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripAlertEnabledR2.ForeColor = System.Drawing.Color.Black
        Me.TripAlertEnabledR2.Location = New System.Drawing.Point(375, 106)
        Me.TripAlertEnabledR2.Name = "TripAlertEnabledR2"
        Me.TripAlertEnabledR2.Size = New System.Drawing.Size(20, 21)
        Me.TripAlertEnabledR2.TabIndex = 4
        Me.TripAlertEnabledR2.UseVisualStyleBackColor = False
        Me.TripAlertEnabledR2.valrevexAllowCheckedWhenDisabled = False
        Me.TripAlertEnabledR2.valrevexDisableBackColor = False
        Me.TripAlertEnabledR2.valrevexDisableText = True
        Me.TripAlertEnabledR2.valrevexDpArrayIndex = 1
        Me.TripAlertEnabledR2.valrevexDpName = "TripAlertEnabled"
        Me.TripAlertEnabledR2.valrevexGrpIndex = 1
        '
        'TripAlertEnabledT1
        '
        Me.TripAlertEnabledT1.BackColor = System.Drawing.SystemColors.Control
        Me.TripAlertEnabledT1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripAlertEnabledT1.ForeColor = System.Drawing.Color.Black
        Me.TripAlertEnabledT1.Location = New System.Drawing.Point(375, 37)
        Me.TripAlertEnabledT1.Name = "TripAlertEnabledT1"
        Me.TripAlertEnabledT1.Size = New System.Drawing.Size(20, 21)
        Me.TripAlertEnabledT1.TabIndex = 1
        Me.TripAlertEnabledT1.UseVisualStyleBackColor = False
        Me.TripAlertEnabledT1.valrevexAllowCheckedWhenDisabled = False
        Me.TripAlertEnabledT1.valrevexDisableBackColor = False
        Me.TripAlertEnabledT1.valrevexDisableText = True
        Me.TripAlertEnabledT1.valrevexDpArrayIndex = 2
        Me.TripAlertEnabledT1.valrevexDpName = "TripAlertEnabled"
        Me.TripAlertEnabledT1.valrevexGrpIndex = 1
        '
        'TripAlertEnabledR1
        '
        Me.TripAlertEnabledR1.BackColor = System.Drawing.SystemColors.Control
        Me.TripAlertEnabledR1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripAlertEnabledR1.ForeColor = System.Drawing.Color.Black
        Me.TripAlertEnabledR1.Location = New System.Drawing.Point(375, 60)
        Me.TripAlertEnabledR1.Name = "TripAlertEnabledR1"
        Me.TripAlertEnabledR1.Size = New System.Drawing.Size(20, 21)
        Me.TripAlertEnabledR1.TabIndex = 2
        Me.TripAlertEnabledR1.UseVisualStyleBackColor = False
        Me.TripAlertEnabledR1.valrevexAllowCheckedWhenDisabled = False
        Me.TripAlertEnabledR1.valrevexDisableBackColor = False
        Me.TripAlertEnabledR1.valrevexDisableText = True
        Me.TripAlertEnabledR1.valrevexDpName = "TripAlertEnabled"
        Me.TripAlertEnabledR1.valrevexGrpIndex = 1
        '
        'TripAlertEnabledT2
        '
        Me.TripAlertEnabledT2.BackColor = System.Drawing.SystemColors.Control
        Me.TripAlertEnabledT2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripAlertEnabledT2.ForeColor = System.Drawing.Color.Black
        Me.TripAlertEnabledT2.Location = New System.Drawing.Point(375, 83)
        Me.TripAlertEnabledT2.Name = "TripAlertEnabledT2"
        Me.TripAlertEnabledT2.Size = New System.Drawing.Size(20, 21)
        Me.TripAlertEnabledT2.TabIndex = 3
        Me.TripAlertEnabledT2.UseVisualStyleBackColor = False
        Me.TripAlertEnabledT2.valrevexAllowCheckedWhenDisabled = False
        Me.TripAlertEnabledT2.valrevexDisableBackColor = False
        Me.TripAlertEnabledT2.valrevexDisableText = True
        Me.TripAlertEnabledT2.valrevexDpArrayIndex = 3
        Me.TripAlertEnabledT2.valrevexDpName = "TripAlertEnabled"
        Me.TripAlertEnabledT2.valrevexGrpIndex = 1
        '
        'lblR2
        '
        Me.lblR2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR2.Location = New System.Drawing.Point(7, 106)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.Size = New System.Drawing.Size(24, 21)
        Me.lblR2.TabIndex = 37
        Me.lblR2.Text = "R2"
        Me.lblR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT2
        '
        Me.lblT2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2.Location = New System.Drawing.Point(7, 83)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(24, 21)
        Me.lblT2.TabIndex = 36
        Me.lblT2.Text = "T2"
        Me.lblT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR1
        '
        Me.lblR1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR1.Location = New System.Drawing.Point(7, 60)
        Me.lblR1.Name = "lblR1"
        Me.lblR1.Size = New System.Drawing.Size(24, 21)
        Me.lblR1.TabIndex = 35
        Me.lblR1.Text = "R1"
        Me.lblR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT1
        '
        Me.lblT1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.Location = New System.Drawing.Point(7, 37)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(24, 21)
        Me.lblT1.TabIndex = 34
        Me.lblT1.Text = "T1"
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tabMain)
        Me.MainTabControl.Controls.Add(Me.tabFirmware)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 27)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(450, 500)
        Me.MainTabControl.TabIndex = 128
        '
        'tabMain
        '
        Me.tabMain.BackColor = System.Drawing.SystemColors.Control
        Me.tabMain.Controls.Add(Me.grbChannelSetup)
        Me.tabMain.Controls.Add(Me.grbMonitor)
        Me.tabMain.Controls.Add(Me.grbTripCircuitSetup)
        Me.tabMain.Controls.Add(Me.grbBC96AddressSetup)
        Me.tabMain.Controls.Add(Me.grbAddress)
        Me.tabMain.Controls.Add(Me.grbTripCircuitMonitor)
        Me.tabMain.Location = New System.Drawing.Point(4, 23)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMain.Size = New System.Drawing.Size(442, 473)
        Me.tabMain.TabIndex = 0
        Me.tabMain.Text = "Main"
        '
        'tabFirmware
        '
        Me.tabFirmware.BackColor = System.Drawing.SystemColors.Control
        Me.tabFirmware.Controls.Add(Me.grbFirmware)
        Me.tabFirmware.Location = New System.Drawing.Point(4, 23)
        Me.tabFirmware.Name = "tabFirmware"
        Me.tabFirmware.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFirmware.Size = New System.Drawing.Size(442, 473)
        Me.tabFirmware.TabIndex = 1
        Me.tabFirmware.Text = "Firmware"
        '
        'grbFirmware
        '
        Me.grbFirmware.Controls.Add(Me.grbPackage2)
        Me.grbFirmware.Controls.Add(Me.grbPackage1)
        Me.grbFirmware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFirmware.Location = New System.Drawing.Point(6, 22)
        Me.grbFirmware.Name = "grbFirmware"
        Me.grbFirmware.Size = New System.Drawing.Size(430, 166)
        Me.grbFirmware.TabIndex = 443
        Me.grbFirmware.TabStop = False
        Me.grbFirmware.Text = " Firmware "
        '
        'grbPackage2
        '
        Me.grbPackage2.Controls.Add(Me.BootPackage2)
        Me.grbPackage2.Controls.Add(Me.Reboot2)
        Me.grbPackage2.Controls.Add(Me.Package2Status)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Status)
        Me.grbPackage2.Controls.Add(Me.Package2Version)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Version)
        Me.grbPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage2.Location = New System.Drawing.Point(220, 32)
        Me.grbPackage2.Name = "grbPackage2"
        Me.grbPackage2.Size = New System.Drawing.Size(201, 111)
        Me.grbPackage2.TabIndex = 444
        Me.grbPackage2.TabStop = False
        Me.grbPackage2.Text = "Package 2"
        '
        'BootPackage2
        '
        Me.BootPackage2.Appearance = System.Windows.Forms.Appearance.Button
        Me.BootPackage2.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage2.ForeColor = System.Drawing.Color.Black
        Me.BootPackage2.Location = New System.Drawing.Point(33, 76)
        Me.BootPackage2.Name = "BootPackage2"
        Me.BootPackage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage2.Size = New System.Drawing.Size(144, 22)
        Me.BootPackage2.TabIndex = 316
        Me.BootPackage2.Text = "Reboot with this package"
        Me.BootPackage2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage2.UseVisualStyleBackColor = False
        Me.BootPackage2.valrevexAllowCheckedWhenDisabled = False
        Me.BootPackage2.valrevexDisableBackColor = False
        Me.BootPackage2.valrevexDisableText = True
        Me.BootPackage2.valrevexDpName = "BootPackage2"
        Me.BootPackage2.valrevexGrpIndex = 1
        Me.BootPackage2.Visible = False
        '
        'Reboot2
        '
        Me.Reboot2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot2.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot2.ForeColor = System.Drawing.Color.Black
        Me.Reboot2.Location = New System.Drawing.Point(55, 76)
        Me.Reboot2.Name = "Reboot2"
        Me.Reboot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot2.Size = New System.Drawing.Size(106, 22)
        Me.Reboot2.TabIndex = 316
        Me.Reboot2.Text = "Reboot"
        Me.Reboot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot2.UseVisualStyleBackColor = False
        Me.Reboot2.valrevexAllowCheckedWhenDisabled = False
        Me.Reboot2.valrevexDisableBackColor = False
        Me.Reboot2.valrevexDisableText = True
        Me.Reboot2.valrevexDpName = "Reboot"
        Me.Reboot2.valrevexGrpIndex = 1
        '
        'Package2Status
        '
        Me.Package2Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Status.ForeColor = System.Drawing.Color.Black
        Me.Package2Status.FormatToType = valrevexLabel.FormatType.None
        Me.Package2Status.Location = New System.Drawing.Point(74, 43)
        Me.Package2Status.Name = "Package2Status"
        Me.Package2Status.Size = New System.Drawing.Size(111, 21)
        Me.Package2Status.TabIndex = 16
        Me.Package2Status.Text = "-"
        Me.Package2Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Status.valrevexDisableBackColor = False
        Me.Package2Status.valrevexDisableText = True
        Me.Package2Status.valrevexDpName = "Package2Status"
        Me.Package2Status.valrevexGrpIndex = 1
        '
        'lblPackage2Status
        '
        Me.lblPackage2Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Status.Location = New System.Drawing.Point(8, 43)
        Me.lblPackage2Status.Name = "lblPackage2Status"
        Me.lblPackage2Status.Size = New System.Drawing.Size(116, 21)
        Me.lblPackage2Status.TabIndex = 15
        Me.lblPackage2Status.Text = "Status"
        Me.lblPackage2Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Status.valrevexDpName = "Package2Status"
        Me.lblPackage2Status.valrevexGrpIndex = 1
        '
        'Package2Version
        '
        Me.Package2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package2Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Version.ForeColor = System.Drawing.Color.Black
        Me.Package2Version.FormatToType = valrevexLabel.FormatType.None
        Me.Package2Version.Location = New System.Drawing.Point(74, 20)
        Me.Package2Version.Name = "Package2Version"
        Me.Package2Version.Size = New System.Drawing.Size(111, 21)
        Me.Package2Version.TabIndex = 4
        Me.Package2Version.Text = "-"
        Me.Package2Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Version.valrevexDisableBackColor = True
        Me.Package2Version.valrevexDisableText = False
        Me.Package2Version.valrevexDpName = "Package2Version"
        Me.Package2Version.valrevexGrpIndex = 1
        '
        'lblPackage2Version
        '
        Me.lblPackage2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage2Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage2Version.Name = "lblPackage2Version"
        Me.lblPackage2Version.Size = New System.Drawing.Size(115, 21)
        Me.lblPackage2Version.TabIndex = 3
        Me.lblPackage2Version.Text = "Version"
        Me.lblPackage2Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Version.valrevexDpName = "Package2Version"
        Me.lblPackage2Version.valrevexGrpIndex = 1
        '
        'grbPackage1
        '
        Me.grbPackage1.Controls.Add(Me.BootPackage1)
        Me.grbPackage1.Controls.Add(Me.Reboot1)
        Me.grbPackage1.Controls.Add(Me.Package1Status)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Status)
        Me.grbPackage1.Controls.Add(Me.Package1Version)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Version)
        Me.grbPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage1.Location = New System.Drawing.Point(8, 32)
        Me.grbPackage1.Name = "grbPackage1"
        Me.grbPackage1.Size = New System.Drawing.Size(201, 111)
        Me.grbPackage1.TabIndex = 443
        Me.grbPackage1.TabStop = False
        Me.grbPackage1.Text = "Package 1"
        '
        'BootPackage1
        '
        Me.BootPackage1.Appearance = System.Windows.Forms.Appearance.Button
        Me.BootPackage1.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage1.ForeColor = System.Drawing.Color.Black
        Me.BootPackage1.Location = New System.Drawing.Point(33, 76)
        Me.BootPackage1.Name = "BootPackage1"
        Me.BootPackage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage1.Size = New System.Drawing.Size(144, 22)
        Me.BootPackage1.TabIndex = 317
        Me.BootPackage1.Text = "Reboot with this package"
        Me.BootPackage1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage1.UseVisualStyleBackColor = False
        Me.BootPackage1.valrevexAllowCheckedWhenDisabled = False
        Me.BootPackage1.valrevexDisableBackColor = False
        Me.BootPackage1.valrevexDisableText = True
        Me.BootPackage1.valrevexDpName = "BootPackage1"
        Me.BootPackage1.valrevexGrpIndex = 1
        Me.BootPackage1.Visible = False
        '
        'Reboot1
        '
        Me.Reboot1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot1.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot1.ForeColor = System.Drawing.Color.Black
        Me.Reboot1.Location = New System.Drawing.Point(55, 76)
        Me.Reboot1.Name = "Reboot1"
        Me.Reboot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot1.Size = New System.Drawing.Size(106, 22)
        Me.Reboot1.TabIndex = 316
        Me.Reboot1.Text = "Reboot"
        Me.Reboot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot1.UseVisualStyleBackColor = False
        Me.Reboot1.valrevexAllowCheckedWhenDisabled = False
        Me.Reboot1.valrevexDisableBackColor = False
        Me.Reboot1.valrevexDisableText = True
        Me.Reboot1.valrevexDpName = "Reboot"
        Me.Reboot1.valrevexGrpIndex = 1
        '
        'Package1Status
        '
        Me.Package1Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Status.ForeColor = System.Drawing.Color.Black
        Me.Package1Status.FormatToType = valrevexLabel.FormatType.None
        Me.Package1Status.Location = New System.Drawing.Point(74, 43)
        Me.Package1Status.Name = "Package1Status"
        Me.Package1Status.Size = New System.Drawing.Size(111, 21)
        Me.Package1Status.TabIndex = 16
        Me.Package1Status.Text = "-"
        Me.Package1Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Status.valrevexDisableBackColor = False
        Me.Package1Status.valrevexDisableText = True
        Me.Package1Status.valrevexDpName = "Package1Status"
        Me.Package1Status.valrevexGrpIndex = 1
        '
        'lblPackage1Status
        '
        Me.lblPackage1Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Status.Location = New System.Drawing.Point(8, 43)
        Me.lblPackage1Status.Name = "lblPackage1Status"
        Me.lblPackage1Status.Size = New System.Drawing.Size(116, 21)
        Me.lblPackage1Status.TabIndex = 15
        Me.lblPackage1Status.Text = "Status"
        Me.lblPackage1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Status.valrevexDpName = "Package1Status"
        Me.lblPackage1Status.valrevexGrpIndex = 1
        '
        'Package1Version
        '
        Me.Package1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package1Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Version.ForeColor = System.Drawing.Color.Black
        Me.Package1Version.FormatToType = valrevexLabel.FormatType.None
        Me.Package1Version.Location = New System.Drawing.Point(74, 20)
        Me.Package1Version.Name = "Package1Version"
        Me.Package1Version.Size = New System.Drawing.Size(111, 21)
        Me.Package1Version.TabIndex = 4
        Me.Package1Version.Text = "-"
        Me.Package1Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Version.valrevexDisableBackColor = True
        Me.Package1Version.valrevexDisableText = False
        Me.Package1Version.valrevexDpName = "Package1Version"
        Me.Package1Version.valrevexGrpIndex = 1
        '
        'lblPackage1Version
        '
        Me.lblPackage1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage1Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage1Version.Name = "lblPackage1Version"
        Me.lblPackage1Version.Size = New System.Drawing.Size(115, 21)
        Me.lblPackage1Version.TabIndex = 3
        Me.lblPackage1Version.Text = "Version"
        Me.lblPackage1Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Version.valrevexDpName = "Package1Version"
        Me.lblPackage1Version.valrevexGrpIndex = 1
        '
        'DTT
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "DTT"
        Me.Size = New System.Drawing.Size(453, 580)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTripCircuitMonitor.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbBC96AddressSetup.ResumeLayout(False)
        CType(Me.XmtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMonitor.ResumeLayout(False)
        Me.grbTripCircuitSetup.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.tabFirmware.ResumeLayout(False)
        Me.grbFirmware.ResumeLayout(False)
        Me.grbPackage2.ResumeLayout(False)
        Me.grbPackage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grbTripCircuitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents lblCCT4s As System.Windows.Forms.Label
    Friend WithEvents lblCCT3s As System.Windows.Forms.Label
    Friend WithEvents lblCCT2s As System.Windows.Forms.Label
    Friend WithEvents lblCCT1s As System.Windows.Forms.Label
    Friend WithEvents ExtensionModeT1 As valrevexComboBox
    Friend WithEvents lblExtensionMode As valrevexHeader
    Friend WithEvents ExtensionModeR2 As valrevexComboBox
    Friend WithEvents ExtensionModeT2 As valrevexComboBox
    Friend WithEvents ExtensionModeR1 As valrevexComboBox
    Friend WithEvents IntervalR2 As valrevexComboBox
    Friend WithEvents IntervalT2 As valrevexComboBox
    Friend WithEvents IntervalR1 As valrevexComboBox
    Friend WithEvents IntervalT1 As valrevexComboBox
    Friend WithEvents lblInterval As valrevexHeader
    Friend WithEvents TripStatusR2 As valrevexLabel
    Friend WithEvents TripStatusT2 As valrevexLabel
    Friend WithEvents TripStatusR1 As valrevexLabel
    Friend WithEvents TripStatusT1 As valrevexLabel
    Friend WithEvents lblRcvTestStatus As valrevexHeader
    Friend WithEvents lblTripStatus As valrevexHeader
    Friend WithEvents TripTestRxFarEndR2 As valrevexLabel
    Friend WithEvents TripTestRxFarEndR1 As valrevexLabel
    Friend WithEvents lblTripTestRxFarEnd As valrevexHeader
    Friend WithEvents TripTestRxNearEndR2 As valrevexLabel
    Friend WithEvents TripTestTxNearEndT2 As valrevexLabel
    Friend WithEvents TripTestRxNearEndR1 As valrevexLabel
    Friend WithEvents TripTestTxNearEndT1 As valrevexLabel
    Friend WithEvents TripCircuitEnabledR1 As valrevexCheckBox
    Friend WithEvents TripCircuitEnabledT2 As valrevexCheckBox
    Friend WithEvents TripCircuitEnabledR2 As valrevexCheckBox
    Friend WithEvents TripCircuitEnabledT1 As valrevexCheckBox
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbBC96AddressSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbTripCircuitSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblEnable As valrevexHeader
    Friend WithEvents lblR2 As System.Windows.Forms.Label
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents lblR1 As System.Windows.Forms.Label
    Friend WithEvents LinkStatus As valrevexLabel
    Friend WithEvents lblLinkStatus As valrevexHeader
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents RcvAddress As valrevexLabel
    Friend WithEvents ExpAddress As valrevexSpinBoxInt
    Friend WithEvents lblRcvAddress As valrevexHeader
    Friend WithEvents lblExpAddress As valrevexHeader
    Friend WithEvents AckButton As valrevexCheckBox
    Friend WithEvents XmtAddress As valrevexSpinBoxInt
    Friend WithEvents lblXmtAddress As valrevexHeader
    Friend WithEvents lblImmunity As valrevexHeader
    Friend WithEvents ImmunityT2 As valrevexComboBox
    Friend WithEvents ImmunityT1 As valrevexComboBox
    Friend WithEvents TripAlertEnabledR2 As valrevexCheckBox
    Friend WithEvents TripAlertEnabledT1 As valrevexCheckBox
    Friend WithEvents TripAlertEnabledR1 As valrevexCheckBox
    Friend WithEvents TripAlertEnabledT2 As valrevexCheckBox
    Friend WithEvents lblTripAlertEnabled As valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Friend WithEvents tabFirmware As System.Windows.Forms.TabPage
    Friend WithEvents grbFirmware As System.Windows.Forms.GroupBox
    Friend WithEvents grbPackage2 As System.Windows.Forms.GroupBox
    Friend WithEvents BootPackage2 As valrevexCheckBox
    Friend WithEvents Reboot2 As valrevexCheckBox
    Friend WithEvents Package2Status As valrevexLabel
    Friend WithEvents lblPackage2Status As valrevexHeader
    Friend WithEvents Package2Version As valrevexLabel
    Friend WithEvents lblPackage2Version As valrevexHeader
    Friend WithEvents grbPackage1 As System.Windows.Forms.GroupBox
    Friend WithEvents BootPackage1 As valrevexCheckBox
    Friend WithEvents Reboot1 As valrevexCheckBox
    Friend WithEvents Package1Status As valrevexLabel
    Friend WithEvents lblPackage1Status As valrevexHeader
    Friend WithEvents Package1Version As valrevexLabel
    Friend WithEvents lblPackage1Version As valrevexHeader
    Friend WithEvents lblFarEnd As System.Windows.Forms.Label
    Friend WithEvents lblNearEnd As System.Windows.Forms.Label
    Friend WithEvents lblTripCircuitMonitorArrowR2 As System.Windows.Forms.Label
    Friend WithEvents lblTripCircuitMonitorArrowR1 As System.Windows.Forms.Label
    Friend WithEvents AIS As valrevexLabel
    Friend WithEvents PaddleboardType As valrevexLabel
    Friend WithEvents lblPaddleboardType As valrevexHeader
    Friend WithEvents lblT1 As System.Windows.Forms.Label
End Class
