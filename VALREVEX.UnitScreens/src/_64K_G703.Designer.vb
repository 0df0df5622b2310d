Partial Class _64K_G703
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

    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents ShelfClock As valrevexLabel
    Friend WithEvents lblShelfClock As valrevexHeader
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents XmtStatus As valrevexLabel
    Friend WithEvents lblXmtStatus As valrevexHeader
    Friend WithEvents RcvStatus As valrevexLabel
    Friend WithEvents lblRcvStatus As valrevexHeader
    Friend WithEvents grbPrbsTest As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrbsCount As valrevexHeader
    Friend WithEvents AnalyzerMode As valrevexComboBox
    Friend WithEvents lblAnalyzerMode As valrevexHeader
    Friend WithEvents PrbsCount As valrevexLabel
    Friend WithEvents PrbsReset As valrevexCheckBox
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents PortMode As valrevexComboBox
    Friend WithEvents lblPortMode As valrevexHeader
    Friend WithEvents GenStatusEnabled As valrevexComboBox
    Friend WithEvents grbBC96Setup As System.Windows.Forms.GroupBox
    Friend WithEvents RcvdAddress As valrevexLabel
    Friend WithEvents FarAddress As valrevexSpinBoxInt
    Friend WithEvents lblRcvdAddress As valrevexHeader
    Friend WithEvents lblFarAddress As valrevexHeader
    Friend WithEvents CircuitAddress As valrevexSpinBoxInt
    Friend WithEvents lblCircuitAddress As valrevexHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AIS As valrevexLabel
    Friend WithEvents lblGenStatusEnabled As valrevexHeader
    Friend WithEvents EnableChannelMismatch As valrevexCheckBox
    Friend WithEvents Addressable As valrevexCheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.ShelfClock = New valrevexLabel()
        Me.lblShelfClock = New valrevexHeader()
        Me.RcvStatus = New valrevexLabel()
        Me.lblRcvStatus = New valrevexHeader()
        Me.XmtStatus = New valrevexLabel()
        Me.lblXmtStatus = New valrevexHeader()
        Me.grbPrbsTest = New System.Windows.Forms.GroupBox()
        Me.GenStatusEnabled = New valrevexComboBox()
        Me.lblGenStatusEnabled = New valrevexHeader()
        Me.PortMode = New valrevexComboBox()
        Me.lblPortMode = New valrevexHeader()
        Me.PrbsReset = New valrevexCheckBox()
        Me.PrbsCount = New valrevexLabel()
        Me.lblPrbsCount = New valrevexHeader()
        Me.AnalyzerMode = New valrevexComboBox()
        Me.lblAnalyzerMode = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.Channel = New valrevexComboBox()
        Me.lblChannel = New valrevexHeader()
        Me.grbBC96Setup = New System.Windows.Forms.GroupBox()
        Me.EnableChannelMismatch = New valrevexCheckBox()
        Me.Addressable = New valrevexCheckBox()
        Me.CircuitAddress = New valrevexSpinBoxInt()
        Me.lblCircuitAddress = New valrevexHeader()
        Me.RcvdAddress = New valrevexLabel()
        Me.FarAddress = New valrevexSpinBoxInt()
        Me.lblFarAddress = New valrevexHeader()
        Me.AIS = New valrevexLabel()
        Me.lblRcvdAddress = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbPrbsTest.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbBC96Setup.SuspendLayout()
        CType(Me.CircuitAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "Data-G703 64K (86466-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(12, 328)
        Me.lblHelp.Size = New System.Drawing.Size(477, 48)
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
        Me.grbAddress.Location = New System.Drawing.Point(12, 272)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(236, 46)
        Me.grbAddress.TabIndex = 12
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(189, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 18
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
        Me.Shelf.TabIndex = 16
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
        Me.Rack.Size = New System.Drawing.Size(42, 21)
        Me.Rack.TabIndex = 14
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(165, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(40, 21)
        Me.lblSlot.TabIndex = 17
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
        Me.lblShelf.Size = New System.Drawing.Size(51, 21)
        Me.lblShelf.TabIndex = 15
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
        Me.lblRack.Size = New System.Drawing.Size(65, 21)
        Me.lblRack.TabIndex = 13
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.ShelfClock)
        Me.grbUnitMonitor.Controls.Add(Me.lblShelfClock)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(256, 250)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(234, 72)
        Me.grbUnitMonitor.TabIndex = 34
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
        Me.UnitTemperature.Location = New System.Drawing.Point(108, 44)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(118, 21)
        Me.UnitTemperature.TabIndex = 38
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 44)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(121, 21)
        Me.lblUnitTemperature.TabIndex = 37
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'ShelfClock
        '
        Me.ShelfClock.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfClock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfClock.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfClock.ForeColor = System.Drawing.Color.Black
        Me.ShelfClock.FormatToType = valrevexLabel.FormatType.None
        Me.ShelfClock.Location = New System.Drawing.Point(108, 20)
        Me.ShelfClock.Name = "ShelfClock"
        Me.ShelfClock.Size = New System.Drawing.Size(118, 21)
        Me.ShelfClock.TabIndex = 36
        Me.ShelfClock.Text = "-"
        Me.ShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfClock.valrevexDisableBackColor = False
        Me.ShelfClock.valrevexDisableText = False
        Me.ShelfClock.valrevexDpName = "UnitStatus"
        Me.ShelfClock.valrevexGrpIndex = 1
        '
        'lblShelfClock
        '
        Me.lblShelfClock.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblShelfClock.Location = New System.Drawing.Point(7, 20)
        Me.lblShelfClock.Name = "lblShelfClock"
        Me.lblShelfClock.Size = New System.Drawing.Size(121, 21)
        Me.lblShelfClock.TabIndex = 35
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
        Me.RcvStatus.Location = New System.Drawing.Point(108, 43)
        Me.RcvStatus.Name = "RcvStatus"
        Me.RcvStatus.Size = New System.Drawing.Size(118, 21)
        Me.RcvStatus.TabIndex = 33
        Me.RcvStatus.Text = "-"
        Me.RcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus.valrevexDisableBackColor = False
        Me.RcvStatus.valrevexDisableText = False
        Me.RcvStatus.valrevexDpName = "RcvStatus"
        Me.RcvStatus.valrevexGrpIndex = 1
        '
        'lblRcvStatus
        '
        Me.lblRcvStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvStatus.Location = New System.Drawing.Point(7, 43)
        Me.lblRcvStatus.Name = "lblRcvStatus"
        Me.lblRcvStatus.Size = New System.Drawing.Size(113, 21)
        Me.lblRcvStatus.TabIndex = 32
        Me.lblRcvStatus.Text = "RCV Data Status"
        Me.lblRcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvStatus.valrevexDpName = "RcvStatus"
        Me.lblRcvStatus.valrevexGrpIndex = 1
        '
        'XmtStatus
        '
        Me.XmtStatus.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus.FormatToType = valrevexLabel.FormatType.None
        Me.XmtStatus.Location = New System.Drawing.Point(108, 19)
        Me.XmtStatus.Name = "XmtStatus"
        Me.XmtStatus.Size = New System.Drawing.Size(118, 21)
        Me.XmtStatus.TabIndex = 31
        Me.XmtStatus.Text = "-"
        Me.XmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus.valrevexDisableBackColor = False
        Me.XmtStatus.valrevexDisableText = False
        Me.XmtStatus.valrevexDpName = "XmtStatus"
        Me.XmtStatus.valrevexGrpIndex = 1
        '
        'lblXmtStatus
        '
        Me.lblXmtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtStatus.Location = New System.Drawing.Point(7, 19)
        Me.lblXmtStatus.Name = "lblXmtStatus"
        Me.lblXmtStatus.Size = New System.Drawing.Size(113, 21)
        Me.lblXmtStatus.TabIndex = 30
        Me.lblXmtStatus.Text = "XMT Data Status"
        Me.lblXmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtStatus.valrevexDpName = "XmtStatus"
        Me.lblXmtStatus.valrevexGrpIndex = 1
        '
        'grbPrbsTest
        '
        Me.grbPrbsTest.Controls.Add(Me.GenStatusEnabled)
        Me.grbPrbsTest.Controls.Add(Me.lblGenStatusEnabled)
        Me.grbPrbsTest.Controls.Add(Me.PortMode)
        Me.grbPrbsTest.Controls.Add(Me.lblPortMode)
        Me.grbPrbsTest.Controls.Add(Me.PrbsReset)
        Me.grbPrbsTest.Controls.Add(Me.PrbsCount)
        Me.grbPrbsTest.Controls.Add(Me.lblPrbsCount)
        Me.grbPrbsTest.Controls.Add(Me.AnalyzerMode)
        Me.grbPrbsTest.Controls.Add(Me.lblAnalyzerMode)
        Me.grbPrbsTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPrbsTest.Location = New System.Drawing.Point(256, 28)
        Me.grbPrbsTest.Name = "grbPrbsTest"
        Me.grbPrbsTest.Size = New System.Drawing.Size(234, 144)
        Me.grbPrbsTest.TabIndex = 19
        Me.grbPrbsTest.TabStop = False
        Me.grbPrbsTest.Text = " Tests"
        '
        'GenStatusEnabled
        '
        Me.GenStatusEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.GenStatusEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GenStatusEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenStatusEnabled.ForeColor = System.Drawing.Color.Black
        Me.GenStatusEnabled.FormatToType = valrevexComboBox.FormatType.None
        Me.GenStatusEnabled.ItemHeight = 13
        Me.GenStatusEnabled.Location = New System.Drawing.Point(105, 40)
        Me.GenStatusEnabled.MaxDropDownItems = 15
        Me.GenStatusEnabled.Name = "GenStatusEnabled"
        Me.GenStatusEnabled.Size = New System.Drawing.Size(120, 21)
        Me.GenStatusEnabled.TabIndex = 23
        Me.GenStatusEnabled.ValuesToDiscard = Nothing
        Me.GenStatusEnabled.ValuesToKeep = Nothing
        Me.GenStatusEnabled.valrevexDisableText = False
        Me.GenStatusEnabled.valrevexDpAdditionalValue = "0"
        Me.GenStatusEnabled.valrevexDpMax = 0
        Me.GenStatusEnabled.valrevexDpMin = 0
        Me.GenStatusEnabled.valrevexDpName = "GenStatusEnabled"
        Me.GenStatusEnabled.valrevexGrpIndex = 1
        '
        'lblGenStatusEnabled
        '
        Me.lblGenStatusEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenStatusEnabled.Location = New System.Drawing.Point(7, 40)
        Me.lblGenStatusEnabled.Name = "lblGenStatusEnabled"
        Me.lblGenStatusEnabled.Size = New System.Drawing.Size(124, 21)
        Me.lblGenStatusEnabled.TabIndex = 22
        Me.lblGenStatusEnabled.Text = "PRBS Generator"
        Me.lblGenStatusEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGenStatusEnabled.valrevexDpName = "GenStatusEnabled"
        Me.lblGenStatusEnabled.valrevexGrpIndex = 1
        '
        'PortMode
        '
        Me.PortMode.BackColor = System.Drawing.SystemColors.Window
        Me.PortMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortMode.ForeColor = System.Drawing.Color.Black
        Me.PortMode.FormatToType = valrevexComboBox.FormatType.None
        Me.PortMode.ItemHeight = 13
        Me.PortMode.Location = New System.Drawing.Point(105, 18)
        Me.PortMode.MaxDropDownItems = 15
        Me.PortMode.Name = "PortMode"
        Me.PortMode.Size = New System.Drawing.Size(120, 21)
        Me.PortMode.TabIndex = 21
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
        Me.lblPortMode.Location = New System.Drawing.Point(7, 18)
        Me.lblPortMode.Name = "lblPortMode"
        Me.lblPortMode.Size = New System.Drawing.Size(124, 21)
        Me.lblPortMode.TabIndex = 20
        Me.lblPortMode.Text = "Loopback"
        Me.lblPortMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortMode.valrevexDpName = "PortMode"
        Me.lblPortMode.valrevexGrpIndex = 1
        '
        'PrbsReset
        '
        Me.PrbsReset.Appearance = System.Windows.Forms.Appearance.Button
        Me.PrbsReset.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsReset.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrbsReset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsReset.ForeColor = System.Drawing.Color.Black
        Me.PrbsReset.Location = New System.Drawing.Point(72, 114)
        Me.PrbsReset.Name = "PrbsReset"
        Me.PrbsReset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PrbsReset.Size = New System.Drawing.Size(95, 22)
        Me.PrbsReset.TabIndex = 28
        Me.PrbsReset.Text = "Reset Count"
        Me.PrbsReset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsReset.UseVisualStyleBackColor = False
        Me.PrbsReset.valrevexAllowCheckedWhenDisabled = False
        Me.PrbsReset.valrevexDisableBackColor = True
        Me.PrbsReset.valrevexDisableText = False
        Me.PrbsReset.valrevexDpName = "PrbsReset"
        Me.PrbsReset.valrevexGrpIndex = 1
        '
        'PrbsCount
        '
        Me.PrbsCount.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsCount.Location = New System.Drawing.Point(105, 84)
        Me.PrbsCount.Name = "PrbsCount"
        Me.PrbsCount.Size = New System.Drawing.Size(120, 21)
        Me.PrbsCount.TabIndex = 27
        Me.PrbsCount.Text = "-"
        Me.PrbsCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount.valrevexDisableBackColor = False
        Me.PrbsCount.valrevexDisableText = False
        Me.PrbsCount.valrevexDpName = "PrbsCount"
        Me.PrbsCount.valrevexGrpIndex = 1
        '
        'lblPrbsCount
        '
        Me.lblPrbsCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsCount.Location = New System.Drawing.Point(7, 84)
        Me.lblPrbsCount.Name = "lblPrbsCount"
        Me.lblPrbsCount.Size = New System.Drawing.Size(124, 21)
        Me.lblPrbsCount.TabIndex = 26
        Me.lblPrbsCount.Text = "Test Result"
        Me.lblPrbsCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsCount.valrevexDpName = "PrbsCount"
        Me.lblPrbsCount.valrevexGrpIndex = 1
        '
        'AnalyzerMode
        '
        Me.AnalyzerMode.BackColor = System.Drawing.SystemColors.Window
        Me.AnalyzerMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AnalyzerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalyzerMode.ForeColor = System.Drawing.Color.Black
        Me.AnalyzerMode.FormatToType = valrevexComboBox.FormatType.None
        Me.AnalyzerMode.ItemHeight = 13
        Me.AnalyzerMode.Location = New System.Drawing.Point(105, 62)
        Me.AnalyzerMode.MaxDropDownItems = 15
        Me.AnalyzerMode.Name = "AnalyzerMode"
        Me.AnalyzerMode.Size = New System.Drawing.Size(120, 21)
        Me.AnalyzerMode.TabIndex = 25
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
        Me.lblAnalyzerMode.Location = New System.Drawing.Point(7, 62)
        Me.lblAnalyzerMode.Name = "lblAnalyzerMode"
        Me.lblAnalyzerMode.Size = New System.Drawing.Size(124, 21)
        Me.lblAnalyzerMode.TabIndex = 24
        Me.lblAnalyzerMode.Text = "PRBS Analyzer"
        Me.lblAnalyzerMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAnalyzerMode.valrevexDpName = "AnalyzerMode"
        Me.lblAnalyzerMode.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbChannelSetup.Location = New System.Drawing.Point(12, 28)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(236, 52)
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
        Me.Channel.Location = New System.Drawing.Point(148, 20)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(80, 21)
        Me.Channel.TabIndex = 4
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
        Me.lblChannel.Location = New System.Drawing.Point(8, 20)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(144, 21)
        Me.lblChannel.TabIndex = 3
        Me.lblChannel.Text = "Channel"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel.valrevexDpName = "Channel"
        Me.lblChannel.valrevexGrpIndex = 1
        '
        'grbBC96Setup
        '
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
        Me.grbBC96Setup.Location = New System.Drawing.Point(12, 104)
        Me.grbBC96Setup.Name = "grbBC96Setup"
        Me.grbBC96Setup.Size = New System.Drawing.Size(236, 144)
        Me.grbBC96Setup.TabIndex = 5
        Me.grbBC96Setup.TabStop = False
        Me.grbBC96Setup.Text = " Circuit Address"
        '
        'EnableChannelMismatch
        '
        Me.EnableChannelMismatch.BackColor = System.Drawing.SystemColors.Control
        Me.EnableChannelMismatch.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EnableChannelMismatch.Enabled = False
        Me.EnableChannelMismatch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableChannelMismatch.ForeColor = System.Drawing.Color.Black
        Me.EnableChannelMismatch.Location = New System.Drawing.Point(8, 112)
        Me.EnableChannelMismatch.Name = "EnableChannelMismatch"
        Me.EnableChannelMismatch.Size = New System.Drawing.Size(203, 21)
        Me.EnableChannelMismatch.TabIndex = 27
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
        Me.Addressable.Size = New System.Drawing.Size(154, 21)
        Me.Addressable.TabIndex = 26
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
        Me.CircuitAddress.Location = New System.Drawing.Point(148, 40)
        Me.CircuitAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.CircuitAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.CircuitAddress.Name = "CircuitAddress"
        Me.CircuitAddress.ReadOnly = True
        Me.CircuitAddress.Size = New System.Drawing.Size(80, 21)
        Me.CircuitAddress.TabIndex = 7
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
        Me.lblCircuitAddress.Location = New System.Drawing.Point(8, 40)
        Me.lblCircuitAddress.Name = "lblCircuitAddress"
        Me.lblCircuitAddress.Size = New System.Drawing.Size(185, 21)
        Me.lblCircuitAddress.TabIndex = 6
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
        Me.RcvdAddress.Location = New System.Drawing.Point(148, 88)
        Me.RcvdAddress.Name = "RcvdAddress"
        Me.RcvdAddress.Size = New System.Drawing.Size(80, 21)
        Me.RcvdAddress.TabIndex = 11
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
        Me.FarAddress.Location = New System.Drawing.Point(148, 64)
        Me.FarAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarAddress.Name = "FarAddress"
        Me.FarAddress.ReadOnly = True
        Me.FarAddress.Size = New System.Drawing.Size(80, 21)
        Me.FarAddress.TabIndex = 9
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
        Me.lblFarAddress.Location = New System.Drawing.Point(8, 64)
        Me.lblFarAddress.Name = "lblFarAddress"
        Me.lblFarAddress.Size = New System.Drawing.Size(185, 21)
        Me.lblFarAddress.TabIndex = 8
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
        Me.AIS.Location = New System.Drawing.Point(148, 88)
        Me.AIS.Name = "AIS"
        Me.AIS.Size = New System.Drawing.Size(80, 21)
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
        Me.lblRcvdAddress.Location = New System.Drawing.Point(8, 88)
        Me.lblRcvdAddress.Name = "lblRcvdAddress"
        Me.lblRcvdAddress.Size = New System.Drawing.Size(185, 21)
        Me.lblRcvdAddress.TabIndex = 10
        Me.lblRcvdAddress.Text = "Received Address"
        Me.lblRcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvdAddress.valrevexDpName = "RcvAddress"
        Me.lblRcvdAddress.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.XmtStatus)
        Me.GroupBox1.Controls.Add(Me.RcvStatus)
        Me.GroupBox1.Controls.Add(Me.lblXmtStatus)
        Me.GroupBox1.Controls.Add(Me.lblRcvStatus)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(256, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 72)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Data Monitor"
        '
        '_64K_G703
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbBC96Setup)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbPrbsTest)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Controls.Add(Me.grbAddress)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "_64K_G703"
        Me.Size = New System.Drawing.Size(500, 388)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbPrbsTest, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.grbBC96Setup, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbPrbsTest.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbBC96Setup.ResumeLayout(False)
        CType(Me.CircuitAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
