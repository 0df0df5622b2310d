<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ocudp
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents Rate As valrevexComboBox
    Friend WithEvents lblRate As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbTestSetup As System.Windows.Forms.GroupBox
    Friend WithEvents GenStatusEnabled As valrevexComboBox
    Friend WithEvents PrbsResult As valrevexLabel
    Friend WithEvents lblPrbsResult As valrevexHeader
    Friend WithEvents AnalyzerMode As valrevexComboBox
    Friend WithEvents lblAnalyzerMode As valrevexHeader
    Friend WithEvents lblGenStatus As valrevexHeader
    Friend WithEvents PrbsReset As valrevexCheckBox
    Friend WithEvents PortMode As valrevexComboBox
    Friend WithEvents lblPortMode As valrevexHeader
    Friend WithEvents grbBC96Setup As System.Windows.Forms.GroupBox
    Friend WithEvents CircuitAddress As valrevexSpinBoxInt
    Friend WithEvents lblCircuitAddress As valrevexHeader
    Friend WithEvents RcvdAddress As valrevexLabel
    Friend WithEvents FarAddress As valrevexSpinBoxInt
    Friend WithEvents lblRcvdAddress As valrevexHeader
    Friend WithEvents lblFarAddress As valrevexHeader
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents RcvStatus As valrevexLabel
    Friend WithEvents XmtStatus As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents ShelfClock As valrevexLabel
    Friend WithEvents lblRcvStatus As valrevexHeader
    Friend WithEvents lblXmtStatus As valrevexHeader
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblShelfClock As valrevexHeader
    Friend WithEvents AIS As valrevexLabel
    Friend WithEvents Addressable As valrevexCheckBox
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents SignalStrength As valrevexLabel
    Friend WithEvents lblSignalStrength As valrevexHeader
    Friend WithEvents Lx400Rst As valrevexCheckBox
    Friend WithEvents grbLineSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbLineMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbDataMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents lblSignalStatus As valrevexHeader
    Friend WithEvents SignalStatus As valrevexLabel
    Friend WithEvents AlmEnable As valrevexComboBox
    Friend WithEvents lblAlmEnable As valrevexHeader
    Friend WithEvents Version As valrevexLabel
    Friend WithEvents SignalStatus1 As valrevexLabel
    Friend WithEvents SigStatus As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbLineSetup = New System.Windows.Forms.GroupBox()
        Me.Rate = New valrevexComboBox()
        Me.lblRate = New valrevexHeader()
        Me.grbLineMonitor = New System.Windows.Forms.GroupBox()
        Me.SignalStatus1 = New valrevexLabel()
        Me.Version = New valrevexLabel()
        Me.AlmEnable = New valrevexComboBox()
        Me.lblAlmEnable = New valrevexHeader()
        Me.lblSignalStatus = New valrevexHeader()
        Me.SignalStrength = New valrevexLabel()
        Me.lblSignalStrength = New valrevexHeader()
        Me.SignalStatus = New valrevexLabel()
        Me.SigStatus = New System.Windows.Forms.Label()
        Me.Lx400Rst = New valrevexCheckBox()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.Channel = New valrevexComboBox()
        Me.lblChannel = New valrevexHeader()
        Me.grbTestSetup = New System.Windows.Forms.GroupBox()
        Me.PrbsResult = New valrevexLabel()
        Me.lblPrbsResult = New valrevexHeader()
        Me.AnalyzerMode = New valrevexComboBox()
        Me.lblAnalyzerMode = New valrevexHeader()
        Me.GenStatusEnabled = New valrevexComboBox()
        Me.lblGenStatus = New valrevexHeader()
        Me.PrbsReset = New valrevexCheckBox()
        Me.PortMode = New valrevexComboBox()
        Me.lblPortMode = New valrevexHeader()
        Me.grbBC96Setup = New System.Windows.Forms.GroupBox()
        Me.Addressable = New valrevexCheckBox()
        Me.CircuitAddress = New valrevexSpinBoxInt()
        Me.lblCircuitAddress = New valrevexHeader()
        Me.RcvdAddress = New valrevexLabel()
        Me.FarAddress = New valrevexSpinBoxInt()
        Me.lblFarAddress = New valrevexHeader()
        Me.AIS = New valrevexLabel()
        Me.lblRcvdAddress = New valrevexHeader()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitTemperature = New valrevexLabel()
        Me.ShelfClock = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.lblShelfClock = New valrevexHeader()
        Me.RcvStatus = New valrevexLabel()
        Me.XmtStatus = New valrevexLabel()
        Me.lblRcvStatus = New valrevexHeader()
        Me.lblXmtStatus = New valrevexHeader()
        Me.grbDataMonitor = New System.Windows.Forms.GroupBox()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbLineSetup.SuspendLayout()
        Me.grbLineMonitor.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbTestSetup.SuspendLayout()
        Me.grbBC96Setup.SuspendLayout()
        CType(Me.CircuitAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbDataMonitor.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(510, 24)
        Me.lblUnitName.Text = "OCUDP (86467-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(8, 372)
        Me.lblHelp.Size = New System.Drawing.Size(496, 48)
        Me.lblHelp.TabIndex = 59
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
        Me.grbAddress.Location = New System.Drawing.Point(8, 320)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(248, 45)
        Me.grbAddress.TabIndex = 32
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(201, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(38, 21)
        Me.Slot.TabIndex = 40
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
        Me.Shelf.Location = New System.Drawing.Point(117, 16)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 36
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
        Me.Rack.Location = New System.Drawing.Point(38, 16)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 34
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(175, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot.TabIndex = 37
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(85, 16)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(32, 21)
        Me.lblShelf.TabIndex = 35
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
        Me.lblRack.Size = New System.Drawing.Size(32, 21)
        Me.lblRack.TabIndex = 33
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbLineSetup
        '
        Me.grbLineSetup.Controls.Add(Me.Rate)
        Me.grbLineSetup.Controls.Add(Me.lblRate)
        Me.grbLineSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLineSetup.Location = New System.Drawing.Point(263, 24)
        Me.grbLineSetup.Name = "grbLineSetup"
        Me.grbLineSetup.Size = New System.Drawing.Size(240, 43)
        Me.grbLineSetup.TabIndex = 41
        Me.grbLineSetup.TabStop = False
        Me.grbLineSetup.Text = "Port Setup"
        '
        'Rate
        '
        Me.Rate.BackColor = System.Drawing.SystemColors.Window
        Me.Rate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Rate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rate.ForeColor = System.Drawing.Color.Black
        Me.Rate.FormatToType = valrevexComboBox.FormatType.None
        Me.Rate.ItemHeight = 13
        Me.Rate.Location = New System.Drawing.Point(128, 16)
        Me.Rate.MaxDropDownItems = 15
        Me.Rate.Name = "Rate"
        Me.Rate.Size = New System.Drawing.Size(104, 21)
        Me.Rate.TabIndex = 43
        Me.Rate.ValuesToDiscard = Nothing
        Me.Rate.ValuesToKeep = Nothing
        Me.Rate.valrevexDisableText = False
        Me.Rate.valrevexDpAdditionalValue = "-"
        Me.Rate.valrevexDpMax = 0
        Me.Rate.valrevexDpMin = 0
        Me.Rate.valrevexDpName = "Data Rate"
        Me.Rate.valrevexGrpIndex = 1
        '
        'lblRate
        '
        Me.lblRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRate.Location = New System.Drawing.Point(8, 16)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(117, 21)
        Me.lblRate.TabIndex = 42
        Me.lblRate.Text = "Data Rate"
        Me.lblRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRate.valrevexDpName = "Data Rate"
        Me.lblRate.valrevexGrpIndex = 1
        '
        'grbLineMonitor
        '
        Me.grbLineMonitor.Controls.Add(Me.SignalStatus1)
        Me.grbLineMonitor.Controls.Add(Me.Version)
        Me.grbLineMonitor.Controls.Add(Me.AlmEnable)
        Me.grbLineMonitor.Controls.Add(Me.lblAlmEnable)
        Me.grbLineMonitor.Controls.Add(Me.lblSignalStatus)
        Me.grbLineMonitor.Controls.Add(Me.SignalStrength)
        Me.grbLineMonitor.Controls.Add(Me.lblSignalStrength)
        Me.grbLineMonitor.Controls.Add(Me.SignalStatus)
        Me.grbLineMonitor.Controls.Add(Me.SigStatus)
        Me.grbLineMonitor.Controls.Add(Me.Lx400Rst)
        Me.grbLineMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLineMonitor.Location = New System.Drawing.Point(264, 68)
        Me.grbLineMonitor.Name = "grbLineMonitor"
        Me.grbLineMonitor.Size = New System.Drawing.Size(240, 121)
        Me.grbLineMonitor.TabIndex = 44
        Me.grbLineMonitor.TabStop = False
        Me.grbLineMonitor.Text = "Line Monitor"
        '
        'SignalStatus1
        '
        Me.SignalStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.SignalStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SignalStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalStatus1.ForeColor = System.Drawing.Color.Black
        Me.SignalStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.SignalStatus1.Location = New System.Drawing.Point(52, 86)
        Me.SignalStatus1.Name = "SignalStatus1"
        Me.SignalStatus1.Size = New System.Drawing.Size(21, 21)
        Me.SignalStatus1.TabIndex = 54
        Me.SignalStatus1.Text = "-"
        Me.SignalStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SignalStatus1.valrevexDisableBackColor = False
        Me.SignalStatus1.valrevexDisableText = False
        Me.SignalStatus1.valrevexDpName = "Signal Status"
        Me.SignalStatus1.valrevexGrpIndex = 1
        Me.SignalStatus1.Visible = False
        '
        'Version
        '
        Me.Version.BackColor = System.Drawing.SystemColors.Control
        Me.Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.ForeColor = System.Drawing.Color.Black
        Me.Version.FormatToType = valrevexLabel.FormatType.None
        Me.Version.Location = New System.Drawing.Point(8, 86)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(21, 21)
        Me.Version.TabIndex = 53
        Me.Version.Text = "-"
        Me.Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Version.valrevexDisableBackColor = False
        Me.Version.valrevexDisableText = False
        Me.Version.valrevexDpName = "Version"
        Me.Version.valrevexGrpIndex = 1
        Me.Version.Visible = False
        '
        'AlmEnable
        '
        Me.AlmEnable.BackColor = System.Drawing.SystemColors.Window
        Me.AlmEnable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlmEnable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmEnable.ForeColor = System.Drawing.Color.Black
        Me.AlmEnable.FormatToType = valrevexComboBox.FormatType.None
        Me.AlmEnable.ItemHeight = 13
        Me.AlmEnable.Location = New System.Drawing.Point(127, 16)
        Me.AlmEnable.MaxDropDownItems = 15
        Me.AlmEnable.Name = "AlmEnable"
        Me.AlmEnable.Size = New System.Drawing.Size(104, 21)
        Me.AlmEnable.TabIndex = 52
        Me.AlmEnable.ValuesToDiscard = Nothing
        Me.AlmEnable.ValuesToKeep = Nothing
        Me.AlmEnable.valrevexDisableText = False
        Me.AlmEnable.valrevexDpAdditionalValue = "-"
        Me.AlmEnable.valrevexDpMax = 0
        Me.AlmEnable.valrevexDpMin = 0
        Me.AlmEnable.valrevexDpName = "AlarmEnable"
        Me.AlmEnable.valrevexGrpIndex = 1
        '
        'lblAlmEnable
        '
        Me.lblAlmEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmEnable.Location = New System.Drawing.Point(8, 16)
        Me.lblAlmEnable.Name = "lblAlmEnable"
        Me.lblAlmEnable.Size = New System.Drawing.Size(117, 21)
        Me.lblAlmEnable.TabIndex = 51
        Me.lblAlmEnable.Text = "Enable Alarm"
        Me.lblAlmEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlmEnable.valrevexDpName = "AlarmEnable"
        Me.lblAlmEnable.valrevexGrpIndex = 1
        '
        'lblSignalStatus
        '
        Me.lblSignalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalStatus.Location = New System.Drawing.Point(8, 37)
        Me.lblSignalStatus.Name = "lblSignalStatus"
        Me.lblSignalStatus.Size = New System.Drawing.Size(117, 21)
        Me.lblSignalStatus.TabIndex = 49
        Me.lblSignalStatus.Text = "Signal Status"
        Me.lblSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalStatus.valrevexDpName = "Signal Status"
        Me.lblSignalStatus.valrevexGrpIndex = 1
        '
        'SignalStrength
        '
        Me.SignalStrength.BackColor = System.Drawing.SystemColors.Control
        Me.SignalStrength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SignalStrength.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalStrength.ForeColor = System.Drawing.Color.Black
        Me.SignalStrength.FormatToType = valrevexLabel.FormatType.None
        Me.SignalStrength.Location = New System.Drawing.Point(127, 61)
        Me.SignalStrength.Name = "SignalStrength"
        Me.SignalStrength.Size = New System.Drawing.Size(104, 21)
        Me.SignalStrength.TabIndex = 46
        Me.SignalStrength.Text = "-"
        Me.SignalStrength.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SignalStrength.valrevexDisableBackColor = False
        Me.SignalStrength.valrevexDisableText = False
        Me.SignalStrength.valrevexDpName = "Rcv Level"
        Me.SignalStrength.valrevexGrpIndex = 1
        '
        'lblSignalStrength
        '
        Me.lblSignalStrength.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalStrength.Location = New System.Drawing.Point(8, 61)
        Me.lblSignalStrength.Name = "lblSignalStrength"
        Me.lblSignalStrength.Size = New System.Drawing.Size(117, 21)
        Me.lblSignalStrength.TabIndex = 45
        Me.lblSignalStrength.Text = "Line Attenuation"
        Me.lblSignalStrength.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalStrength.valrevexDpName = "Rcv Level"
        Me.lblSignalStrength.valrevexGrpIndex = 1
        '
        'SignalStatus
        '
        Me.SignalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SignalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SignalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalStatus.ForeColor = System.Drawing.Color.Black
        Me.SignalStatus.FormatToType = valrevexLabel.FormatType.None
        Me.SignalStatus.Location = New System.Drawing.Point(30, 86)
        Me.SignalStatus.Name = "SignalStatus"
        Me.SignalStatus.Size = New System.Drawing.Size(21, 21)
        Me.SignalStatus.TabIndex = 48
        Me.SignalStatus.Text = "-"
        Me.SignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SignalStatus.valrevexDisableBackColor = False
        Me.SignalStatus.valrevexDisableText = False
        Me.SignalStatus.valrevexDpName = "SignalStatus"
        Me.SignalStatus.valrevexGrpIndex = 1
        Me.SignalStatus.Visible = False
        '
        'SigStatus
        '
        Me.SigStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SigStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SigStatus.Location = New System.Drawing.Point(127, 37)
        Me.SigStatus.Name = "SigStatus"
        Me.SigStatus.Size = New System.Drawing.Size(104, 21)
        Me.SigStatus.TabIndex = 50
        Me.SigStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lx400Rst
        '
        Me.Lx400Rst.Appearance = System.Windows.Forms.Appearance.Button
        Me.Lx400Rst.BackColor = System.Drawing.SystemColors.Control
        Me.Lx400Rst.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lx400Rst.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx400Rst.ForeColor = System.Drawing.Color.Black
        Me.Lx400Rst.Location = New System.Drawing.Point(127, 92)
        Me.Lx400Rst.Name = "Lx400Rst"
        Me.Lx400Rst.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lx400Rst.Size = New System.Drawing.Size(104, 22)
        Me.Lx400Rst.TabIndex = 47
        Me.Lx400Rst.Text = "Reinitialize"
        Me.Lx400Rst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx400Rst.UseVisualStyleBackColor = False
        Me.Lx400Rst.valrevexAllowCheckedWhenDisabled = False
        Me.Lx400Rst.valrevexDisableBackColor = True
        Me.Lx400Rst.valrevexDisableText = False
        Me.Lx400Rst.valrevexDpName = "LXT400 Reset"
        Me.Lx400Rst.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup.Location = New System.Drawing.Point(8, 24)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(248, 43)
        Me.grbChannelSetup.TabIndex = 2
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
        Me.Channel.Location = New System.Drawing.Point(135, 16)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(106, 21)
        Me.Channel.TabIndex = 3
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
        Me.lblChannel.Location = New System.Drawing.Point(8, 16)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(146, 21)
        Me.lblChannel.TabIndex = 17
        Me.lblChannel.Text = "Channel"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel.valrevexDpName = "Channel"
        Me.lblChannel.valrevexGrpIndex = 1
        '
        'grbTestSetup
        '
        Me.grbTestSetup.Controls.Add(Me.PrbsResult)
        Me.grbTestSetup.Controls.Add(Me.lblPrbsResult)
        Me.grbTestSetup.Controls.Add(Me.AnalyzerMode)
        Me.grbTestSetup.Controls.Add(Me.lblAnalyzerMode)
        Me.grbTestSetup.Controls.Add(Me.GenStatusEnabled)
        Me.grbTestSetup.Controls.Add(Me.lblGenStatus)
        Me.grbTestSetup.Controls.Add(Me.PrbsReset)
        Me.grbTestSetup.Controls.Add(Me.PortMode)
        Me.grbTestSetup.Controls.Add(Me.lblPortMode)
        Me.grbTestSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTestSetup.Location = New System.Drawing.Point(8, 182)
        Me.grbTestSetup.Name = "grbTestSetup"
        Me.grbTestSetup.Size = New System.Drawing.Size(248, 136)
        Me.grbTestSetup.TabIndex = 22
        Me.grbTestSetup.TabStop = False
        Me.grbTestSetup.Text = " Tests"
        '
        'PrbsResult
        '
        Me.PrbsResult.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsResult.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsResult.ForeColor = System.Drawing.Color.Black
        Me.PrbsResult.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsResult.Location = New System.Drawing.Point(134, 82)
        Me.PrbsResult.Name = "PrbsResult"
        Me.PrbsResult.Size = New System.Drawing.Size(106, 21)
        Me.PrbsResult.TabIndex = 30
        Me.PrbsResult.Text = "-"
        Me.PrbsResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsResult.valrevexDisableBackColor = False
        Me.PrbsResult.valrevexDisableText = False
        Me.PrbsResult.valrevexDpName = "Prbs Result"
        Me.PrbsResult.valrevexGrpIndex = 1
        '
        'lblPrbsResult
        '
        Me.lblPrbsResult.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsResult.Location = New System.Drawing.Point(7, 82)
        Me.lblPrbsResult.Name = "lblPrbsResult"
        Me.lblPrbsResult.Size = New System.Drawing.Size(121, 21)
        Me.lblPrbsResult.TabIndex = 29
        Me.lblPrbsResult.Text = "Test Result"
        Me.lblPrbsResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsResult.valrevexDpName = "Prbs Result"
        Me.lblPrbsResult.valrevexGrpIndex = 1
        '
        'AnalyzerMode
        '
        Me.AnalyzerMode.BackColor = System.Drawing.SystemColors.Window
        Me.AnalyzerMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AnalyzerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalyzerMode.ForeColor = System.Drawing.Color.Black
        Me.AnalyzerMode.FormatToType = valrevexComboBox.FormatType.None
        Me.AnalyzerMode.ItemHeight = 13
        Me.AnalyzerMode.Location = New System.Drawing.Point(134, 60)
        Me.AnalyzerMode.MaxDropDownItems = 15
        Me.AnalyzerMode.Name = "AnalyzerMode"
        Me.AnalyzerMode.Size = New System.Drawing.Size(106, 21)
        Me.AnalyzerMode.TabIndex = 28
        Me.AnalyzerMode.ValuesToDiscard = Nothing
        Me.AnalyzerMode.ValuesToKeep = Nothing
        Me.AnalyzerMode.valrevexDisableText = False
        Me.AnalyzerMode.valrevexDpAdditionalValue = "-"
        Me.AnalyzerMode.valrevexDpMax = 0
        Me.AnalyzerMode.valrevexDpMin = 0
        Me.AnalyzerMode.valrevexDpName = "Analyzer Mode"
        Me.AnalyzerMode.valrevexGrpIndex = 1
        '
        'lblAnalyzerMode
        '
        Me.lblAnalyzerMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalyzerMode.Location = New System.Drawing.Point(7, 60)
        Me.lblAnalyzerMode.Name = "lblAnalyzerMode"
        Me.lblAnalyzerMode.Size = New System.Drawing.Size(121, 21)
        Me.lblAnalyzerMode.TabIndex = 27
        Me.lblAnalyzerMode.Text = "PRBS Analyzer"
        Me.lblAnalyzerMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAnalyzerMode.valrevexDpName = "Analyzer Mode"
        Me.lblAnalyzerMode.valrevexGrpIndex = 1
        '
        'GenStatusEnabled
        '
        Me.GenStatusEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.GenStatusEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GenStatusEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenStatusEnabled.ForeColor = System.Drawing.Color.Black
        Me.GenStatusEnabled.FormatToType = valrevexComboBox.FormatType.None
        Me.GenStatusEnabled.ItemHeight = 13
        Me.GenStatusEnabled.Location = New System.Drawing.Point(134, 38)
        Me.GenStatusEnabled.MaxDropDownItems = 15
        Me.GenStatusEnabled.Name = "GenStatusEnabled"
        Me.GenStatusEnabled.Size = New System.Drawing.Size(106, 21)
        Me.GenStatusEnabled.TabIndex = 26
        Me.GenStatusEnabled.ValuesToDiscard = Nothing
        Me.GenStatusEnabled.ValuesToKeep = Nothing
        Me.GenStatusEnabled.valrevexDisableText = False
        Me.GenStatusEnabled.valrevexDpAdditionalValue = "0"
        Me.GenStatusEnabled.valrevexDpMax = 0
        Me.GenStatusEnabled.valrevexDpMin = 0
        Me.GenStatusEnabled.valrevexDpName = "GenStatusEnabled"
        Me.GenStatusEnabled.valrevexGrpIndex = 1
        '
        'lblGenStatus
        '
        Me.lblGenStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenStatus.Location = New System.Drawing.Point(7, 38)
        Me.lblGenStatus.Name = "lblGenStatus"
        Me.lblGenStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblGenStatus.TabIndex = 25
        Me.lblGenStatus.Text = "PRBS Generator"
        Me.lblGenStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGenStatus.valrevexDpName = "GenStatusEnabled"
        Me.lblGenStatus.valrevexGrpIndex = 1
        '
        'PrbsReset
        '
        Me.PrbsReset.Appearance = System.Windows.Forms.Appearance.Button
        Me.PrbsReset.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsReset.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrbsReset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsReset.ForeColor = System.Drawing.Color.Black
        Me.PrbsReset.Location = New System.Drawing.Point(134, 108)
        Me.PrbsReset.Name = "PrbsReset"
        Me.PrbsReset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PrbsReset.Size = New System.Drawing.Size(106, 22)
        Me.PrbsReset.TabIndex = 31
        Me.PrbsReset.Text = "Reset Count"
        Me.PrbsReset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsReset.UseVisualStyleBackColor = False
        Me.PrbsReset.valrevexAllowCheckedWhenDisabled = False
        Me.PrbsReset.valrevexDisableBackColor = True
        Me.PrbsReset.valrevexDisableText = False
        Me.PrbsReset.valrevexDpName = "Prbs Reset"
        Me.PrbsReset.valrevexGrpIndex = 1
        '
        'PortMode
        '
        Me.PortMode.BackColor = System.Drawing.SystemColors.Window
        Me.PortMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortMode.ForeColor = System.Drawing.Color.Black
        Me.PortMode.FormatToType = valrevexComboBox.FormatType.None
        Me.PortMode.ItemHeight = 13
        Me.PortMode.Location = New System.Drawing.Point(134, 16)
        Me.PortMode.MaxDropDownItems = 15
        Me.PortMode.Name = "PortMode"
        Me.PortMode.Size = New System.Drawing.Size(106, 21)
        Me.PortMode.TabIndex = 24
        Me.PortMode.ValuesToDiscard = Nothing
        Me.PortMode.ValuesToKeep = Nothing
        Me.PortMode.valrevexDisableText = False
        Me.PortMode.valrevexDpAdditionalValue = "0"
        Me.PortMode.valrevexDpMax = 0
        Me.PortMode.valrevexDpMin = 0
        Me.PortMode.valrevexDpName = "Port Mode"
        Me.PortMode.valrevexGrpIndex = 1
        '
        'lblPortMode
        '
        Me.lblPortMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortMode.Location = New System.Drawing.Point(8, 16)
        Me.lblPortMode.Name = "lblPortMode"
        Me.lblPortMode.Size = New System.Drawing.Size(121, 21)
        Me.lblPortMode.TabIndex = 23
        Me.lblPortMode.Text = "Loopback"
        Me.lblPortMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortMode.valrevexDpName = "Port Mode"
        Me.lblPortMode.valrevexGrpIndex = 1
        '
        'grbBC96Setup
        '
        Me.grbBC96Setup.Controls.Add(Me.Addressable)
        Me.grbBC96Setup.Controls.Add(Me.CircuitAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblCircuitAddress)
        Me.grbBC96Setup.Controls.Add(Me.RcvdAddress)
        Me.grbBC96Setup.Controls.Add(Me.FarAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblFarAddress)
        Me.grbBC96Setup.Controls.Add(Me.AIS)
        Me.grbBC96Setup.Controls.Add(Me.lblRcvdAddress)
        Me.grbBC96Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBC96Setup.Location = New System.Drawing.Point(8, 68)
        Me.grbBC96Setup.Name = "grbBC96Setup"
        Me.grbBC96Setup.Size = New System.Drawing.Size(248, 110)
        Me.grbBC96Setup.TabIndex = 15
        Me.grbBC96Setup.TabStop = False
        Me.grbBC96Setup.Text = "Circuit Address"
        '
        'Addressable
        '
        Me.Addressable.BackColor = System.Drawing.SystemColors.Window
        Me.Addressable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Addressable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addressable.ForeColor = System.Drawing.Color.Black
        Me.Addressable.Location = New System.Drawing.Point(8, 16)
        Me.Addressable.Name = "Addressable"
        Me.Addressable.Size = New System.Drawing.Size(160, 21)
        Me.Addressable.TabIndex = 25
        Me.Addressable.Text = "Enable Circuit Address"
        Me.Addressable.UseVisualStyleBackColor = False
        Me.Addressable.valrevexAllowCheckedWhenDisabled = False
        Me.Addressable.valrevexDisableBackColor = False
        Me.Addressable.valrevexDisableText = False
        Me.Addressable.valrevexDpName = "Addressable"
        Me.Addressable.valrevexGrpIndex = 1
        '
        'CircuitAddress
        '
        Me.CircuitAddress.BackColor = System.Drawing.SystemColors.Control
        Me.CircuitAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CircuitAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.CircuitAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CircuitAddress.Location = New System.Drawing.Point(154, 38)
        Me.CircuitAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.CircuitAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.CircuitAddress.Name = "CircuitAddress"
        Me.CircuitAddress.ReadOnly = True
        Me.CircuitAddress.Size = New System.Drawing.Size(85, 21)
        Me.CircuitAddress.TabIndex = 17
        Me.CircuitAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CircuitAddress.valrevexDisableText = True
        Me.CircuitAddress.valrevexDpMax = 4095
        Me.CircuitAddress.valrevexDpMin = 1
        Me.CircuitAddress.valrevexDpName = "Xmt Address"
        Me.CircuitAddress.valrevexGrpIndex = 1
        '
        'lblCircuitAddress
        '
        Me.lblCircuitAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCircuitAddress.Location = New System.Drawing.Point(7, 38)
        Me.lblCircuitAddress.Name = "lblCircuitAddress"
        Me.lblCircuitAddress.Size = New System.Drawing.Size(147, 21)
        Me.lblCircuitAddress.TabIndex = 16
        Me.lblCircuitAddress.Text = "Transmit Address"
        Me.lblCircuitAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCircuitAddress.valrevexDpName = "Xmt Address"
        Me.lblCircuitAddress.valrevexGrpIndex = 1
        '
        'RcvdAddress
        '
        Me.RcvdAddress.BackColor = System.Drawing.SystemColors.Control
        Me.RcvdAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvdAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvdAddress.ForeColor = System.Drawing.Color.Black
        Me.RcvdAddress.FormatToType = valrevexLabel.FormatType.None
        Me.RcvdAddress.Location = New System.Drawing.Point(154, 82)
        Me.RcvdAddress.Name = "RcvdAddress"
        Me.RcvdAddress.Size = New System.Drawing.Size(85, 21)
        Me.RcvdAddress.TabIndex = 21
        Me.RcvdAddress.Text = "-"
        Me.RcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvdAddress.valrevexDisableBackColor = True
        Me.RcvdAddress.valrevexDisableText = True
        Me.RcvdAddress.valrevexDpName = "Rcv Address"
        Me.RcvdAddress.valrevexGrpIndex = 1
        '
        'FarAddress
        '
        Me.FarAddress.BackColor = System.Drawing.SystemColors.Control
        Me.FarAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.FarAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarAddress.Location = New System.Drawing.Point(154, 60)
        Me.FarAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarAddress.Name = "FarAddress"
        Me.FarAddress.ReadOnly = True
        Me.FarAddress.Size = New System.Drawing.Size(85, 21)
        Me.FarAddress.TabIndex = 19
        Me.FarAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarAddress.valrevexDisableText = True
        Me.FarAddress.valrevexDpMax = 4095
        Me.FarAddress.valrevexDpMin = 1
        Me.FarAddress.valrevexDpName = "Exp Address"
        Me.FarAddress.valrevexGrpIndex = 1
        '
        'lblFarAddress
        '
        Me.lblFarAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarAddress.Location = New System.Drawing.Point(7, 60)
        Me.lblFarAddress.Name = "lblFarAddress"
        Me.lblFarAddress.Size = New System.Drawing.Size(147, 21)
        Me.lblFarAddress.TabIndex = 18
        Me.lblFarAddress.Text = "Expected Address"
        Me.lblFarAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarAddress.valrevexDpName = "Exp Address"
        Me.lblFarAddress.valrevexGrpIndex = 1
        '
        'AIS
        '
        Me.AIS.BackColor = System.Drawing.SystemColors.Control
        Me.AIS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AIS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AIS.ForeColor = System.Drawing.Color.Black
        Me.AIS.FormatToType = valrevexLabel.FormatType.None
        Me.AIS.Location = New System.Drawing.Point(154, 82)
        Me.AIS.Name = "AIS"
        Me.AIS.Size = New System.Drawing.Size(85, 21)
        Me.AIS.TabIndex = 24
        Me.AIS.Text = "-"
        Me.AIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AIS.valrevexDisableBackColor = False
        Me.AIS.valrevexDisableText = False
        Me.AIS.valrevexDpName = "AIS"
        Me.AIS.valrevexGrpIndex = 1
        Me.AIS.Visible = False
        '
        'lblRcvdAddress
        '
        Me.lblRcvdAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvdAddress.Location = New System.Drawing.Point(8, 82)
        Me.lblRcvdAddress.Name = "lblRcvdAddress"
        Me.lblRcvdAddress.Size = New System.Drawing.Size(147, 21)
        Me.lblRcvdAddress.TabIndex = 20
        Me.lblRcvdAddress.Text = "Received Address"
        Me.lblRcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvdAddress.valrevexDpName = "Rcv Address"
        Me.lblRcvdAddress.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.ShelfClock)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblShelfClock)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(264, 295)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(240, 70)
        Me.grbUnitMonitor.TabIndex = 54
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Unit Monitor"
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(123, 40)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(108, 21)
        Me.UnitTemperature.TabIndex = 58
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "Unit Temperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'ShelfClock
        '
        Me.ShelfClock.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfClock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfClock.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfClock.ForeColor = System.Drawing.Color.Black
        Me.ShelfClock.FormatToType = valrevexLabel.FormatType.None
        Me.ShelfClock.Location = New System.Drawing.Point(123, 16)
        Me.ShelfClock.Name = "ShelfClock"
        Me.ShelfClock.Size = New System.Drawing.Size(108, 21)
        Me.ShelfClock.TabIndex = 56
        Me.ShelfClock.Text = "-"
        Me.ShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfClock.valrevexDisableBackColor = False
        Me.ShelfClock.valrevexDisableText = False
        Me.ShelfClock.valrevexDpName = "Unit Status"
        Me.ShelfClock.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 40)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(114, 21)
        Me.lblUnitTemperature.TabIndex = 57
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "Unit Temperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblShelfClock
        '
        Me.lblShelfClock.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblShelfClock.Location = New System.Drawing.Point(8, 16)
        Me.lblShelfClock.Name = "lblShelfClock"
        Me.lblShelfClock.Size = New System.Drawing.Size(114, 21)
        Me.lblShelfClock.TabIndex = 55
        Me.lblShelfClock.Text = "Unit Status"
        Me.lblShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelfClock.valrevexDpName = "Unit Status"
        Me.lblShelfClock.valrevexGrpIndex = 1
        '
        'RcvStatus
        '
        Me.RcvStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus.Location = New System.Drawing.Point(123, 40)
        Me.RcvStatus.Name = "RcvStatus"
        Me.RcvStatus.Size = New System.Drawing.Size(108, 21)
        Me.RcvStatus.TabIndex = 53
        Me.RcvStatus.Text = "-"
        Me.RcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus.valrevexDisableBackColor = False
        Me.RcvStatus.valrevexDisableText = False
        Me.RcvStatus.valrevexDpName = "Rcv Status"
        Me.RcvStatus.valrevexGrpIndex = 1
        '
        'XmtStatus
        '
        Me.XmtStatus.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus.FormatToType = valrevexLabel.FormatType.None
        Me.XmtStatus.Location = New System.Drawing.Point(123, 16)
        Me.XmtStatus.Name = "XmtStatus"
        Me.XmtStatus.Size = New System.Drawing.Size(108, 21)
        Me.XmtStatus.TabIndex = 51
        Me.XmtStatus.Text = "-"
        Me.XmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus.valrevexDisableBackColor = False
        Me.XmtStatus.valrevexDisableText = False
        Me.XmtStatus.valrevexDpName = "Xmt Status"
        Me.XmtStatus.valrevexGrpIndex = 1
        '
        'lblRcvStatus
        '
        Me.lblRcvStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvStatus.Location = New System.Drawing.Point(8, 40)
        Me.lblRcvStatus.Name = "lblRcvStatus"
        Me.lblRcvStatus.Size = New System.Drawing.Size(114, 21)
        Me.lblRcvStatus.TabIndex = 52
        Me.lblRcvStatus.Text = "RCV Data Status"
        Me.lblRcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvStatus.valrevexDpName = "Rcv Status"
        Me.lblRcvStatus.valrevexGrpIndex = 1
        '
        'lblXmtStatus
        '
        Me.lblXmtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtStatus.Location = New System.Drawing.Point(8, 16)
        Me.lblXmtStatus.Name = "lblXmtStatus"
        Me.lblXmtStatus.Size = New System.Drawing.Size(114, 21)
        Me.lblXmtStatus.TabIndex = 50
        Me.lblXmtStatus.Text = "XMT Data Status"
        Me.lblXmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtStatus.valrevexDpName = "Xmt Status"
        Me.lblXmtStatus.valrevexGrpIndex = 1
        '
        'grbDataMonitor
        '
        Me.grbDataMonitor.Controls.Add(Me.RcvStatus)
        Me.grbDataMonitor.Controls.Add(Me.XmtStatus)
        Me.grbDataMonitor.Controls.Add(Me.lblRcvStatus)
        Me.grbDataMonitor.Controls.Add(Me.lblXmtStatus)
        Me.grbDataMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDataMonitor.Location = New System.Drawing.Point(264, 206)
        Me.grbDataMonitor.Name = "grbDataMonitor"
        Me.grbDataMonitor.Size = New System.Drawing.Size(240, 70)
        Me.grbDataMonitor.TabIndex = 49
        Me.grbDataMonitor.TabStop = False
        Me.grbDataMonitor.Text = " Data Monitor"
        '
        'Ocudp
        '
        Me.Controls.Add(Me.grbDataMonitor)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Controls.Add(Me.grbBC96Setup)
        Me.Controls.Add(Me.grbTestSetup)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbLineMonitor)
        Me.Controls.Add(Me.grbAddress)
        Me.Controls.Add(Me.grbLineSetup)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "Ocudp"
        Me.Size = New System.Drawing.Size(510, 420)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbLineSetup, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.grbLineMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.grbTestSetup, 0)
        Me.Controls.SetChildIndex(Me.grbBC96Setup, 0)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbDataMonitor, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbLineSetup.ResumeLayout(False)
        Me.grbLineMonitor.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbTestSetup.ResumeLayout(False)
        Me.grbBC96Setup.ResumeLayout(False)
        CType(Me.CircuitAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbDataMonitor.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
