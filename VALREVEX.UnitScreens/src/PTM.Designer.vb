<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PTM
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
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents ShelfClock As valrevexLabel
    Friend WithEvents lblShelfClock As valrevexHeader
    Friend WithEvents grbDataPorts As System.Windows.Forms.GroupBox
    Friend WithEvents RcvStatus1 As valrevexLabel
    Friend WithEvents XmtStatus1 As valrevexLabel
    Friend WithEvents lblRcvStatus As valrevexHeader
    Friend WithEvents lblXmtStatus As valrevexHeader
    Friend WithEvents ChannelA As valrevexComboBox
    Friend WithEvents lblChannelA As valrevexHeader
    Friend WithEvents ChannelB As valrevexComboBox
    Friend WithEvents lblChannelB As valrevexHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PortSetup As valrevexComboBox
    Friend WithEvents lblPortSetup As valrevexHeader
    Friend WithEvents RtsStatus As valrevexLabel
    Friend WithEvents lblRtsStatus As valrevexHeader
    Friend WithEvents RlsdStatus As valrevexLabel
    Friend WithEvents lblRlsdStatus As valrevexHeader
    Friend WithEvents Mode As valrevexComboBox
    Friend WithEvents lblMode As valrevexHeader
    Friend WithEvents FramingB As valrevexLabel
    Friend WithEvents lblFramingB As valrevexHeader
    Friend WithEvents FramingA As valrevexLabel
    Friend WithEvents lblFramingA As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents AlarmEnabled As valrevexCheckBox
    Friend WithEvents grbTestSetup As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.ChannelB = New valrevexComboBox()
        Me.lblChannelB = New valrevexHeader()
        Me.ChannelA = New valrevexComboBox()
        Me.lblChannelA = New valrevexHeader()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.AlarmEnabled = New valrevexCheckBox()
        Me.FramingB = New valrevexLabel()
        Me.lblFramingB = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.FramingA = New valrevexLabel()
        Me.ShelfClock = New valrevexLabel()
        Me.lblShelfClock = New valrevexHeader()
        Me.lblFramingA = New valrevexHeader()
        Me.grbDataPorts = New System.Windows.Forms.GroupBox()
        Me.RlsdStatus = New valrevexLabel()
        Me.lblRlsdStatus = New valrevexHeader()
        Me.RtsStatus = New valrevexLabel()
        Me.lblRtsStatus = New valrevexHeader()
        Me.RcvStatus1 = New valrevexLabel()
        Me.XmtStatus1 = New valrevexLabel()
        Me.lblRcvStatus = New valrevexHeader()
        Me.lblXmtStatus = New valrevexHeader()
        Me.PortSetup = New valrevexComboBox()
        Me.lblPortSetup = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Mode = New valrevexComboBox()
        Me.lblMode = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.grbTestSetup = New System.Windows.Forms.GroupBox()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbDataPorts.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbTestSetup.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(499, 24)
        Me.lblUnitName.Text = "Data-PTM (86465-02)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(12, 323)
        Me.lblHelp.Size = New System.Drawing.Size(476, 48)
        Me.lblHelp.TabIndex = 38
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
        Me.grbAddress.Location = New System.Drawing.Point(12, 222)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(228, 92)
        Me.grbAddress.TabIndex = 10
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(130, 62)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(90, 21)
        Me.Slot.TabIndex = 16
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
        Me.Shelf.Location = New System.Drawing.Point(130, 41)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(90, 21)
        Me.Shelf.TabIndex = 14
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
        Me.Rack.Location = New System.Drawing.Point(130, 20)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(90, 21)
        Me.Rack.TabIndex = 12
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(7, 62)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(137, 21)
        Me.lblSlot.TabIndex = 15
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
        Me.lblShelf.Size = New System.Drawing.Size(137, 21)
        Me.lblShelf.TabIndex = 13
        Me.lblShelf.Text = "Shelf Number"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(7, 20)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(137, 21)
        Me.lblRack.TabIndex = 11
        Me.lblRack.Text = "Rack Number"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'ChannelB
        '
        Me.ChannelB.BackColor = System.Drawing.SystemColors.Window
        Me.ChannelB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ChannelB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelB.ForeColor = System.Drawing.Color.Black
        Me.ChannelB.FormatToType = valrevexComboBox.FormatType.None
        Me.ChannelB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ChannelB.ItemHeight = 13
        Me.ChannelB.Location = New System.Drawing.Point(130, 47)
        Me.ChannelB.MaxDropDownItems = 25
        Me.ChannelB.Name = "ChannelB"
        Me.ChannelB.Size = New System.Drawing.Size(90, 21)
        Me.ChannelB.TabIndex = 6
        Me.ChannelB.valrevexDisableText = False
        Me.ChannelB.valrevexDpAdditionalValue = "-"
        Me.ChannelB.valrevexDpFillType = 1
        Me.ChannelB.valrevexDpMax = 24
        Me.ChannelB.valrevexDpMin = 1
        Me.ChannelB.valrevexDpName = "ChannelB"
        Me.ChannelB.valrevexGrpIndex = 1
        '
        'lblChannelB
        '
        Me.lblChannelB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelB.Location = New System.Drawing.Point(7, 47)
        Me.lblChannelB.Name = "lblChannelB"
        Me.lblChannelB.Size = New System.Drawing.Size(137, 21)
        Me.lblChannelB.TabIndex = 5
        Me.lblChannelB.Text = "Channel B"
        Me.lblChannelB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannelB.valrevexDpName = "ChannelB"
        Me.lblChannelB.valrevexGrpIndex = 1
        '
        'ChannelA
        '
        Me.ChannelA.BackColor = System.Drawing.SystemColors.Window
        Me.ChannelA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ChannelA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelA.ForeColor = System.Drawing.Color.Black
        Me.ChannelA.FormatToType = valrevexComboBox.FormatType.None
        Me.ChannelA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ChannelA.ItemHeight = 13
        Me.ChannelA.Location = New System.Drawing.Point(130, 24)
        Me.ChannelA.MaxDropDownItems = 25
        Me.ChannelA.Name = "ChannelA"
        Me.ChannelA.Size = New System.Drawing.Size(90, 21)
        Me.ChannelA.TabIndex = 4
        Me.ChannelA.valrevexDisableText = False
        Me.ChannelA.valrevexDpAdditionalValue = "-"
        Me.ChannelA.valrevexDpFillType = 1
        Me.ChannelA.valrevexDpMax = 24
        Me.ChannelA.valrevexDpMin = 1
        Me.ChannelA.valrevexDpName = "ChannelA"
        Me.ChannelA.valrevexGrpIndex = 1
        '
        'lblChannelA
        '
        Me.lblChannelA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelA.Location = New System.Drawing.Point(7, 24)
        Me.lblChannelA.Name = "lblChannelA"
        Me.lblChannelA.Size = New System.Drawing.Size(137, 21)
        Me.lblChannelA.TabIndex = 3
        Me.lblChannelA.Text = "Channel A"
        Me.lblChannelA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannelA.valrevexDpName = "ChannelA"
        Me.lblChannelA.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.AlarmEnabled)
        Me.grbUnitMonitor.Controls.Add(Me.FramingB)
        Me.grbUnitMonitor.Controls.Add(Me.lblFramingB)
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.FramingA)
        Me.grbUnitMonitor.Controls.Add(Me.ShelfClock)
        Me.grbUnitMonitor.Controls.Add(Me.lblShelfClock)
        Me.grbUnitMonitor.Controls.Add(Me.lblFramingA)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(264, 171)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(224, 143)
        Me.grbUnitMonitor.TabIndex = 29
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Unit Monitor"
        '
        'AlarmEnabled
        '
        Me.AlarmEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmEnabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AlarmEnabled.Enabled = False
        Me.AlarmEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmEnabled.ForeColor = System.Drawing.Color.Black
        Me.AlarmEnabled.Location = New System.Drawing.Point(8, 16)
        Me.AlarmEnabled.Name = "AlarmEnabled"
        Me.AlarmEnabled.Size = New System.Drawing.Size(206, 21)
        Me.AlarmEnabled.TabIndex = 38
        Me.AlarmEnabled.Text = "Alarm on single channel loss"
        Me.AlarmEnabled.UseVisualStyleBackColor = False
        Me.AlarmEnabled.valrevexDisableBackColor = False
        Me.AlarmEnabled.valrevexDisableText = False
        Me.AlarmEnabled.valrevexDpName = "AlarmEnabled"
        Me.AlarmEnabled.valrevexGrpIndex = 1
        '
        'FramingB
        '
        Me.FramingB.BackColor = System.Drawing.SystemColors.Control
        Me.FramingB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FramingB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramingB.ForeColor = System.Drawing.Color.Black
        Me.FramingB.FormatToType = valrevexLabel.FormatType.None
        Me.FramingB.Location = New System.Drawing.Point(102, 88)
        Me.FramingB.Name = "FramingB"
        Me.FramingB.Size = New System.Drawing.Size(112, 21)
        Me.FramingB.TabIndex = 35
        Me.FramingB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FramingB.valrevexDisableBackColor = False
        Me.FramingB.valrevexDisableText = False
        Me.FramingB.valrevexDpName = "FramingB"
        Me.FramingB.valrevexGrpIndex = 1
        '
        'lblFramingB
        '
        Me.lblFramingB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFramingB.Location = New System.Drawing.Point(8, 88)
        Me.lblFramingB.Name = "lblFramingB"
        Me.lblFramingB.Size = New System.Drawing.Size(92, 21)
        Me.lblFramingB.TabIndex = 34
        Me.lblFramingB.Text = "Data Framing B"
        Me.lblFramingB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFramingB.valrevexDpName = "FramingB"
        Me.lblFramingB.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(102, 112)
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
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 112)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(92, 21)
        Me.lblUnitTemperature.TabIndex = 36
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'FramingA
        '
        Me.FramingA.BackColor = System.Drawing.SystemColors.Control
        Me.FramingA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FramingA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramingA.ForeColor = System.Drawing.Color.Black
        Me.FramingA.FormatToType = valrevexLabel.FormatType.None
        Me.FramingA.Location = New System.Drawing.Point(102, 64)
        Me.FramingA.Name = "FramingA"
        Me.FramingA.Size = New System.Drawing.Size(112, 21)
        Me.FramingA.TabIndex = 33
        Me.FramingA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FramingA.valrevexDisableBackColor = False
        Me.FramingA.valrevexDisableText = False
        Me.FramingA.valrevexDpName = "FramingA"
        Me.FramingA.valrevexGrpIndex = 1
        '
        'ShelfClock
        '
        Me.ShelfClock.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfClock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfClock.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfClock.ForeColor = System.Drawing.Color.Black
        Me.ShelfClock.FormatToType = valrevexLabel.FormatType.None
        Me.ShelfClock.Location = New System.Drawing.Point(102, 40)
        Me.ShelfClock.Name = "ShelfClock"
        Me.ShelfClock.Size = New System.Drawing.Size(112, 21)
        Me.ShelfClock.TabIndex = 31
        Me.ShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfClock.valrevexDisableBackColor = False
        Me.ShelfClock.valrevexDisableText = False
        Me.ShelfClock.valrevexDpName = "UnitStatus"
        Me.ShelfClock.valrevexGrpIndex = 1
        '
        'lblShelfClock
        '
        Me.lblShelfClock.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblShelfClock.Location = New System.Drawing.Point(8, 40)
        Me.lblShelfClock.Name = "lblShelfClock"
        Me.lblShelfClock.Size = New System.Drawing.Size(92, 21)
        Me.lblShelfClock.TabIndex = 30
        Me.lblShelfClock.Text = "Unit Status"
        Me.lblShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelfClock.valrevexDpName = "UnitStatus"
        Me.lblShelfClock.valrevexGrpIndex = 1
        '
        'lblFramingA
        '
        Me.lblFramingA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFramingA.Location = New System.Drawing.Point(8, 64)
        Me.lblFramingA.Name = "lblFramingA"
        Me.lblFramingA.Size = New System.Drawing.Size(92, 21)
        Me.lblFramingA.TabIndex = 32
        Me.lblFramingA.Text = "Data Framing A"
        Me.lblFramingA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFramingA.valrevexDpName = "FramingA"
        Me.lblFramingA.valrevexGrpIndex = 1
        '
        'grbDataPorts
        '
        Me.grbDataPorts.Controls.Add(Me.RlsdStatus)
        Me.grbDataPorts.Controls.Add(Me.lblRlsdStatus)
        Me.grbDataPorts.Controls.Add(Me.RtsStatus)
        Me.grbDataPorts.Controls.Add(Me.lblRtsStatus)
        Me.grbDataPorts.Controls.Add(Me.RcvStatus1)
        Me.grbDataPorts.Controls.Add(Me.XmtStatus1)
        Me.grbDataPorts.Controls.Add(Me.lblRcvStatus)
        Me.grbDataPorts.Controls.Add(Me.lblXmtStatus)
        Me.grbDataPorts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDataPorts.Location = New System.Drawing.Point(264, 28)
        Me.grbDataPorts.Name = "grbDataPorts"
        Me.grbDataPorts.Size = New System.Drawing.Size(224, 118)
        Me.grbDataPorts.TabIndex = 20
        Me.grbDataPorts.TabStop = False
        Me.grbDataPorts.Text = " Data Monitor"
        '
        'RlsdStatus
        '
        Me.RlsdStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RlsdStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RlsdStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RlsdStatus.ForeColor = System.Drawing.Color.Black
        Me.RlsdStatus.FormatToType = valrevexLabel.FormatType.BoolOnOff
        Me.RlsdStatus.Location = New System.Drawing.Point(124, 89)
        Me.RlsdStatus.Name = "RlsdStatus"
        Me.RlsdStatus.Size = New System.Drawing.Size(90, 21)
        Me.RlsdStatus.TabIndex = 28
        Me.RlsdStatus.Text = "Off"
        Me.RlsdStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RlsdStatus.valrevexDisableBackColor = False
        Me.RlsdStatus.valrevexDisableText = False
        Me.RlsdStatus.valrevexDpName = "RlsdStatus"
        Me.RlsdStatus.valrevexGrpIndex = 1
        '
        'lblRlsdStatus
        '
        Me.lblRlsdStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRlsdStatus.Location = New System.Drawing.Point(7, 89)
        Me.lblRlsdStatus.Name = "lblRlsdStatus"
        Me.lblRlsdStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblRlsdStatus.TabIndex = 27
        Me.lblRlsdStatus.Text = "RLSD"
        Me.lblRlsdStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRlsdStatus.valrevexDpName = "RlsdStatus"
        Me.lblRlsdStatus.valrevexGrpIndex = 1
        '
        'RtsStatus
        '
        Me.RtsStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RtsStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RtsStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtsStatus.ForeColor = System.Drawing.Color.Black
        Me.RtsStatus.FormatToType = valrevexLabel.FormatType.BoolOnOff
        Me.RtsStatus.Location = New System.Drawing.Point(124, 65)
        Me.RtsStatus.Name = "RtsStatus"
        Me.RtsStatus.Size = New System.Drawing.Size(90, 21)
        Me.RtsStatus.TabIndex = 26
        Me.RtsStatus.Text = "Off"
        Me.RtsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RtsStatus.valrevexDisableBackColor = False
        Me.RtsStatus.valrevexDisableText = False
        Me.RtsStatus.valrevexDpName = "RtsStatus"
        Me.RtsStatus.valrevexGrpIndex = 1
        '
        'lblRtsStatus
        '
        Me.lblRtsStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRtsStatus.Location = New System.Drawing.Point(7, 65)
        Me.lblRtsStatus.Name = "lblRtsStatus"
        Me.lblRtsStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblRtsStatus.TabIndex = 25
        Me.lblRtsStatus.Text = "RTS"
        Me.lblRtsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRtsStatus.valrevexDpName = "RtsStatus"
        Me.lblRtsStatus.valrevexGrpIndex = 1
        '
        'RcvStatus1
        '
        Me.RcvStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus1.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus1.Location = New System.Drawing.Point(124, 41)
        Me.RcvStatus1.Name = "RcvStatus1"
        Me.RcvStatus1.Size = New System.Drawing.Size(90, 21)
        Me.RcvStatus1.TabIndex = 24
        Me.RcvStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus1.valrevexDisableBackColor = False
        Me.RcvStatus1.valrevexDisableText = False
        Me.RcvStatus1.valrevexDpName = "RcvStatus"
        Me.RcvStatus1.valrevexGrpIndex = 1
        '
        'XmtStatus1
        '
        Me.XmtStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus1.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.XmtStatus1.Location = New System.Drawing.Point(124, 17)
        Me.XmtStatus1.Name = "XmtStatus1"
        Me.XmtStatus1.Size = New System.Drawing.Size(90, 21)
        Me.XmtStatus1.TabIndex = 22
        Me.XmtStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus1.valrevexDisableBackColor = False
        Me.XmtStatus1.valrevexDisableText = False
        Me.XmtStatus1.valrevexDpName = "XmtStatus"
        Me.XmtStatus1.valrevexGrpIndex = 1
        '
        'lblRcvStatus
        '
        Me.lblRcvStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvStatus.Location = New System.Drawing.Point(7, 41)
        Me.lblRcvStatus.Name = "lblRcvStatus"
        Me.lblRcvStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvStatus.TabIndex = 23
        Me.lblRcvStatus.Text = "RCV Data Status"
        Me.lblRcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvStatus.valrevexDpName = "RcvStatus"
        Me.lblRcvStatus.valrevexGrpIndex = 1
        '
        'lblXmtStatus
        '
        Me.lblXmtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtStatus.Location = New System.Drawing.Point(7, 17)
        Me.lblXmtStatus.Name = "lblXmtStatus"
        Me.lblXmtStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtStatus.TabIndex = 21
        Me.lblXmtStatus.Text = "XMT Data Status"
        Me.lblXmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtStatus.valrevexDpName = "XmtStatus"
        Me.lblXmtStatus.valrevexGrpIndex = 1
        '
        'PortSetup
        '
        Me.PortSetup.BackColor = System.Drawing.SystemColors.Window
        Me.PortSetup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSetup.ForeColor = System.Drawing.Color.Black
        Me.PortSetup.FormatToType = valrevexComboBox.FormatType.None
        Me.PortSetup.ItemHeight = 13
        Me.PortSetup.Location = New System.Drawing.Point(130, 16)
        Me.PortSetup.MaxDropDownItems = 15
        Me.PortSetup.Name = "PortSetup"
        Me.PortSetup.Size = New System.Drawing.Size(90, 21)
        Me.PortSetup.TabIndex = 19
        Me.PortSetup.valrevexDisableText = False
        Me.PortSetup.valrevexDpAdditionalValue = "0"
        Me.PortSetup.valrevexDpMax = 0
        Me.PortSetup.valrevexDpMin = 0
        Me.PortSetup.valrevexDpName = "PortSetup"
        Me.PortSetup.valrevexGrpIndex = 1
        '
        'lblPortSetup
        '
        Me.lblPortSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortSetup.Location = New System.Drawing.Point(7, 16)
        Me.lblPortSetup.Name = "lblPortSetup"
        Me.lblPortSetup.Size = New System.Drawing.Size(121, 21)
        Me.lblPortSetup.TabIndex = 18
        Me.lblPortSetup.Text = "Loopback"
        Me.lblPortSetup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortSetup.valrevexDpName = "PortSetup"
        Me.lblPortSetup.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Mode)
        Me.GroupBox1.Controls.Add(Me.lblMode)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(228, 56)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Unit Setup"
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.SystemColors.Window
        Me.Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Mode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mode.ForeColor = System.Drawing.Color.Black
        Me.Mode.FormatToType = valrevexComboBox.FormatType.None
        Me.Mode.ItemHeight = 13
        Me.Mode.Location = New System.Drawing.Point(130, 26)
        Me.Mode.MaxDropDownItems = 15
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(90, 21)
        Me.Mode.TabIndex = 9
        Me.Mode.valrevexDisableText = False
        Me.Mode.valrevexDpAdditionalValue = "-"
        Me.Mode.valrevexDpMax = 0
        Me.Mode.valrevexDpMin = 0
        Me.Mode.valrevexDpName = "Mode"
        Me.Mode.valrevexGrpIndex = 1
        '
        'lblMode
        '
        Me.lblMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(7, 26)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(124, 22)
        Me.lblMode.TabIndex = 8
        Me.lblMode.Text = "Unit Mode"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMode.valrevexDpName = "Mode"
        Me.lblMode.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.ChannelB)
        Me.grbChannelSetup.Controls.Add(Me.ChannelA)
        Me.grbChannelSetup.Controls.Add(Me.lblChannelB)
        Me.grbChannelSetup.Controls.Add(Me.lblChannelA)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.Location = New System.Drawing.Point(12, 28)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(228, 76)
        Me.grbChannelSetup.TabIndex = 2
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'grbTestSetup
        '
        Me.grbTestSetup.Controls.Add(Me.PortSetup)
        Me.grbTestSetup.Controls.Add(Me.lblPortSetup)
        Me.grbTestSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTestSetup.Location = New System.Drawing.Point(12, 172)
        Me.grbTestSetup.Name = "grbTestSetup"
        Me.grbTestSetup.Size = New System.Drawing.Size(228, 44)
        Me.grbTestSetup.TabIndex = 17
        Me.grbTestSetup.TabStop = False
        Me.grbTestSetup.Text = " Test"
        '
        'PTM
        '
        Me.Controls.Add(Me.grbTestSetup)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbDataPorts)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Controls.Add(Me.grbAddress)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "PTM"
        Me.Size = New System.Drawing.Size(499, 381)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbDataPorts, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.grbTestSetup, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbDataPorts.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbTestSetup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
