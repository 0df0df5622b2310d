<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NX64F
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
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents Rate As valrevexComboBox
    Friend WithEvents lblRate As valrevexHeader
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FiberStatus As valrevexLabel
    Friend WithEvents lblFiberStatus As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents Channel1 As valrevexComboBox
    Friend WithEvents Channel3 As valrevexComboBox
    Friend WithEvents Channel2 As valrevexComboBox
    Friend WithEvents Channel6 As valrevexComboBox
    Friend WithEvents Channel5 As valrevexComboBox
    Friend WithEvents Channel4 As valrevexComboBox
    Friend WithEvents Channel7 As valrevexComboBox
    Friend WithEvents Channel9 As valrevexComboBox
    Friend WithEvents Channel8 As valrevexComboBox
    Friend WithEvents Channel11 As valrevexComboBox
    Friend WithEvents Channel10 As valrevexComboBox
    Friend WithEvents Channel12 As valrevexComboBox
    Friend WithEvents grbPortSetup As System.Windows.Forms.GroupBox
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AIS As valrevexLabel
    Friend WithEvents SignalStatus As valrevexLabel
    Friend WithEvents lblSignalStatus As valrevexHeader
    Friend WithEvents EnableChannelMismatch As valrevexCheckBox
    Friend WithEvents EnableChannelMismatch2 As System.Windows.Forms.CheckBox
    Friend WithEvents Addressable As valrevexCheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbPortSetup = New System.Windows.Forms.GroupBox()
        Me.Rate = New valrevexComboBox()
        Me.lblRate = New valrevexHeader()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SignalStatus = New valrevexLabel()
        Me.lblSignalStatus = New valrevexHeader()
        Me.FiberStatus = New valrevexLabel()
        Me.lblFiberStatus = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.Channel1 = New valrevexComboBox()
        Me.Channel3 = New valrevexComboBox()
        Me.Channel2 = New valrevexComboBox()
        Me.Channel6 = New valrevexComboBox()
        Me.Channel5 = New valrevexComboBox()
        Me.Channel4 = New valrevexComboBox()
        Me.Channel7 = New valrevexComboBox()
        Me.Channel9 = New valrevexComboBox()
        Me.Channel8 = New valrevexComboBox()
        Me.Channel11 = New valrevexComboBox()
        Me.Channel10 = New valrevexComboBox()
        Me.Channel12 = New valrevexComboBox()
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
        Me.EnableChannelMismatch2 = New System.Windows.Forms.CheckBox()
        Me.EnableChannelMismatch = New valrevexCheckBox()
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPortSetup.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbTestSetup.SuspendLayout()
        Me.grbBC96Setup.SuspendLayout()
        CType(Me.CircuitAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbUnitMonitor.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(510, 24)
        Me.lblUnitName.Text = "Data-Nx64F (86464-02)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(8, 417)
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
        Me.grbAddress.Location = New System.Drawing.Point(8, 364)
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
        Me.lblShelf.Size = New System.Drawing.Size(49, 21)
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
        Me.lblRack.Size = New System.Drawing.Size(49, 21)
        Me.lblRack.TabIndex = 33
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbPortSetup
        '
        Me.grbPortSetup.Controls.Add(Me.Rate)
        Me.grbPortSetup.Controls.Add(Me.lblRate)
        Me.grbPortSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSetup.Location = New System.Drawing.Point(263, 80)
        Me.grbPortSetup.Name = "grbPortSetup"
        Me.grbPortSetup.Size = New System.Drawing.Size(240, 44)
        Me.grbPortSetup.TabIndex = 41
        Me.grbPortSetup.TabStop = False
        Me.grbPortSetup.Text = " Port Setup"
        '
        'Rate
        '
        Me.Rate.BackColor = System.Drawing.SystemColors.Window
        Me.Rate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Rate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rate.ForeColor = System.Drawing.Color.Black
        Me.Rate.FormatToType = valrevexComboBox.FormatType.None
        Me.Rate.ItemHeight = 13
        Me.Rate.Location = New System.Drawing.Point(147, 16)
        Me.Rate.MaxDropDownItems = 15
        Me.Rate.Name = "Rate"
        Me.Rate.Size = New System.Drawing.Size(85, 21)
        Me.Rate.TabIndex = 43
        Me.Rate.ValuesToDiscard = Nothing
        Me.Rate.ValuesToKeep = Nothing
        Me.Rate.valrevexDisableText = False
        Me.Rate.valrevexDpAdditionalValue = "-"
        Me.Rate.valrevexDpMax = 0
        Me.Rate.valrevexDpMin = 0
        Me.Rate.valrevexDpName = "Rate"
        Me.Rate.valrevexGrpIndex = 1
        '
        'lblRate
        '
        Me.lblRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRate.Location = New System.Drawing.Point(7, 16)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(153, 21)
        Me.lblRate.TabIndex = 42
        Me.lblRate.Text = "Data Rate"
        Me.lblRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRate.valrevexDpName = "Rate"
        Me.lblRate.valrevexGrpIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SignalStatus)
        Me.GroupBox2.Controls.Add(Me.lblSignalStatus)
        Me.GroupBox2.Controls.Add(Me.FiberStatus)
        Me.GroupBox2.Controls.Add(Me.lblFiberStatus)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(264, 135)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 80)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fibre Monitor"
        '
        'SignalStatus
        '
        Me.SignalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SignalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SignalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalStatus.ForeColor = System.Drawing.Color.Black
        Me.SignalStatus.FormatToType = valrevexLabel.FormatType.None
        Me.SignalStatus.Location = New System.Drawing.Point(124, 49)
        Me.SignalStatus.Name = "SignalStatus"
        Me.SignalStatus.Size = New System.Drawing.Size(104, 21)
        Me.SignalStatus.TabIndex = 48
        Me.SignalStatus.Text = "-"
        Me.SignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SignalStatus.valrevexDisableBackColor = False
        Me.SignalStatus.valrevexDisableText = False
        Me.SignalStatus.valrevexDpName = "Signal Status"
        Me.SignalStatus.valrevexGrpIndex = 1
        '
        'lblSignalStatus
        '
        Me.lblSignalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalStatus.Location = New System.Drawing.Point(7, 49)
        Me.lblSignalStatus.Name = "lblSignalStatus"
        Me.lblSignalStatus.Size = New System.Drawing.Size(137, 21)
        Me.lblSignalStatus.TabIndex = 47
        Me.lblSignalStatus.Text = "Signal Status"
        Me.lblSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalStatus.valrevexDpName = "Signal Status"
        Me.lblSignalStatus.valrevexGrpIndex = 1
        '
        'FiberStatus
        '
        Me.FiberStatus.BackColor = System.Drawing.SystemColors.Control
        Me.FiberStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberStatus.ForeColor = System.Drawing.Color.Black
        Me.FiberStatus.FormatToType = valrevexLabel.FormatType.None
        Me.FiberStatus.Location = New System.Drawing.Point(124, 24)
        Me.FiberStatus.Name = "FiberStatus"
        Me.FiberStatus.Size = New System.Drawing.Size(104, 21)
        Me.FiberStatus.TabIndex = 46
        Me.FiberStatus.Text = "-"
        Me.FiberStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberStatus.valrevexDisableBackColor = False
        Me.FiberStatus.valrevexDisableText = False
        Me.FiberStatus.valrevexDpName = "Fiber Status"
        Me.FiberStatus.valrevexGrpIndex = 1
        '
        'lblFiberStatus
        '
        Me.lblFiberStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiberStatus.Location = New System.Drawing.Point(7, 24)
        Me.lblFiberStatus.Name = "lblFiberStatus"
        Me.lblFiberStatus.Size = New System.Drawing.Size(137, 21)
        Me.lblFiberStatus.TabIndex = 45
        Me.lblFiberStatus.Text = "Optical Input Level"
        Me.lblFiberStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFiberStatus.valrevexDpName = "Fiber Status"
        Me.lblFiberStatus.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel1)
        Me.grbChannelSetup.Controls.Add(Me.Channel3)
        Me.grbChannelSetup.Controls.Add(Me.Channel2)
        Me.grbChannelSetup.Controls.Add(Me.Channel6)
        Me.grbChannelSetup.Controls.Add(Me.Channel5)
        Me.grbChannelSetup.Controls.Add(Me.Channel4)
        Me.grbChannelSetup.Controls.Add(Me.Channel7)
        Me.grbChannelSetup.Controls.Add(Me.Channel9)
        Me.grbChannelSetup.Controls.Add(Me.Channel8)
        Me.grbChannelSetup.Controls.Add(Me.Channel11)
        Me.grbChannelSetup.Controls.Add(Me.Channel10)
        Me.grbChannelSetup.Controls.Add(Me.Channel12)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup.Location = New System.Drawing.Point(8, 24)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(496, 48)
        Me.grbChannelSetup.TabIndex = 2
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'Channel1
        '
        Me.Channel1.BackColor = System.Drawing.SystemColors.Window
        Me.Channel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel1.ForeColor = System.Drawing.Color.Black
        Me.Channel1.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel1.ItemHeight = 13
        Me.Channel1.Location = New System.Drawing.Point(9, 17)
        Me.Channel1.MaxDropDownItems = 26
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(38, 21)
        Me.Channel1.TabIndex = 3
        Me.Channel1.ValuesToDiscard = Nothing
        Me.Channel1.ValuesToKeep = Nothing
        Me.Channel1.valrevexDisableText = False
        Me.Channel1.valrevexDpAdditionalValue = "-"
        Me.Channel1.valrevexDpFillType = 1
        Me.Channel1.valrevexDpMax = 24
        Me.Channel1.valrevexDpMin = 1
        Me.Channel1.valrevexDpName = "Channel"
        Me.Channel1.valrevexGrpIndex = 1
        '
        'Channel3
        '
        Me.Channel3.BackColor = System.Drawing.SystemColors.Window
        Me.Channel3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel3.ForeColor = System.Drawing.Color.Black
        Me.Channel3.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel3.ItemHeight = 13
        Me.Channel3.Location = New System.Drawing.Point(89, 17)
        Me.Channel3.MaxDropDownItems = 26
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(38, 21)
        Me.Channel3.TabIndex = 5
        Me.Channel3.ValuesToDiscard = Nothing
        Me.Channel3.ValuesToKeep = Nothing
        Me.Channel3.valrevexDisableText = False
        Me.Channel3.valrevexDpAdditionalValue = "-"
        Me.Channel3.valrevexDpArrayIndex = 2
        Me.Channel3.valrevexDpFillType = 1
        Me.Channel3.valrevexDpMax = 24
        Me.Channel3.valrevexDpMin = 1
        Me.Channel3.valrevexDpName = "Channel"
        Me.Channel3.valrevexGrpIndex = 1
        '
        'Channel2
        '
        Me.Channel2.BackColor = System.Drawing.SystemColors.Window
        Me.Channel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel2.ForeColor = System.Drawing.Color.Black
        Me.Channel2.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel2.ItemHeight = 13
        Me.Channel2.Location = New System.Drawing.Point(49, 17)
        Me.Channel2.MaxDropDownItems = 26
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(38, 21)
        Me.Channel2.TabIndex = 4
        Me.Channel2.ValuesToDiscard = Nothing
        Me.Channel2.ValuesToKeep = Nothing
        Me.Channel2.valrevexDisableText = False
        Me.Channel2.valrevexDpAdditionalValue = "-"
        Me.Channel2.valrevexDpArrayIndex = 1
        Me.Channel2.valrevexDpFillType = 1
        Me.Channel2.valrevexDpMax = 24
        Me.Channel2.valrevexDpMin = 1
        Me.Channel2.valrevexDpName = "Channel"
        Me.Channel2.valrevexGrpIndex = 1
        '
        'Channel6
        '
        Me.Channel6.BackColor = System.Drawing.SystemColors.Window
        Me.Channel6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel6.ForeColor = System.Drawing.Color.Black
        Me.Channel6.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel6.ItemHeight = 13
        Me.Channel6.Location = New System.Drawing.Point(209, 17)
        Me.Channel6.MaxDropDownItems = 26
        Me.Channel6.Name = "Channel6"
        Me.Channel6.Size = New System.Drawing.Size(38, 21)
        Me.Channel6.TabIndex = 8
        Me.Channel6.ValuesToDiscard = Nothing
        Me.Channel6.ValuesToKeep = Nothing
        Me.Channel6.valrevexDisableText = False
        Me.Channel6.valrevexDpAdditionalValue = "-"
        Me.Channel6.valrevexDpArrayIndex = 5
        Me.Channel6.valrevexDpFillType = 1
        Me.Channel6.valrevexDpMax = 24
        Me.Channel6.valrevexDpMin = 1
        Me.Channel6.valrevexDpName = "Channel"
        Me.Channel6.valrevexGrpIndex = 1
        '
        'Channel5
        '
        Me.Channel5.BackColor = System.Drawing.SystemColors.Window
        Me.Channel5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel5.ForeColor = System.Drawing.Color.Black
        Me.Channel5.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel5.ItemHeight = 13
        Me.Channel5.Location = New System.Drawing.Point(169, 17)
        Me.Channel5.MaxDropDownItems = 26
        Me.Channel5.Name = "Channel5"
        Me.Channel5.Size = New System.Drawing.Size(38, 21)
        Me.Channel5.TabIndex = 7
        Me.Channel5.ValuesToDiscard = Nothing
        Me.Channel5.ValuesToKeep = Nothing
        Me.Channel5.valrevexDisableText = False
        Me.Channel5.valrevexDpAdditionalValue = "-"
        Me.Channel5.valrevexDpArrayIndex = 4
        Me.Channel5.valrevexDpFillType = 1
        Me.Channel5.valrevexDpMax = 24
        Me.Channel5.valrevexDpMin = 1
        Me.Channel5.valrevexDpName = "Channel"
        Me.Channel5.valrevexGrpIndex = 1
        '
        'Channel4
        '
        Me.Channel4.BackColor = System.Drawing.SystemColors.Window
        Me.Channel4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel4.ForeColor = System.Drawing.Color.Black
        Me.Channel4.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel4.ItemHeight = 13
        Me.Channel4.Location = New System.Drawing.Point(129, 17)
        Me.Channel4.MaxDropDownItems = 26
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(38, 21)
        Me.Channel4.TabIndex = 6
        Me.Channel4.ValuesToDiscard = Nothing
        Me.Channel4.ValuesToKeep = Nothing
        Me.Channel4.valrevexDisableText = False
        Me.Channel4.valrevexDpAdditionalValue = "-"
        Me.Channel4.valrevexDpArrayIndex = 3
        Me.Channel4.valrevexDpFillType = 1
        Me.Channel4.valrevexDpMax = 24
        Me.Channel4.valrevexDpMin = 1
        Me.Channel4.valrevexDpName = "Channel"
        Me.Channel4.valrevexGrpIndex = 1
        '
        'Channel7
        '
        Me.Channel7.BackColor = System.Drawing.SystemColors.Window
        Me.Channel7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel7.ForeColor = System.Drawing.Color.Black
        Me.Channel7.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel7.ItemHeight = 13
        Me.Channel7.Location = New System.Drawing.Point(249, 17)
        Me.Channel7.MaxDropDownItems = 26
        Me.Channel7.Name = "Channel7"
        Me.Channel7.Size = New System.Drawing.Size(38, 21)
        Me.Channel7.TabIndex = 9
        Me.Channel7.ValuesToDiscard = Nothing
        Me.Channel7.ValuesToKeep = Nothing
        Me.Channel7.valrevexDisableText = False
        Me.Channel7.valrevexDpAdditionalValue = "-"
        Me.Channel7.valrevexDpArrayIndex = 6
        Me.Channel7.valrevexDpFillType = 1
        Me.Channel7.valrevexDpMax = 24
        Me.Channel7.valrevexDpMin = 1
        Me.Channel7.valrevexDpName = "Channel"
        Me.Channel7.valrevexGrpIndex = 1
        '
        'Channel9
        '
        Me.Channel9.BackColor = System.Drawing.SystemColors.Window
        Me.Channel9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel9.ForeColor = System.Drawing.Color.Black
        Me.Channel9.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel9.ItemHeight = 13
        Me.Channel9.Location = New System.Drawing.Point(329, 17)
        Me.Channel9.MaxDropDownItems = 26
        Me.Channel9.Name = "Channel9"
        Me.Channel9.Size = New System.Drawing.Size(38, 21)
        Me.Channel9.TabIndex = 11
        Me.Channel9.ValuesToDiscard = Nothing
        Me.Channel9.ValuesToKeep = Nothing
        Me.Channel9.valrevexDisableText = False
        Me.Channel9.valrevexDpAdditionalValue = "-"
        Me.Channel9.valrevexDpArrayIndex = 8
        Me.Channel9.valrevexDpFillType = 1
        Me.Channel9.valrevexDpMax = 24
        Me.Channel9.valrevexDpMin = 1
        Me.Channel9.valrevexDpName = "Channel"
        Me.Channel9.valrevexGrpIndex = 1
        '
        'Channel8
        '
        Me.Channel8.BackColor = System.Drawing.SystemColors.Window
        Me.Channel8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel8.ForeColor = System.Drawing.Color.Black
        Me.Channel8.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel8.ItemHeight = 13
        Me.Channel8.Location = New System.Drawing.Point(289, 17)
        Me.Channel8.MaxDropDownItems = 26
        Me.Channel8.Name = "Channel8"
        Me.Channel8.Size = New System.Drawing.Size(38, 21)
        Me.Channel8.TabIndex = 10
        Me.Channel8.ValuesToDiscard = Nothing
        Me.Channel8.ValuesToKeep = Nothing
        Me.Channel8.valrevexDisableText = False
        Me.Channel8.valrevexDpAdditionalValue = "-"
        Me.Channel8.valrevexDpArrayIndex = 7
        Me.Channel8.valrevexDpFillType = 1
        Me.Channel8.valrevexDpMax = 24
        Me.Channel8.valrevexDpMin = 1
        Me.Channel8.valrevexDpName = "Channel"
        Me.Channel8.valrevexGrpIndex = 1
        '
        'Channel11
        '
        Me.Channel11.BackColor = System.Drawing.SystemColors.Window
        Me.Channel11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel11.ForeColor = System.Drawing.Color.Black
        Me.Channel11.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel11.ItemHeight = 13
        Me.Channel11.Location = New System.Drawing.Point(409, 17)
        Me.Channel11.MaxDropDownItems = 26
        Me.Channel11.Name = "Channel11"
        Me.Channel11.Size = New System.Drawing.Size(38, 21)
        Me.Channel11.TabIndex = 13
        Me.Channel11.ValuesToDiscard = Nothing
        Me.Channel11.ValuesToKeep = Nothing
        Me.Channel11.valrevexDisableText = False
        Me.Channel11.valrevexDpAdditionalValue = "-"
        Me.Channel11.valrevexDpArrayIndex = 10
        Me.Channel11.valrevexDpFillType = 1
        Me.Channel11.valrevexDpMax = 24
        Me.Channel11.valrevexDpMin = 1
        Me.Channel11.valrevexDpName = "Channel"
        Me.Channel11.valrevexGrpIndex = 1
        '
        'Channel10
        '
        Me.Channel10.BackColor = System.Drawing.SystemColors.Window
        Me.Channel10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel10.ForeColor = System.Drawing.Color.Black
        Me.Channel10.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel10.ItemHeight = 13
        Me.Channel10.Location = New System.Drawing.Point(369, 17)
        Me.Channel10.MaxDropDownItems = 26
        Me.Channel10.Name = "Channel10"
        Me.Channel10.Size = New System.Drawing.Size(38, 21)
        Me.Channel10.TabIndex = 12
        Me.Channel10.ValuesToDiscard = Nothing
        Me.Channel10.ValuesToKeep = Nothing
        Me.Channel10.valrevexDisableText = False
        Me.Channel10.valrevexDpAdditionalValue = "-"
        Me.Channel10.valrevexDpArrayIndex = 9
        Me.Channel10.valrevexDpFillType = 1
        Me.Channel10.valrevexDpMax = 24
        Me.Channel10.valrevexDpMin = 1
        Me.Channel10.valrevexDpName = "Channel"
        Me.Channel10.valrevexGrpIndex = 1
        '
        'Channel12
        '
        Me.Channel12.BackColor = System.Drawing.SystemColors.Window
        Me.Channel12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel12.ForeColor = System.Drawing.Color.Black
        Me.Channel12.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel12.ItemHeight = 13
        Me.Channel12.Location = New System.Drawing.Point(449, 17)
        Me.Channel12.MaxDropDownItems = 26
        Me.Channel12.Name = "Channel12"
        Me.Channel12.Size = New System.Drawing.Size(38, 21)
        Me.Channel12.TabIndex = 14
        Me.Channel12.ValuesToDiscard = Nothing
        Me.Channel12.ValuesToKeep = Nothing
        Me.Channel12.valrevexDisableText = False
        Me.Channel12.valrevexDpAdditionalValue = "-"
        Me.Channel12.valrevexDpArrayIndex = 11
        Me.Channel12.valrevexDpFillType = 1
        Me.Channel12.valrevexDpMax = 24
        Me.Channel12.valrevexDpMin = 1
        Me.Channel12.valrevexDpName = "Channel"
        Me.Channel12.valrevexGrpIndex = 1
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
        Me.grbTestSetup.Location = New System.Drawing.Point(8, 220)
        Me.grbTestSetup.Name = "grbTestSetup"
        Me.grbTestSetup.Size = New System.Drawing.Size(248, 138)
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
        Me.PrbsResult.Location = New System.Drawing.Point(129, 83)
        Me.PrbsResult.Name = "PrbsResult"
        Me.PrbsResult.Size = New System.Drawing.Size(110, 21)
        Me.PrbsResult.TabIndex = 30
        Me.PrbsResult.Text = "-"
        Me.PrbsResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsResult.valrevexDisableBackColor = False
        Me.PrbsResult.valrevexDisableText = False
        Me.PrbsResult.valrevexDpName = "PrbsResult"
        Me.PrbsResult.valrevexGrpIndex = 1
        '
        'lblPrbsResult
        '
        Me.lblPrbsResult.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsResult.Location = New System.Drawing.Point(7, 83)
        Me.lblPrbsResult.Name = "lblPrbsResult"
        Me.lblPrbsResult.Size = New System.Drawing.Size(124, 21)
        Me.lblPrbsResult.TabIndex = 29
        Me.lblPrbsResult.Text = "Test Result"
        Me.lblPrbsResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsResult.valrevexDpName = "PrbsResult"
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
        Me.AnalyzerMode.Location = New System.Drawing.Point(129, 61)
        Me.AnalyzerMode.MaxDropDownItems = 15
        Me.AnalyzerMode.Name = "AnalyzerMode"
        Me.AnalyzerMode.Size = New System.Drawing.Size(110, 21)
        Me.AnalyzerMode.TabIndex = 28
        Me.AnalyzerMode.ValuesToDiscard = Nothing
        Me.AnalyzerMode.ValuesToKeep = Nothing
        Me.AnalyzerMode.valrevexDisableText = False
        Me.AnalyzerMode.valrevexDpAdditionalValue = "-"
        Me.AnalyzerMode.valrevexDpMax = 0
        Me.AnalyzerMode.valrevexDpMin = 0
        Me.AnalyzerMode.valrevexDpName = "AnalyzerMode"
        Me.AnalyzerMode.valrevexGrpIndex = 1
        '
        'lblAnalyzerMode
        '
        Me.lblAnalyzerMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalyzerMode.Location = New System.Drawing.Point(7, 61)
        Me.lblAnalyzerMode.Name = "lblAnalyzerMode"
        Me.lblAnalyzerMode.Size = New System.Drawing.Size(124, 21)
        Me.lblAnalyzerMode.TabIndex = 27
        Me.lblAnalyzerMode.Text = "PRBS Analyzer"
        Me.lblAnalyzerMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAnalyzerMode.valrevexDpName = "AnalyzerMode"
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
        Me.GenStatusEnabled.Location = New System.Drawing.Point(129, 39)
        Me.GenStatusEnabled.MaxDropDownItems = 15
        Me.GenStatusEnabled.Name = "GenStatusEnabled"
        Me.GenStatusEnabled.Size = New System.Drawing.Size(110, 21)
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
        Me.lblGenStatus.Location = New System.Drawing.Point(7, 39)
        Me.lblGenStatus.Name = "lblGenStatus"
        Me.lblGenStatus.Size = New System.Drawing.Size(124, 21)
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
        Me.PrbsReset.Location = New System.Drawing.Point(128, 109)
        Me.PrbsReset.Name = "PrbsReset"
        Me.PrbsReset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PrbsReset.Size = New System.Drawing.Size(112, 22)
        Me.PrbsReset.TabIndex = 31
        Me.PrbsReset.Text = "Reset Count"
        Me.PrbsReset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsReset.UseVisualStyleBackColor = False
        Me.PrbsReset.valrevexAllowCheckedWhenDisabled = False
        Me.PrbsReset.valrevexDisableBackColor = True
        Me.PrbsReset.valrevexDisableText = False
        Me.PrbsReset.valrevexDpName = "PrbsReset"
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
        Me.PortMode.Location = New System.Drawing.Point(129, 17)
        Me.PortMode.MaxDropDownItems = 15
        Me.PortMode.Name = "PortMode"
        Me.PortMode.Size = New System.Drawing.Size(110, 21)
        Me.PortMode.TabIndex = 24
        Me.PortMode.ValuesToDiscard = Nothing
        Me.PortMode.ValuesToKeep = Nothing
        Me.PortMode.valrevexDisableText = False
        Me.PortMode.valrevexDpAdditionalValue = "0"
        Me.PortMode.valrevexDpMax = 0
        Me.PortMode.valrevexDpMin = 0
        Me.PortMode.valrevexDpName = "PortMode"
        Me.PortMode.valrevexGrpIndex = 1
        '
        'lblPortMode
        '
        Me.lblPortMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortMode.Location = New System.Drawing.Point(8, 17)
        Me.lblPortMode.Name = "lblPortMode"
        Me.lblPortMode.Size = New System.Drawing.Size(124, 21)
        Me.lblPortMode.TabIndex = 23
        Me.lblPortMode.Text = "Loopback"
        Me.lblPortMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortMode.valrevexDpName = "PortMode"
        Me.lblPortMode.valrevexGrpIndex = 1
        '
        'grbBC96Setup
        '
        Me.grbBC96Setup.Controls.Add(Me.EnableChannelMismatch2)
        Me.grbBC96Setup.Controls.Add(Me.EnableChannelMismatch)
        Me.grbBC96Setup.Controls.Add(Me.Addressable)
        Me.grbBC96Setup.Controls.Add(Me.CircuitAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblCircuitAddress)
        Me.grbBC96Setup.Controls.Add(Me.RcvdAddress)
        Me.grbBC96Setup.Controls.Add(Me.FarAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblFarAddress)
        Me.grbBC96Setup.Controls.Add(Me.AIS)
        Me.grbBC96Setup.Controls.Add(Me.lblRcvdAddress)
        Me.grbBC96Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBC96Setup.Location = New System.Drawing.Point(8, 80)
        Me.grbBC96Setup.Name = "grbBC96Setup"
        Me.grbBC96Setup.Size = New System.Drawing.Size(248, 135)
        Me.grbBC96Setup.TabIndex = 15
        Me.grbBC96Setup.TabStop = False
        Me.grbBC96Setup.Text = "Circuit Address"
        '
        'EnableChannelMismatch2
        '
        Me.EnableChannelMismatch2.AutoSize = True
        Me.EnableChannelMismatch2.Checked = True
        Me.EnableChannelMismatch2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableChannelMismatch2.Enabled = False
        Me.EnableChannelMismatch2.Location = New System.Drawing.Point(196, 108)
        Me.EnableChannelMismatch2.Name = "EnableChannelMismatch2"
        Me.EnableChannelMismatch2.Size = New System.Drawing.Size(15, 14)
        Me.EnableChannelMismatch2.TabIndex = 91
        Me.EnableChannelMismatch2.UseVisualStyleBackColor = True
        '
        'EnableChannelMismatch
        '
        Me.EnableChannelMismatch.BackColor = System.Drawing.SystemColors.Control
        Me.EnableChannelMismatch.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EnableChannelMismatch.Enabled = False
        Me.EnableChannelMismatch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableChannelMismatch.ForeColor = System.Drawing.Color.Black
        Me.EnableChannelMismatch.Location = New System.Drawing.Point(8, 104)
        Me.EnableChannelMismatch.Name = "EnableChannelMismatch"
        Me.EnableChannelMismatch.Size = New System.Drawing.Size(203, 21)
        Me.EnableChannelMismatch.TabIndex = 28
        Me.EnableChannelMismatch.Text = "Enable Channel Mismatch Check"
        Me.EnableChannelMismatch.UseVisualStyleBackColor = False
        Me.EnableChannelMismatch.valrevexAllowCheckedWhenDisabled = False
        Me.EnableChannelMismatch.valrevexDisableBackColor = False
        Me.EnableChannelMismatch.valrevexDisableText = True
        Me.EnableChannelMismatch.valrevexDpName = "EnableChannelMismatch"
        Me.EnableChannelMismatch.valrevexGrpIndex = 1
        '
        'Addressable
        '
        Me.Addressable.BackColor = System.Drawing.SystemColors.Window
        Me.Addressable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Addressable.Enabled = False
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
        Me.CircuitAddress.valrevexDpName = "XmtAddress"
        Me.CircuitAddress.valrevexGrpIndex = 1
        '
        'lblCircuitAddress
        '
        Me.lblCircuitAddress.Enabled = False
        Me.lblCircuitAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCircuitAddress.Location = New System.Drawing.Point(7, 38)
        Me.lblCircuitAddress.Name = "lblCircuitAddress"
        Me.lblCircuitAddress.Size = New System.Drawing.Size(209, 21)
        Me.lblCircuitAddress.TabIndex = 16
        Me.lblCircuitAddress.Text = "Transmit Address"
        Me.lblCircuitAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCircuitAddress.valrevexDpName = "XmtAddress"
        Me.lblCircuitAddress.valrevexGrpIndex = 1
        '
        'RcvdAddress
        '
        Me.RcvdAddress.BackColor = System.Drawing.SystemColors.Control
        Me.RcvdAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvdAddress.Enabled = False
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
        Me.RcvdAddress.valrevexDpName = "RcvAddress"
        Me.RcvdAddress.valrevexGrpIndex = 1
        '
        'FarAddress
        '
        Me.FarAddress.BackColor = System.Drawing.SystemColors.Control
        Me.FarAddress.Enabled = False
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
        Me.FarAddress.valrevexDpName = "ExpAddress"
        Me.FarAddress.valrevexGrpIndex = 1
        '
        'lblFarAddress
        '
        Me.lblFarAddress.Enabled = False
        Me.lblFarAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarAddress.Location = New System.Drawing.Point(7, 60)
        Me.lblFarAddress.Name = "lblFarAddress"
        Me.lblFarAddress.Size = New System.Drawing.Size(209, 21)
        Me.lblFarAddress.TabIndex = 18
        Me.lblFarAddress.Text = "Expected Address"
        Me.lblFarAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarAddress.valrevexDpName = "ExpAddress"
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
        Me.lblRcvdAddress.Enabled = False
        Me.lblRcvdAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvdAddress.Location = New System.Drawing.Point(8, 82)
        Me.lblRcvdAddress.Name = "lblRcvdAddress"
        Me.lblRcvdAddress.Size = New System.Drawing.Size(208, 21)
        Me.lblRcvdAddress.TabIndex = 20
        Me.lblRcvdAddress.Text = "Received Address"
        Me.lblRcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvdAddress.valrevexDpName = "RcvAddress"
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
        Me.grbUnitMonitor.Location = New System.Drawing.Point(264, 329)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(240, 80)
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
        Me.UnitTemperature.Location = New System.Drawing.Point(121, 48)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(108, 21)
        Me.UnitTemperature.TabIndex = 58
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'ShelfClock
        '
        Me.ShelfClock.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfClock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfClock.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfClock.ForeColor = System.Drawing.Color.Black
        Me.ShelfClock.FormatToType = valrevexLabel.FormatType.None
        Me.ShelfClock.Location = New System.Drawing.Point(121, 24)
        Me.ShelfClock.Name = "ShelfClock"
        Me.ShelfClock.Size = New System.Drawing.Size(108, 21)
        Me.ShelfClock.TabIndex = 56
        Me.ShelfClock.Text = "-"
        Me.ShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfClock.valrevexDisableBackColor = False
        Me.ShelfClock.valrevexDisableText = False
        Me.ShelfClock.valrevexDpName = "UnitStatus"
        Me.ShelfClock.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 48)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(129, 21)
        Me.lblUnitTemperature.TabIndex = 57
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblShelfClock
        '
        Me.lblShelfClock.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblShelfClock.Location = New System.Drawing.Point(7, 24)
        Me.lblShelfClock.Name = "lblShelfClock"
        Me.lblShelfClock.Size = New System.Drawing.Size(129, 21)
        Me.lblShelfClock.TabIndex = 55
        Me.lblShelfClock.Text = "Unit Status"
        Me.lblShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelfClock.valrevexDpName = "UnitStatus"
        Me.lblShelfClock.valrevexGrpIndex = 1
        '
        'RcvStatus
        '
        Me.RcvStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus.Location = New System.Drawing.Point(121, 48)
        Me.RcvStatus.Name = "RcvStatus"
        Me.RcvStatus.Size = New System.Drawing.Size(108, 21)
        Me.RcvStatus.TabIndex = 53
        Me.RcvStatus.Text = "-"
        Me.RcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus.valrevexDisableBackColor = False
        Me.RcvStatus.valrevexDisableText = False
        Me.RcvStatus.valrevexDpName = "RcvStatus"
        Me.RcvStatus.valrevexGrpIndex = 1
        '
        'XmtStatus
        '
        Me.XmtStatus.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus.FormatToType = valrevexLabel.FormatType.None
        Me.XmtStatus.Location = New System.Drawing.Point(121, 24)
        Me.XmtStatus.Name = "XmtStatus"
        Me.XmtStatus.Size = New System.Drawing.Size(108, 21)
        Me.XmtStatus.TabIndex = 51
        Me.XmtStatus.Text = "-"
        Me.XmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus.valrevexDisableBackColor = False
        Me.XmtStatus.valrevexDisableText = False
        Me.XmtStatus.valrevexDpName = "XmtStatus"
        Me.XmtStatus.valrevexGrpIndex = 1
        '
        'lblRcvStatus
        '
        Me.lblRcvStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvStatus.Location = New System.Drawing.Point(7, 48)
        Me.lblRcvStatus.Name = "lblRcvStatus"
        Me.lblRcvStatus.Size = New System.Drawing.Size(129, 21)
        Me.lblRcvStatus.TabIndex = 52
        Me.lblRcvStatus.Text = "RCV Data Status"
        Me.lblRcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvStatus.valrevexDpName = "RcvStatus"
        Me.lblRcvStatus.valrevexGrpIndex = 1
        '
        'lblXmtStatus
        '
        Me.lblXmtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtStatus.Location = New System.Drawing.Point(7, 24)
        Me.lblXmtStatus.Name = "lblXmtStatus"
        Me.lblXmtStatus.Size = New System.Drawing.Size(129, 21)
        Me.lblXmtStatus.TabIndex = 50
        Me.lblXmtStatus.Text = "XMT Data Status"
        Me.lblXmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtStatus.valrevexDpName = "XmtStatus"
        Me.lblXmtStatus.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RcvStatus)
        Me.GroupBox1.Controls.Add(Me.XmtStatus)
        Me.GroupBox1.Controls.Add(Me.lblRcvStatus)
        Me.GroupBox1.Controls.Add(Me.lblXmtStatus)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(264, 232)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 80)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Data Monitor"
        '
        'NX64F
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Controls.Add(Me.grbBC96Setup)
        Me.Controls.Add(Me.grbTestSetup)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grbAddress)
        Me.Controls.Add(Me.grbPortSetup)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "NX64F"
        Me.Size = New System.Drawing.Size(510, 474)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbPortSetup, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.grbTestSetup, 0)
        Me.Controls.SetChildIndex(Me.grbBC96Setup, 0)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPortSetup.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbTestSetup.ResumeLayout(False)
        Me.grbBC96Setup.ResumeLayout(False)
        Me.grbBC96Setup.PerformLayout()
        CType(Me.CircuitAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
