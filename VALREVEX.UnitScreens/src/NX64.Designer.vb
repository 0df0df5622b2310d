<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NX64
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '
    'Required by the Windows Form Designer
    '
    Private components As System.ComponentModel.IContainer

    '
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    '
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbPrbsTest = New System.Windows.Forms.GroupBox()
        Me.PrbsResult = New valrevexLabel()
        Me.lblPrbsResult = New valrevexHeader()
        Me.AnalyzerMode = New valrevexComboBox()
        Me.lblAnalyzerMode = New valrevexHeader()
        Me.GenStatusEnabled = New valrevexComboBox()
        Me.lblGenStatus = New valrevexHeader()
        Me.PrbsReset = New valrevexCheckBox()
        Me.PortMode = New valrevexComboBox()
        Me.lblPortMode = New valrevexHeader()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitTemperature = New valrevexLabel()
        Me.ShelfClock = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.lblShelfClock = New valrevexHeader()
        Me.RcvStatus = New valrevexLabel()
        Me.XmtStatus = New valrevexLabel()
        Me.lblRcvStatus = New valrevexHeader()
        Me.lblXmtStatus = New valrevexHeader()
        Me.grbPortSetup = New System.Windows.Forms.GroupBox()
        Me.RcvClk = New valrevexLabel()
        Me.RcvPol = New valrevexComboBox()
        Me.XmtPol = New valrevexComboBox()
        Me.PortInterface = New valrevexComboBox()
        Me.ControlLinesChange = New valrevexComboBox()
        Me.lblControlLinesChange = New valrevexHeader()
        Me.lblRcvClk = New valrevexHeader()
        Me.XmtClk = New valrevexComboBox()
        Me.lblXmtClk = New valrevexHeader()
        Me.Rate = New valrevexComboBox()
        Me.lblRate = New valrevexHeader()
        Me.lblPortInterface = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.Channels = New valrevexChNx64()
        Me.grbBC96Setup = New System.Windows.Forms.GroupBox()
        Me.EnableChannelMismatch2 = New System.Windows.Forms.CheckBox()
        Me.EnableChannelMismatch = New valrevexCheckBox()
        Me.RcvdAddress = New valrevexLabel()
        Me.Addressable = New valrevexCheckBox()
        Me.MyAddress = New valrevexSpinBoxInt()
        Me.lblMyAddress = New valrevexHeader()
        Me.FarAddress = New valrevexSpinBoxInt()
        Me.lblFarAddress = New valrevexHeader()
        Me.AIS = New valrevexLabel()
        Me.lblRcvdAddress = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPrbsTest.SuspendLayout()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbPortSetup.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbBC96Setup.SuspendLayout()
        CType(Me.MyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(512, 24)
        Me.lblUnitName.Text = "Data-Nx64 (86464-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(4, 418)
        Me.lblHelp.Size = New System.Drawing.Size(500, 48)
        Me.lblHelp.TabIndex = 62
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
        Me.grbAddress.Location = New System.Drawing.Point(4, 358)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(280, 42)
        Me.grbAddress.TabIndex = 35
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(224, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(48, 21)
        Me.Slot.TabIndex = 41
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
        Me.Shelf.Location = New System.Drawing.Point(133, 16)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(48, 21)
        Me.Shelf.TabIndex = 39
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
        Me.Rack.Size = New System.Drawing.Size(48, 21)
        Me.Rack.TabIndex = 37
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(196, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(65, 21)
        Me.lblSlot.TabIndex = 40
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(99, 16)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(65, 21)
        Me.lblShelf.TabIndex = 38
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
        Me.lblRack.TabIndex = 36
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbPrbsTest
        '
        Me.grbPrbsTest.Controls.Add(Me.PrbsResult)
        Me.grbPrbsTest.Controls.Add(Me.lblPrbsResult)
        Me.grbPrbsTest.Controls.Add(Me.AnalyzerMode)
        Me.grbPrbsTest.Controls.Add(Me.lblAnalyzerMode)
        Me.grbPrbsTest.Controls.Add(Me.GenStatusEnabled)
        Me.grbPrbsTest.Controls.Add(Me.lblGenStatus)
        Me.grbPrbsTest.Controls.Add(Me.PrbsReset)
        Me.grbPrbsTest.Controls.Add(Me.PortMode)
        Me.grbPrbsTest.Controls.Add(Me.lblPortMode)
        Me.grbPrbsTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPrbsTest.Location = New System.Drawing.Point(292, 74)
        Me.grbPrbsTest.Name = "grbPrbsTest"
        Me.grbPrbsTest.Size = New System.Drawing.Size(212, 151)
        Me.grbPrbsTest.TabIndex = 42
        Me.grbPrbsTest.TabStop = False
        Me.grbPrbsTest.Text = " Tests"
        '
        'PrbsResult
        '
        Me.PrbsResult.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsResult.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsResult.ForeColor = System.Drawing.Color.Black
        Me.PrbsResult.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsResult.Location = New System.Drawing.Point(106, 91)
        Me.PrbsResult.Name = "PrbsResult"
        Me.PrbsResult.Size = New System.Drawing.Size(100, 21)
        Me.PrbsResult.TabIndex = 50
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
        Me.lblPrbsResult.Location = New System.Drawing.Point(7, 91)
        Me.lblPrbsResult.Name = "lblPrbsResult"
        Me.lblPrbsResult.Size = New System.Drawing.Size(124, 21)
        Me.lblPrbsResult.TabIndex = 49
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
        Me.AnalyzerMode.Location = New System.Drawing.Point(106, 68)
        Me.AnalyzerMode.MaxDropDownItems = 15
        Me.AnalyzerMode.Name = "AnalyzerMode"
        Me.AnalyzerMode.Size = New System.Drawing.Size(100, 21)
        Me.AnalyzerMode.TabIndex = 48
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
        Me.lblAnalyzerMode.Location = New System.Drawing.Point(7, 68)
        Me.lblAnalyzerMode.Name = "lblAnalyzerMode"
        Me.lblAnalyzerMode.Size = New System.Drawing.Size(124, 21)
        Me.lblAnalyzerMode.TabIndex = 47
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
        Me.GenStatusEnabled.Location = New System.Drawing.Point(106, 45)
        Me.GenStatusEnabled.MaxDropDownItems = 15
        Me.GenStatusEnabled.Name = "GenStatusEnabled"
        Me.GenStatusEnabled.Size = New System.Drawing.Size(100, 21)
        Me.GenStatusEnabled.TabIndex = 46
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
        Me.lblGenStatus.Location = New System.Drawing.Point(7, 45)
        Me.lblGenStatus.Name = "lblGenStatus"
        Me.lblGenStatus.Size = New System.Drawing.Size(124, 21)
        Me.lblGenStatus.TabIndex = 45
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
        Me.PrbsReset.Location = New System.Drawing.Point(67, 121)
        Me.PrbsReset.Name = "PrbsReset"
        Me.PrbsReset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PrbsReset.Size = New System.Drawing.Size(95, 22)
        Me.PrbsReset.TabIndex = 51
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
        Me.PortMode.Location = New System.Drawing.Point(106, 22)
        Me.PortMode.MaxDropDownItems = 15
        Me.PortMode.Name = "PortMode"
        Me.PortMode.Size = New System.Drawing.Size(100, 21)
        Me.PortMode.TabIndex = 44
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
        Me.lblPortMode.Location = New System.Drawing.Point(8, 22)
        Me.lblPortMode.Name = "lblPortMode"
        Me.lblPortMode.Size = New System.Drawing.Size(124, 21)
        Me.lblPortMode.TabIndex = 43
        Me.lblPortMode.Text = "Loopback"
        Me.lblPortMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortMode.valrevexDpName = "PortMode"
        Me.lblPortMode.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.ShelfClock)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblShelfClock)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(292, 328)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(212, 72)
        Me.grbUnitMonitor.TabIndex = 57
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
        Me.UnitTemperature.Location = New System.Drawing.Point(86, 42)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(118, 21)
        Me.UnitTemperature.TabIndex = 61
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
        Me.ShelfClock.Location = New System.Drawing.Point(86, 18)
        Me.ShelfClock.Name = "ShelfClock"
        Me.ShelfClock.Size = New System.Drawing.Size(118, 21)
        Me.ShelfClock.TabIndex = 59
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
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 42)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(95, 21)
        Me.lblUnitTemperature.TabIndex = 60
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblShelfClock
        '
        Me.lblShelfClock.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblShelfClock.Location = New System.Drawing.Point(7, 18)
        Me.lblShelfClock.Name = "lblShelfClock"
        Me.lblShelfClock.Size = New System.Drawing.Size(95, 21)
        Me.lblShelfClock.TabIndex = 58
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
        Me.RcvStatus.Location = New System.Drawing.Point(105, 48)
        Me.RcvStatus.Name = "RcvStatus"
        Me.RcvStatus.Size = New System.Drawing.Size(100, 21)
        Me.RcvStatus.TabIndex = 56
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
        Me.XmtStatus.Location = New System.Drawing.Point(105, 24)
        Me.XmtStatus.Name = "XmtStatus"
        Me.XmtStatus.Size = New System.Drawing.Size(100, 21)
        Me.XmtStatus.TabIndex = 54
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
        Me.lblRcvStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvStatus.TabIndex = 55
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
        Me.lblXmtStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtStatus.TabIndex = 53
        Me.lblXmtStatus.Text = "XMT Data Status"
        Me.lblXmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtStatus.valrevexDpName = "XmtStatus"
        Me.lblXmtStatus.valrevexGrpIndex = 1
        '
        'grbPortSetup
        '
        Me.grbPortSetup.Controls.Add(Me.RcvClk)
        Me.grbPortSetup.Controls.Add(Me.RcvPol)
        Me.grbPortSetup.Controls.Add(Me.XmtPol)
        Me.grbPortSetup.Controls.Add(Me.PortInterface)
        Me.grbPortSetup.Controls.Add(Me.ControlLinesChange)
        Me.grbPortSetup.Controls.Add(Me.lblControlLinesChange)
        Me.grbPortSetup.Controls.Add(Me.lblRcvClk)
        Me.grbPortSetup.Controls.Add(Me.XmtClk)
        Me.grbPortSetup.Controls.Add(Me.lblXmtClk)
        Me.grbPortSetup.Controls.Add(Me.Rate)
        Me.grbPortSetup.Controls.Add(Me.lblRate)
        Me.grbPortSetup.Controls.Add(Me.lblPortInterface)
        Me.grbPortSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSetup.Location = New System.Drawing.Point(4, 219)
        Me.grbPortSetup.Name = "grbPortSetup"
        Me.grbPortSetup.Size = New System.Drawing.Size(280, 136)
        Me.grbPortSetup.TabIndex = 22
        Me.grbPortSetup.TabStop = False
        Me.grbPortSetup.Text = " Port Setup"
        '
        'RcvClk
        '
        Me.RcvClk.BackColor = System.Drawing.SystemColors.Control
        Me.RcvClk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvClk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvClk.ForeColor = System.Drawing.Color.Black
        Me.RcvClk.FormatToType = valrevexLabel.FormatType.None
        Me.RcvClk.Location = New System.Drawing.Point(82, 85)
        Me.RcvClk.Name = "RcvClk"
        Me.RcvClk.Size = New System.Drawing.Size(75, 21)
        Me.RcvClk.TabIndex = 31
        Me.RcvClk.Text = "-"
        Me.RcvClk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvClk.valrevexDisableBackColor = True
        Me.RcvClk.valrevexDisableText = False
        Me.RcvClk.valrevexDpName = "RcvClk"
        Me.RcvClk.valrevexGrpIndex = 1
        '
        'RcvPol
        '
        Me.RcvPol.BackColor = System.Drawing.SystemColors.Window
        Me.RcvPol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvPol.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvPol.ForeColor = System.Drawing.Color.Black
        Me.RcvPol.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvPol.ItemHeight = 13
        Me.RcvPol.Location = New System.Drawing.Point(158, 85)
        Me.RcvPol.MaxDropDownItems = 15
        Me.RcvPol.Name = "RcvPol"
        Me.RcvPol.Size = New System.Drawing.Size(116, 21)
        Me.RcvPol.TabIndex = 32
        Me.RcvPol.ValuesToDiscard = Nothing
        Me.RcvPol.ValuesToKeep = Nothing
        Me.RcvPol.valrevexDisableText = False
        Me.RcvPol.valrevexDpAdditionalValue = "0"
        Me.RcvPol.valrevexDpMax = 0
        Me.RcvPol.valrevexDpMin = 0
        Me.RcvPol.valrevexDpName = "RcvPol"
        Me.RcvPol.valrevexGrpIndex = 1
        '
        'XmtPol
        '
        Me.XmtPol.BackColor = System.Drawing.SystemColors.Window
        Me.XmtPol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtPol.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtPol.ForeColor = System.Drawing.Color.Black
        Me.XmtPol.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtPol.ItemHeight = 13
        Me.XmtPol.Location = New System.Drawing.Point(158, 62)
        Me.XmtPol.MaxDropDownItems = 15
        Me.XmtPol.Name = "XmtPol"
        Me.XmtPol.Size = New System.Drawing.Size(116, 21)
        Me.XmtPol.TabIndex = 29
        Me.XmtPol.ValuesToDiscard = Nothing
        Me.XmtPol.ValuesToKeep = Nothing
        Me.XmtPol.valrevexDisableText = False
        Me.XmtPol.valrevexDpAdditionalValue = "0"
        Me.XmtPol.valrevexDpMax = 0
        Me.XmtPol.valrevexDpMin = 0
        Me.XmtPol.valrevexDpName = "XmtPol"
        Me.XmtPol.valrevexGrpIndex = 1
        '
        'PortInterface
        '
        Me.PortInterface.BackColor = System.Drawing.SystemColors.Window
        Me.PortInterface.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortInterface.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortInterface.ForeColor = System.Drawing.Color.Black
        Me.PortInterface.FormatToType = valrevexComboBox.FormatType.None
        Me.PortInterface.ItemHeight = 13
        Me.PortInterface.Location = New System.Drawing.Point(158, 39)
        Me.PortInterface.MaxDropDownItems = 15
        Me.PortInterface.Name = "PortInterface"
        Me.PortInterface.Size = New System.Drawing.Size(116, 21)
        Me.PortInterface.TabIndex = 26
        Me.PortInterface.ValuesToDiscard = Nothing
        Me.PortInterface.ValuesToKeep = Nothing
        Me.PortInterface.valrevexDisableText = False
        Me.PortInterface.valrevexDpAdditionalValue = "0"
        Me.PortInterface.valrevexDpMax = 0
        Me.PortInterface.valrevexDpMin = 0
        Me.PortInterface.valrevexDpName = "PortInterface"
        Me.PortInterface.valrevexGrpIndex = 1
        '
        'ControlLinesChange
        '
        Me.ControlLinesChange.BackColor = System.Drawing.SystemColors.Window
        Me.ControlLinesChange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ControlLinesChange.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlLinesChange.ForeColor = System.Drawing.Color.Black
        Me.ControlLinesChange.FormatToType = valrevexComboBox.FormatType.None
        Me.ControlLinesChange.ItemHeight = 13
        Me.ControlLinesChange.Location = New System.Drawing.Point(82, 108)
        Me.ControlLinesChange.MaxDropDownItems = 15
        Me.ControlLinesChange.Name = "ControlLinesChange"
        Me.ControlLinesChange.Size = New System.Drawing.Size(192, 21)
        Me.ControlLinesChange.TabIndex = 34
        Me.ControlLinesChange.ValuesToDiscard = Nothing
        Me.ControlLinesChange.ValuesToKeep = Nothing
        Me.ControlLinesChange.valrevexDisableText = False
        Me.ControlLinesChange.valrevexDpAdditionalValue = "0"
        Me.ControlLinesChange.valrevexDpMax = 0
        Me.ControlLinesChange.valrevexDpMin = 0
        Me.ControlLinesChange.valrevexDpName = "ControlLinesChange"
        Me.ControlLinesChange.valrevexGrpIndex = 1
        '
        'lblControlLinesChange
        '
        Me.lblControlLinesChange.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControlLinesChange.Location = New System.Drawing.Point(7, 108)
        Me.lblControlLinesChange.Name = "lblControlLinesChange"
        Me.lblControlLinesChange.Size = New System.Drawing.Size(124, 21)
        Me.lblControlLinesChange.TabIndex = 33
        Me.lblControlLinesChange.Text = "Control Lines"
        Me.lblControlLinesChange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblControlLinesChange.valrevexDpName = "ControlLinesChange"
        Me.lblControlLinesChange.valrevexGrpIndex = 1
        '
        'lblRcvClk
        '
        Me.lblRcvClk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvClk.Location = New System.Drawing.Point(7, 85)
        Me.lblRcvClk.Name = "lblRcvClk"
        Me.lblRcvClk.Size = New System.Drawing.Size(124, 21)
        Me.lblRcvClk.TabIndex = 30
        Me.lblRcvClk.Text = "RCV Timing"
        Me.lblRcvClk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvClk.valrevexDpName = "RcvClk"
        Me.lblRcvClk.valrevexGrpIndex = 1
        '
        'XmtClk
        '
        Me.XmtClk.BackColor = System.Drawing.SystemColors.Window
        Me.XmtClk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtClk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtClk.ForeColor = System.Drawing.Color.Black
        Me.XmtClk.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtClk.ItemHeight = 13
        Me.XmtClk.Location = New System.Drawing.Point(82, 62)
        Me.XmtClk.MaxDropDownItems = 15
        Me.XmtClk.Name = "XmtClk"
        Me.XmtClk.Size = New System.Drawing.Size(75, 21)
        Me.XmtClk.TabIndex = 28
        Me.XmtClk.ValuesToDiscard = Nothing
        Me.XmtClk.ValuesToKeep = Nothing
        Me.XmtClk.valrevexDisableText = False
        Me.XmtClk.valrevexDpAdditionalValue = "0"
        Me.XmtClk.valrevexDpMax = 0
        Me.XmtClk.valrevexDpMin = 0
        Me.XmtClk.valrevexDpName = "XmtClk"
        Me.XmtClk.valrevexGrpIndex = 1
        '
        'lblXmtClk
        '
        Me.lblXmtClk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtClk.Location = New System.Drawing.Point(7, 62)
        Me.lblXmtClk.Name = "lblXmtClk"
        Me.lblXmtClk.Size = New System.Drawing.Size(124, 21)
        Me.lblXmtClk.TabIndex = 27
        Me.lblXmtClk.Text = "XMT Timing"
        Me.lblXmtClk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtClk.valrevexDpName = "XmtClk"
        Me.lblXmtClk.valrevexGrpIndex = 1
        '
        'Rate
        '
        Me.Rate.BackColor = System.Drawing.SystemColors.Window
        Me.Rate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Rate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rate.ForeColor = System.Drawing.Color.Black
        Me.Rate.FormatToType = valrevexComboBox.FormatType.None
        Me.Rate.ItemHeight = 13
        Me.Rate.Location = New System.Drawing.Point(158, 16)
        Me.Rate.MaxDropDownItems = 15
        Me.Rate.Name = "Rate"
        Me.Rate.Size = New System.Drawing.Size(116, 21)
        Me.Rate.TabIndex = 24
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
        Me.lblRate.Size = New System.Drawing.Size(164, 21)
        Me.lblRate.TabIndex = 23
        Me.lblRate.Text = "Data Rate"
        Me.lblRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRate.valrevexDpName = "Rate"
        Me.lblRate.valrevexGrpIndex = 1
        '
        'lblPortInterface
        '
        Me.lblPortInterface.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortInterface.Location = New System.Drawing.Point(7, 39)
        Me.lblPortInterface.Name = "lblPortInterface"
        Me.lblPortInterface.Size = New System.Drawing.Size(164, 21)
        Me.lblPortInterface.TabIndex = 25
        Me.lblPortInterface.Text = "Designation"
        Me.lblPortInterface.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortInterface.valrevexDpName = "PortInterface"
        Me.lblPortInterface.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channels)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup.Location = New System.Drawing.Point(4, 22)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(500, 48)
        Me.grbChannelSetup.TabIndex = 2
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'Channels
        '
        Me.Channels.BackColor = System.Drawing.SystemColors.Control
        Me.Channels.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channels.ForeColor = System.Drawing.Color.Black
        Me.Channels.Location = New System.Drawing.Point(10, 18)
        Me.Channels.Name = "Channels"
        Me.Channels.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Channels.Size = New System.Drawing.Size(480, 22)
        Me.Channels.TabIndex = 3
        Me.Channels.valrevexDpName = "Channel"
        Me.Channels.valrevexGrpIndex = 1
        '
        'grbBC96Setup
        '
        Me.grbBC96Setup.Controls.Add(Me.EnableChannelMismatch2)
        Me.grbBC96Setup.Controls.Add(Me.EnableChannelMismatch)
        Me.grbBC96Setup.Controls.Add(Me.RcvdAddress)
        Me.grbBC96Setup.Controls.Add(Me.Addressable)
        Me.grbBC96Setup.Controls.Add(Me.MyAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblMyAddress)
        Me.grbBC96Setup.Controls.Add(Me.FarAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblFarAddress)
        Me.grbBC96Setup.Controls.Add(Me.AIS)
        Me.grbBC96Setup.Controls.Add(Me.lblRcvdAddress)
        Me.grbBC96Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBC96Setup.Location = New System.Drawing.Point(4, 74)
        Me.grbBC96Setup.Name = "grbBC96Setup"
        Me.grbBC96Setup.Size = New System.Drawing.Size(280, 141)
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
        Me.EnableChannelMismatch2.Location = New System.Drawing.Point(196, 116)
        Me.EnableChannelMismatch2.Name = "EnableChannelMismatch2"
        Me.EnableChannelMismatch2.Size = New System.Drawing.Size(15, 14)
        Me.EnableChannelMismatch2.TabIndex = 90
        Me.EnableChannelMismatch2.UseVisualStyleBackColor = True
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
        Me.EnableChannelMismatch.TabIndex = 28
        Me.EnableChannelMismatch.Text = "Enable Channel Mismatch Check"
        Me.EnableChannelMismatch.UseVisualStyleBackColor = False
        Me.EnableChannelMismatch.valrevexAllowCheckedWhenDisabled = False
        Me.EnableChannelMismatch.valrevexDisableBackColor = False
        Me.EnableChannelMismatch.valrevexDisableText = True
        Me.EnableChannelMismatch.valrevexDpName = "EnableChannelMismatch"
        Me.EnableChannelMismatch.valrevexGrpIndex = 1
        '
        'RcvdAddress
        '
        Me.RcvdAddress.BackColor = System.Drawing.SystemColors.Control
        Me.RcvdAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvdAddress.Enabled = False
        Me.RcvdAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvdAddress.ForeColor = System.Drawing.Color.Black
        Me.RcvdAddress.FormatToType = valrevexLabel.FormatType.None
        Me.RcvdAddress.Location = New System.Drawing.Point(184, 88)
        Me.RcvdAddress.Name = "RcvdAddress"
        Me.RcvdAddress.Size = New System.Drawing.Size(88, 21)
        Me.RcvdAddress.TabIndex = 21
        Me.RcvdAddress.Text = "-"
        Me.RcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvdAddress.valrevexDisableBackColor = True
        Me.RcvdAddress.valrevexDisableText = True
        Me.RcvdAddress.valrevexDpName = "RcvAddress"
        Me.RcvdAddress.valrevexGrpIndex = 1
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
        Me.Addressable.Size = New System.Drawing.Size(190, 21)
        Me.Addressable.TabIndex = 24
        Me.Addressable.Text = "Enable Circuit Address"
        Me.Addressable.UseVisualStyleBackColor = False
        Me.Addressable.valrevexAllowCheckedWhenDisabled = False
        Me.Addressable.valrevexDisableBackColor = False
        Me.Addressable.valrevexDisableText = False
        Me.Addressable.valrevexDpName = "Addressable"
        Me.Addressable.valrevexGrpIndex = 1
        '
        'MyAddress
        '
        Me.MyAddress.BackColor = System.Drawing.SystemColors.Control
        Me.MyAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.MyAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MyAddress.Location = New System.Drawing.Point(184, 40)
        Me.MyAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MyAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MyAddress.Name = "MyAddress"
        Me.MyAddress.ReadOnly = True
        Me.MyAddress.Size = New System.Drawing.Size(88, 21)
        Me.MyAddress.TabIndex = 17
        Me.MyAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyAddress.valrevexDisableText = True
        Me.MyAddress.valrevexDpMax = 4095
        Me.MyAddress.valrevexDpMin = 1
        Me.MyAddress.valrevexDpName = "XmtAddress"
        Me.MyAddress.valrevexGrpIndex = 1
        '
        'lblMyAddress
        '
        Me.lblMyAddress.Enabled = False
        Me.lblMyAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyAddress.Location = New System.Drawing.Point(8, 40)
        Me.lblMyAddress.Name = "lblMyAddress"
        Me.lblMyAddress.Size = New System.Drawing.Size(241, 21)
        Me.lblMyAddress.TabIndex = 16
        Me.lblMyAddress.Text = "Transmit Address"
        Me.lblMyAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMyAddress.valrevexDpName = "XmtAddress"
        Me.lblMyAddress.valrevexGrpIndex = 1
        '
        'FarAddress
        '
        Me.FarAddress.BackColor = System.Drawing.SystemColors.Control
        Me.FarAddress.Enabled = False
        Me.FarAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.FarAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarAddress.Location = New System.Drawing.Point(184, 64)
        Me.FarAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarAddress.Name = "FarAddress"
        Me.FarAddress.ReadOnly = True
        Me.FarAddress.Size = New System.Drawing.Size(88, 21)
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
        Me.lblFarAddress.Location = New System.Drawing.Point(7, 64)
        Me.lblFarAddress.Name = "lblFarAddress"
        Me.lblFarAddress.Size = New System.Drawing.Size(249, 21)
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
        Me.AIS.Location = New System.Drawing.Point(184, 88)
        Me.AIS.Name = "AIS"
        Me.AIS.Size = New System.Drawing.Size(88, 21)
        Me.AIS.TabIndex = 23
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
        Me.lblRcvdAddress.TabIndex = 20
        Me.lblRcvdAddress.Text = "Received Address"
        Me.lblRcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvdAddress.valrevexDpName = "RcvAddress"
        Me.lblRcvdAddress.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.XmtStatus)
        Me.GroupBox1.Controls.Add(Me.RcvStatus)
        Me.GroupBox1.Controls.Add(Me.lblRcvStatus)
        Me.GroupBox1.Controls.Add(Me.lblXmtStatus)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(292, 235)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 80)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Data Monitor"
        '
        'NX64
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbBC96Setup)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbPortSetup)
        Me.Controls.Add(Me.grbPrbsTest)
        Me.Controls.Add(Me.grbAddress)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "NX64"
        Me.Size = New System.Drawing.Size(512, 478)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbPrbsTest, 0)
        Me.Controls.SetChildIndex(Me.grbPortSetup, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.grbBC96Setup, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPrbsTest.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbPortSetup.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbBC96Setup.ResumeLayout(False)
        Me.grbBC96Setup.PerformLayout()
        CType(Me.MyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents grbPrbsTest As System.Windows.Forms.GroupBox
    Friend WithEvents AnalyzerMode As valrevexComboBox
    Friend WithEvents lblAnalyzerMode As valrevexHeader
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents ShelfClock As valrevexLabel
    Friend WithEvents lblShelfClock As valrevexHeader
    Friend WithEvents PortMode As valrevexComboBox
    Friend WithEvents Rate As valrevexComboBox
    Friend WithEvents lblRate As valrevexHeader
    Friend WithEvents PrbsResult As valrevexLabel
    Friend WithEvents lblPrbsResult As valrevexHeader
    Friend WithEvents lblRcvClk As valrevexHeader
    Friend WithEvents XmtClk As valrevexComboBox
    Friend WithEvents lblXmtClk As valrevexHeader
    Friend WithEvents RcvPol As valrevexComboBox
    Friend WithEvents XmtPol As valrevexComboBox
    Friend WithEvents RcvStatus As valrevexLabel
    Friend WithEvents lblRcvStatus As valrevexHeader
    Friend WithEvents XmtStatus As valrevexLabel
    Friend WithEvents lblXmtStatus As valrevexHeader
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents PortInterface As valrevexComboBox
    Friend WithEvents ControlLinesChange As valrevexComboBox
    Friend WithEvents lblControlLinesChange As valrevexHeader
    Friend WithEvents lblGenStatus As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents GenStatusEnabled As valrevexComboBox
    Friend WithEvents PrbsReset As valrevexCheckBox
    Friend WithEvents grbPortSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblPortInterface As valrevexHeader
    Friend WithEvents lblPortMode As valrevexHeader
    Friend WithEvents grbBC96Setup As System.Windows.Forms.GroupBox
    Friend WithEvents MyAddress As valrevexSpinBoxInt
    Friend WithEvents lblMyAddress As valrevexHeader
    Friend WithEvents RcvdAddress As valrevexLabel
    Friend WithEvents FarAddress As valrevexSpinBoxInt
    Friend WithEvents lblRcvdAddress As valrevexHeader
    Friend WithEvents lblFarAddress As valrevexHeader
    Friend WithEvents RcvClk As valrevexLabel
    Friend WithEvents AIS As valrevexLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Channels As valrevexChNx64
    Friend WithEvents EnableChannelMismatch As valrevexCheckBox
    Friend WithEvents EnableChannelMismatch2 As System.Windows.Forms.CheckBox
    Friend WithEvents Addressable As valrevexCheckBox
End Class
