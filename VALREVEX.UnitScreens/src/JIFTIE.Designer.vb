Partial Class JIFTIE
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabJvtStatus = New System.Windows.Forms.TabPage()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.grbMon = New System.Windows.Forms.GroupBox()
        Me.lblUnitStatus = New valrevexHeader()
        Me.lblTemperature = New valrevexHeader()
        Me.UnitStatus = New valrevexLabel()
        Me.Temperature = New valrevexLabel()
        Me.grbJvtS = New System.Windows.Forms.GroupBox()
        Me.SlotQ = New valrevexComboBox()
        Me.SlotR = New valrevexComboBox()
        Me.SlotS = New valrevexComboBox()
        Me.rstBerAll = New valrevexCheckBox()
        Me.FarCntQ = New valrevexLabel()
        Me.FarBerQ = New valrevexLabel()
        Me.FarCntR = New valrevexLabel()
        Me.FarBerR = New valrevexLabel()
        Me.FarCntS = New valrevexLabel()
        Me.FarBerS = New valrevexLabel()
        Me.VtQ = New valrevexLabel()
        Me.ThreshQ = New valrevexComboBox()
        Me.LocCntQ = New valrevexLabel()
        Me.LocBerQ = New valrevexLabel()
        Me.StatusQ = New valrevexLabel()
        Me.OutputQ = New valrevexLabel()
        Me.RcvQ = New valrevexLabel()
        Me.PriorityQ = New valrevexComboBox()
        Me.lblJvtQ = New System.Windows.Forms.Label()
        Me.VtR = New valrevexLabel()
        Me.ThreshR = New valrevexComboBox()
        Me.LocCntR = New valrevexLabel()
        Me.LocBerR = New valrevexLabel()
        Me.StatusR = New valrevexLabel()
        Me.OutputR = New valrevexLabel()
        Me.RcvR = New valrevexLabel()
        Me.PriorityR = New valrevexComboBox()
        Me.lblJvtR = New System.Windows.Forms.Label()
        Me.VtS = New valrevexLabel()
        Me.LocCntS = New valrevexLabel()
        Me.LocBerS = New valrevexLabel()
        Me.StatusS = New valrevexLabel()
        Me.OutputS = New valrevexLabel()
        Me.RcvS = New valrevexLabel()
        Me.PriorityS = New valrevexComboBox()
        Me.lblJvtS = New System.Windows.Forms.Label()
        Me.SoyS = New valrevexComboBox()
        Me.SoyR = New valrevexComboBox()
        Me.SoyQ = New valrevexComboBox()
        Me.ForceQ = New valrevexComboBox()
        Me.ForceR = New valrevexComboBox()
        Me.ForceS = New valrevexComboBox()
        Me.XmtQ = New valrevexComboBox()
        Me.XmtR = New valrevexComboBox()
        Me.XmtS = New valrevexComboBox()
        Me.ThreshS = New valrevexComboBox()
        Me.lblFarBer = New valrevexHeader()
        Me.lblRTest = New valrevexHeader()
        Me.lblSoy = New valrevexHeader()
        Me.lblJvtVt = New valrevexHeader()
        Me.lblForce = New valrevexHeader()
        Me.lblVt = New valrevexHeader()
        Me.lblThreshold = New valrevexHeader()
        Me.lblLocBer = New valrevexHeader()
        Me.lblStatus = New valrevexHeader()
        Me.lblOutput = New valrevexHeader()
        Me.lblXTest = New valrevexHeader()
        Me.lblPriority = New valrevexHeader()
        Me.TabJvtData = New System.Windows.Forms.TabPage()
        Me.grbJvtSel = New System.Windows.Forms.GroupBox()
        Me.JvtQ = New System.Windows.Forms.RadioButton()
        Me.JvtR = New System.Windows.Forms.RadioButton()
        Me.JvtS = New System.Windows.Forms.RadioButton()
        Me.pnlLegend = New System.Windows.Forms.Panel()
        Me.lblV5 = New System.Windows.Forms.Label()
        Me.lblV2 = New System.Windows.Forms.Label()
        Me.lblV1 = New System.Windows.Forms.Label()
        Me.grbJvtData = New System.Windows.Forms.GroupBox()
        Me.jvtDataTable = New valrevexJvtData()
        Me.lblNoAssigned = New System.Windows.Forms.Label()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMon.SuspendLayout()
        Me.grbJvtS.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbJvtSel.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(501, 24)
        Me.lblUnitName.Text = "JIF-Tie (86435-02)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 422)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(501, 396)
        Me.MainTabControl.TabIndex = 16
        Me.MainTabControl.Visible = False
        '
        'TabJvtStatus
        '
        Me.TabJvtStatus.Controls.Add(Me.grbLocation)
        Me.TabJvtStatus.Controls.Add(Me.grbMon)
        Me.TabJvtStatus.Controls.Add(Me.grbJvtS)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtStatus.TabIndex = 0
        Me.TabJvtStatus.Text = "Main"
        Me.TabJvtStatus.ToolTipText = "Main Unit Information"
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.lblSlot)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Controls.Add(Me.Slot)
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLocation.Location = New System.Drawing.Point(3, 313)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(257, 45)
        Me.grbLocation.TabIndex = 76
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(164, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(32, 22)
        Me.lblSlot.TabIndex = 246
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(86, 16)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(32, 22)
        Me.lblShelf.TabIndex = 245
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(8, 16)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(32, 22)
        Me.lblRack.TabIndex = 244
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(196, 17)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(55, 21)
        Me.Slot.TabIndex = 243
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
        Me.Shelf.Location = New System.Drawing.Point(118, 17)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 242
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
        Me.Rack.Location = New System.Drawing.Point(40, 17)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 241
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'grbMon
        '
        Me.grbMon.Controls.Add(Me.lblUnitStatus)
        Me.grbMon.Controls.Add(Me.lblTemperature)
        Me.grbMon.Controls.Add(Me.UnitStatus)
        Me.grbMon.Controls.Add(Me.Temperature)
        Me.grbMon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMon.Location = New System.Drawing.Point(268, 293)
        Me.grbMon.Name = "grbMon"
        Me.grbMon.Size = New System.Drawing.Size(221, 65)
        Me.grbMon.TabIndex = 75
        Me.grbMon.TabStop = False
        Me.grbMon.Text = "Unit Monitor"
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 16)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(78, 22)
        Me.lblUnitStatus.TabIndex = 329
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 37)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(78, 22)
        Me.lblTemperature.TabIndex = 237
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.UnitStatus.Location = New System.Drawing.Point(87, 16)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(126, 21)
        Me.UnitStatus.TabIndex = 328
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.Temperature.Location = New System.Drawing.Point(87, 38)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(126, 21)
        Me.Temperature.TabIndex = 234
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        'grbJvtS
        '
        Me.grbJvtS.Controls.Add(Me.SlotQ)
        Me.grbJvtS.Controls.Add(Me.SlotR)
        Me.grbJvtS.Controls.Add(Me.SlotS)
        Me.grbJvtS.Controls.Add(Me.rstBerAll)
        Me.grbJvtS.Controls.Add(Me.FarCntQ)
        Me.grbJvtS.Controls.Add(Me.FarBerQ)
        Me.grbJvtS.Controls.Add(Me.FarCntR)
        Me.grbJvtS.Controls.Add(Me.FarBerR)
        Me.grbJvtS.Controls.Add(Me.FarCntS)
        Me.grbJvtS.Controls.Add(Me.FarBerS)
        Me.grbJvtS.Controls.Add(Me.VtQ)
        Me.grbJvtS.Controls.Add(Me.ThreshQ)
        Me.grbJvtS.Controls.Add(Me.LocCntQ)
        Me.grbJvtS.Controls.Add(Me.LocBerQ)
        Me.grbJvtS.Controls.Add(Me.StatusQ)
        Me.grbJvtS.Controls.Add(Me.OutputQ)
        Me.grbJvtS.Controls.Add(Me.RcvQ)
        Me.grbJvtS.Controls.Add(Me.PriorityQ)
        Me.grbJvtS.Controls.Add(Me.lblJvtQ)
        Me.grbJvtS.Controls.Add(Me.VtR)
        Me.grbJvtS.Controls.Add(Me.ThreshR)
        Me.grbJvtS.Controls.Add(Me.LocCntR)
        Me.grbJvtS.Controls.Add(Me.LocBerR)
        Me.grbJvtS.Controls.Add(Me.StatusR)
        Me.grbJvtS.Controls.Add(Me.OutputR)
        Me.grbJvtS.Controls.Add(Me.RcvR)
        Me.grbJvtS.Controls.Add(Me.PriorityR)
        Me.grbJvtS.Controls.Add(Me.lblJvtR)
        Me.grbJvtS.Controls.Add(Me.VtS)
        Me.grbJvtS.Controls.Add(Me.LocCntS)
        Me.grbJvtS.Controls.Add(Me.LocBerS)
        Me.grbJvtS.Controls.Add(Me.StatusS)
        Me.grbJvtS.Controls.Add(Me.OutputS)
        Me.grbJvtS.Controls.Add(Me.RcvS)
        Me.grbJvtS.Controls.Add(Me.PriorityS)
        Me.grbJvtS.Controls.Add(Me.lblJvtS)
        Me.grbJvtS.Controls.Add(Me.SoyS)
        Me.grbJvtS.Controls.Add(Me.SoyR)
        Me.grbJvtS.Controls.Add(Me.SoyQ)
        Me.grbJvtS.Controls.Add(Me.ForceQ)
        Me.grbJvtS.Controls.Add(Me.ForceR)
        Me.grbJvtS.Controls.Add(Me.ForceS)
        Me.grbJvtS.Controls.Add(Me.XmtQ)
        Me.grbJvtS.Controls.Add(Me.XmtR)
        Me.grbJvtS.Controls.Add(Me.XmtS)
        Me.grbJvtS.Controls.Add(Me.ThreshS)
        Me.grbJvtS.Controls.Add(Me.lblFarBer)
        Me.grbJvtS.Controls.Add(Me.lblRTest)
        Me.grbJvtS.Controls.Add(Me.lblSoy)
        Me.grbJvtS.Controls.Add(Me.lblJvtVt)
        Me.grbJvtS.Controls.Add(Me.lblForce)
        Me.grbJvtS.Controls.Add(Me.lblVt)
        Me.grbJvtS.Controls.Add(Me.lblThreshold)
        Me.grbJvtS.Controls.Add(Me.lblLocBer)
        Me.grbJvtS.Controls.Add(Me.lblStatus)
        Me.grbJvtS.Controls.Add(Me.lblOutput)
        Me.grbJvtS.Controls.Add(Me.lblXTest)
        Me.grbJvtS.Controls.Add(Me.lblPriority)
        Me.grbJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtS.Location = New System.Drawing.Point(3, 0)
        Me.grbJvtS.Name = "grbJvtS"
        Me.grbJvtS.Size = New System.Drawing.Size(486, 292)
        Me.grbJvtS.TabIndex = 73
        Me.grbJvtS.TabStop = False
        Me.grbJvtS.Text = "Setup"
        '
        'SlotQ
        '
        Me.SlotQ.BackColor = System.Drawing.SystemColors.Window
        Me.SlotQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotQ.ForeColor = System.Drawing.Color.Black
        Me.SlotQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.SlotQ.ItemHeight = 13
        Me.SlotQ.Location = New System.Drawing.Point(352, 79)
        Me.SlotQ.MaxDropDownItems = 15
        Me.SlotQ.Name = "SlotQ"
        Me.SlotQ.Size = New System.Drawing.Size(94, 21)
        Me.SlotQ.TabIndex = 536
        Me.SlotQ.valrevexDisableText = False
        Me.SlotQ.valrevexDpAdditionalValue = ""
        Me.SlotQ.valrevexDpArrayIndex = 2
        Me.SlotQ.valrevexDpMax = 7
        Me.SlotQ.valrevexDpMin = 1
        Me.SlotQ.valrevexDpName = "JvtSlot"
        Me.SlotQ.valrevexGrpIndex = 1
        '
        'SlotR
        '
        Me.SlotR.BackColor = System.Drawing.SystemColors.Window
        Me.SlotR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotR.ForeColor = System.Drawing.Color.Black
        Me.SlotR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.SlotR.ItemHeight = 13
        Me.SlotR.Location = New System.Drawing.Point(231, 79)
        Me.SlotR.MaxDropDownItems = 15
        Me.SlotR.Name = "SlotR"
        Me.SlotR.Size = New System.Drawing.Size(94, 21)
        Me.SlotR.TabIndex = 535
        Me.SlotR.valrevexDisableText = False
        Me.SlotR.valrevexDpAdditionalValue = ""
        Me.SlotR.valrevexDpArrayIndex = 1
        Me.SlotR.valrevexDpMax = 7
        Me.SlotR.valrevexDpMin = 1
        Me.SlotR.valrevexDpName = "JvtSlot"
        Me.SlotR.valrevexGrpIndex = 1
        '
        'SlotS
        '
        Me.SlotS.BackColor = System.Drawing.SystemColors.Window
        Me.SlotS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotS.ForeColor = System.Drawing.Color.Black
        Me.SlotS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.SlotS.ItemHeight = 13
        Me.SlotS.Location = New System.Drawing.Point(110, 79)
        Me.SlotS.MaxDropDownItems = 15
        Me.SlotS.Name = "SlotS"
        Me.SlotS.Size = New System.Drawing.Size(94, 21)
        Me.SlotS.TabIndex = 534
        Me.SlotS.valrevexDisableText = False
        Me.SlotS.valrevexDpAdditionalValue = ""
        Me.SlotS.valrevexDpMax = 7
        Me.SlotS.valrevexDpMin = 1
        Me.SlotS.valrevexDpName = "JvtSlot"
        Me.SlotS.valrevexGrpIndex = 1
        '
        'rstBerAll
        '
        Me.rstBerAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.rstBerAll.BackColor = System.Drawing.SystemColors.Control
        Me.rstBerAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rstBerAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rstBerAll.ForeColor = System.Drawing.Color.Black
        Me.rstBerAll.Location = New System.Drawing.Point(174, 262)
        Me.rstBerAll.Name = "rstBerAll"
        Me.rstBerAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rstBerAll.Size = New System.Drawing.Size(138, 22)
        Me.rstBerAll.TabIndex = 533
        Me.rstBerAll.Text = "Clear CV Counts"
        Me.rstBerAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rstBerAll.valrevexDisableBackColor = False
        Me.rstBerAll.valrevexDisableText = False
        Me.rstBerAll.valrevexDpName = "rstBip2All"
        Me.rstBerAll.valrevexGrpIndex = 1
        Me.rstBerAll.Visible = True
        '
        'FarCntQ
        '
        Me.FarCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntQ.ForeColor = System.Drawing.Color.Black
        Me.FarCntQ.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.FarCntQ.Location = New System.Drawing.Point(407, 241)
        Me.FarCntQ.Name = "FarCntQ"
        Me.FarCntQ.Size = New System.Drawing.Size(39, 18)
        Me.FarCntQ.TabIndex = 529
        Me.FarCntQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntQ.valrevexDisableBackColor = False
        Me.FarCntQ.valrevexDisableText = False
        Me.FarCntQ.valrevexDpArrayIndex = 2
        Me.FarCntQ.valrevexDpName = "Bip2FebeCount"
        Me.FarCntQ.valrevexGrpIndex = 1
        '
        'FarBerQ
        '
        Me.FarBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerQ.ForeColor = System.Drawing.Color.Black
        Me.FarBerQ.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.FarBerQ.Location = New System.Drawing.Point(352, 241)
        Me.FarBerQ.Name = "FarBerQ"
        Me.FarBerQ.Size = New System.Drawing.Size(55, 18)
        Me.FarBerQ.TabIndex = 528
        Me.FarBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerQ.valrevexDisableBackColor = False
        Me.FarBerQ.valrevexDisableText = False
        Me.FarBerQ.valrevexDpArrayIndex = 2
        Me.FarBerQ.valrevexDpName = "Bip2Feber"
        Me.FarBerQ.valrevexGrpIndex = 1
        '
        'FarCntR
        '
        Me.FarCntR.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntR.ForeColor = System.Drawing.Color.Black
        Me.FarCntR.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.FarCntR.Location = New System.Drawing.Point(286, 241)
        Me.FarCntR.Name = "FarCntR"
        Me.FarCntR.Size = New System.Drawing.Size(39, 18)
        Me.FarCntR.TabIndex = 527
        Me.FarCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntR.valrevexDisableBackColor = False
        Me.FarCntR.valrevexDisableText = False
        Me.FarCntR.valrevexDpArrayIndex = 1
        Me.FarCntR.valrevexDpName = "Bip2FebeCount"
        Me.FarCntR.valrevexGrpIndex = 1
        '
        'FarBerR
        '
        Me.FarBerR.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR.ForeColor = System.Drawing.Color.Black
        Me.FarBerR.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.FarBerR.Location = New System.Drawing.Point(231, 241)
        Me.FarBerR.Name = "FarBerR"
        Me.FarBerR.Size = New System.Drawing.Size(55, 18)
        Me.FarBerR.TabIndex = 526
        Me.FarBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR.valrevexDisableBackColor = False
        Me.FarBerR.valrevexDisableText = False
        Me.FarBerR.valrevexDpArrayIndex = 1
        Me.FarBerR.valrevexDpName = "Bip2Feber"
        Me.FarBerR.valrevexGrpIndex = 1
        '
        'FarCntS
        '
        Me.FarCntS.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntS.ForeColor = System.Drawing.Color.Black
        Me.FarCntS.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.FarCntS.Location = New System.Drawing.Point(165, 241)
        Me.FarCntS.Name = "FarCntS"
        Me.FarCntS.Size = New System.Drawing.Size(39, 18)
        Me.FarCntS.TabIndex = 525
        Me.FarCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntS.valrevexDisableBackColor = False
        Me.FarCntS.valrevexDisableText = False
        Me.FarCntS.valrevexDpName = "Bip2FebeCount"
        Me.FarCntS.valrevexGrpIndex = 1
        '
        'FarBerS
        '
        Me.FarBerS.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerS.ForeColor = System.Drawing.Color.Black
        Me.FarBerS.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.FarBerS.Location = New System.Drawing.Point(110, 241)
        Me.FarBerS.Name = "FarBerS"
        Me.FarBerS.Size = New System.Drawing.Size(55, 18)
        Me.FarBerS.TabIndex = 524
        Me.FarBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerS.valrevexDisableBackColor = False
        Me.FarBerS.valrevexDisableText = False
        Me.FarBerS.valrevexDpName = "Bip2Feber"
        Me.FarBerS.valrevexGrpIndex = 1
        '
        'VtQ
        '
        Me.VtQ.BackColor = System.Drawing.SystemColors.Control
        Me.VtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtQ.ForeColor = System.Drawing.Color.Black
        Me.VtQ.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.VtQ.Location = New System.Drawing.Point(352, 61)
        Me.VtQ.Name = "VtQ"
        Me.VtQ.Size = New System.Drawing.Size(94, 18)
        Me.VtQ.TabIndex = 313
        Me.VtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtQ.valrevexDisableBackColor = False
        Me.VtQ.valrevexDisableText = False
        Me.VtQ.valrevexDpArrayIndex = 2
        Me.VtQ.valrevexDpName = "JvtVt"
        Me.VtQ.valrevexGrpIndex = 1
        '
        'ThreshQ
        '
        Me.ThreshQ.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshQ.ForeColor = System.Drawing.Color.Black
        Me.ThreshQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.ThreshQ.ItemHeight = 13
        Me.ThreshQ.Location = New System.Drawing.Point(352, 220)
        Me.ThreshQ.MaxDropDownItems = 15
        Me.ThreshQ.Name = "ThreshQ"
        Me.ThreshQ.Size = New System.Drawing.Size(94, 21)
        Me.ThreshQ.TabIndex = 309
        Me.ThreshQ.valrevexDisableText = False
        Me.ThreshQ.valrevexDpAdditionalValue = "-"
        Me.ThreshQ.valrevexDpArrayIndex = 2
        Me.ThreshQ.valrevexDpMax = 0
        Me.ThreshQ.valrevexDpMin = 0
        Me.ThreshQ.valrevexDpName = "Bip2Threshold"
        Me.ThreshQ.valrevexGrpIndex = 1
        '
        'LocCntQ
        '
        Me.LocCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntQ.ForeColor = System.Drawing.Color.Black
        Me.LocCntQ.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.LocCntQ.Location = New System.Drawing.Point(407, 202)
        Me.LocCntQ.Name = "LocCntQ"
        Me.LocCntQ.Size = New System.Drawing.Size(39, 18)
        Me.LocCntQ.TabIndex = 308
        Me.LocCntQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntQ.valrevexDisableBackColor = False
        Me.LocCntQ.valrevexDisableText = False
        Me.LocCntQ.valrevexDpArrayIndex = 2
        Me.LocCntQ.valrevexDpName = "Bip2Count"
        Me.LocCntQ.valrevexGrpIndex = 1
        '
        'LocBerQ
        '
        Me.LocBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerQ.ForeColor = System.Drawing.Color.Black
        Me.LocBerQ.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.LocBerQ.Location = New System.Drawing.Point(352, 202)
        Me.LocBerQ.Name = "LocBerQ"
        Me.LocBerQ.Size = New System.Drawing.Size(55, 18)
        Me.LocBerQ.TabIndex = 307
        Me.LocBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerQ.valrevexDisableBackColor = False
        Me.LocBerQ.valrevexDisableText = False
        Me.LocBerQ.valrevexDpArrayIndex = 2
        Me.LocBerQ.valrevexDpName = "Bip2Ber"
        Me.LocBerQ.valrevexGrpIndex = 1
        '
        'StatusQ
        '
        Me.StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusQ.ForeColor = System.Drawing.Color.Black
        Me.StatusQ.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.StatusQ.Location = New System.Drawing.Point(352, 25)
        Me.StatusQ.Name = "StatusQ"
        Me.StatusQ.Size = New System.Drawing.Size(94, 18)
        Me.StatusQ.TabIndex = 306
        Me.StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusQ.valrevexDisableBackColor = False
        Me.StatusQ.valrevexDisableText = False
        Me.StatusQ.valrevexDpArrayIndex = 2
        Me.StatusQ.valrevexDpName = "JvtStatus"
        Me.StatusQ.valrevexGrpIndex = 1
        '
        'OutputQ
        '
        Me.OutputQ.BackColor = System.Drawing.SystemColors.Control
        Me.OutputQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputQ.ForeColor = System.Drawing.Color.Black
        Me.OutputQ.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.OutputQ.Location = New System.Drawing.Point(352, 43)
        Me.OutputQ.Name = "OutputQ"
        Me.OutputQ.Size = New System.Drawing.Size(94, 18)
        Me.OutputQ.TabIndex = 305
        Me.OutputQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputQ.valrevexDisableBackColor = False
        Me.OutputQ.valrevexDisableText = False
        Me.OutputQ.valrevexDpArrayIndex = 2
        Me.OutputQ.valrevexDpName = "JvtOnline"
        Me.OutputQ.valrevexGrpIndex = 1
        '
        'RcvQ
        '
        Me.RcvQ.BackColor = System.Drawing.SystemColors.Control
        Me.RcvQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvQ.ForeColor = System.Drawing.Color.Black
        Me.RcvQ.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.RcvQ.Location = New System.Drawing.Point(352, 184)
        Me.RcvQ.Name = "RcvQ"
        Me.RcvQ.Size = New System.Drawing.Size(94, 18)
        Me.RcvQ.TabIndex = 303
        Me.RcvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvQ.valrevexDisableBackColor = False
        Me.RcvQ.valrevexDisableText = False
        Me.RcvQ.valrevexDpName = "JvtRcvByteQ"
        Me.RcvQ.valrevexGrpIndex = 1
        '
        'PriorityQ
        '
        Me.PriorityQ.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityQ.ForeColor = System.Drawing.Color.Black
        Me.PriorityQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PriorityQ.ItemHeight = 13
        Me.PriorityQ.Location = New System.Drawing.Point(352, 100)
        Me.PriorityQ.MaxDropDownItems = 15
        Me.PriorityQ.Name = "PriorityQ"
        Me.PriorityQ.Size = New System.Drawing.Size(94, 21)
        Me.PriorityQ.TabIndex = 301
        Me.PriorityQ.valrevexDisableText = False
        Me.PriorityQ.valrevexDpAdditionalValue = ""
        Me.PriorityQ.valrevexDpArrayIndex = 2
        Me.PriorityQ.valrevexDpMax = 0
        Me.PriorityQ.valrevexDpMin = 0
        Me.PriorityQ.valrevexDpName = "JvtPriority"
        Me.PriorityQ.valrevexGrpIndex = 1
        '
        'lblJvtQ
        '
        Me.lblJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtQ.Location = New System.Drawing.Point(352, 12)
        Me.lblJvtQ.Name = "lblJvtQ"
        Me.lblJvtQ.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtQ.TabIndex = 300
        Me.lblJvtQ.Text = "JVT-Q"
        Me.lblJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtR
        '
        Me.VtR.BackColor = System.Drawing.SystemColors.Control
        Me.VtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtR.ForeColor = System.Drawing.Color.Black
        Me.VtR.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.VtR.Location = New System.Drawing.Point(231, 61)
        Me.VtR.Name = "VtR"
        Me.VtR.Size = New System.Drawing.Size(94, 18)
        Me.VtR.TabIndex = 297
        Me.VtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtR.valrevexDisableBackColor = False
        Me.VtR.valrevexDisableText = False
        Me.VtR.valrevexDpArrayIndex = 1
        Me.VtR.valrevexDpName = "JvtVt"
        Me.VtR.valrevexGrpIndex = 1
        '
        'ThreshR
        '
        Me.ThreshR.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshR.ForeColor = System.Drawing.Color.Black
        Me.ThreshR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.ThreshR.ItemHeight = 13
        Me.ThreshR.Location = New System.Drawing.Point(231, 220)
        Me.ThreshR.MaxDropDownItems = 15
        Me.ThreshR.Name = "ThreshR"
        Me.ThreshR.Size = New System.Drawing.Size(94, 21)
        Me.ThreshR.TabIndex = 293
        Me.ThreshR.valrevexDisableText = False
        Me.ThreshR.valrevexDpAdditionalValue = "-"
        Me.ThreshR.valrevexDpArrayIndex = 1
        Me.ThreshR.valrevexDpMax = 0
        Me.ThreshR.valrevexDpMin = 0
        Me.ThreshR.valrevexDpName = "Bip2Threshold"
        Me.ThreshR.valrevexGrpIndex = 1
        '
        'LocCntR
        '
        Me.LocCntR.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntR.ForeColor = System.Drawing.Color.Black
        Me.LocCntR.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.LocCntR.Location = New System.Drawing.Point(286, 202)
        Me.LocCntR.Name = "LocCntR"
        Me.LocCntR.Size = New System.Drawing.Size(39, 18)
        Me.LocCntR.TabIndex = 292
        Me.LocCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntR.valrevexDisableBackColor = False
        Me.LocCntR.valrevexDisableText = False
        Me.LocCntR.valrevexDpArrayIndex = 1
        Me.LocCntR.valrevexDpName = "Bip2Count"
        Me.LocCntR.valrevexGrpIndex = 1
        '
        'LocBerR
        '
        Me.LocBerR.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR.ForeColor = System.Drawing.Color.Black
        Me.LocBerR.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.LocBerR.Location = New System.Drawing.Point(231, 202)
        Me.LocBerR.Name = "LocBerR"
        Me.LocBerR.Size = New System.Drawing.Size(55, 18)
        Me.LocBerR.TabIndex = 291
        Me.LocBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR.valrevexDisableBackColor = False
        Me.LocBerR.valrevexDisableText = False
        Me.LocBerR.valrevexDpArrayIndex = 1
        Me.LocBerR.valrevexDpName = "Bip2Ber"
        Me.LocBerR.valrevexGrpIndex = 1
        '
        'StatusR
        '
        Me.StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusR.ForeColor = System.Drawing.Color.Black
        Me.StatusR.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.StatusR.Location = New System.Drawing.Point(231, 25)
        Me.StatusR.Name = "StatusR"
        Me.StatusR.Size = New System.Drawing.Size(94, 18)
        Me.StatusR.TabIndex = 290
        Me.StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusR.valrevexDisableBackColor = False
        Me.StatusR.valrevexDisableText = False
        Me.StatusR.valrevexDpArrayIndex = 1
        Me.StatusR.valrevexDpName = "JvtStatus"
        Me.StatusR.valrevexGrpIndex = 1
        '
        'OutputR
        '
        Me.OutputR.BackColor = System.Drawing.SystemColors.Control
        Me.OutputR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputR.ForeColor = System.Drawing.Color.Black
        Me.OutputR.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.OutputR.Location = New System.Drawing.Point(231, 43)
        Me.OutputR.Name = "OutputR"
        Me.OutputR.Size = New System.Drawing.Size(94, 18)
        Me.OutputR.TabIndex = 289
        Me.OutputR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputR.valrevexDisableBackColor = False
        Me.OutputR.valrevexDisableText = False
        Me.OutputR.valrevexDpArrayIndex = 1
        Me.OutputR.valrevexDpName = "JvtOnline"
        Me.OutputR.valrevexGrpIndex = 1
        '
        'RcvR
        '
        Me.RcvR.BackColor = System.Drawing.SystemColors.Control
        Me.RcvR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvR.ForeColor = System.Drawing.Color.Black
        Me.RcvR.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.RcvR.Location = New System.Drawing.Point(231, 184)
        Me.RcvR.Name = "RcvR"
        Me.RcvR.Size = New System.Drawing.Size(94, 18)
        Me.RcvR.TabIndex = 287
        Me.RcvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvR.valrevexDisableBackColor = False
        Me.RcvR.valrevexDisableText = False
        Me.RcvR.valrevexDpName = "JvtRcvByteR"
        Me.RcvR.valrevexGrpIndex = 1
        '
        'PriorityR
        '
        Me.PriorityR.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityR.ForeColor = System.Drawing.Color.Black
        Me.PriorityR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PriorityR.ItemHeight = 13
        Me.PriorityR.Location = New System.Drawing.Point(231, 100)
        Me.PriorityR.MaxDropDownItems = 15
        Me.PriorityR.Name = "PriorityR"
        Me.PriorityR.Size = New System.Drawing.Size(94, 21)
        Me.PriorityR.TabIndex = 285
        Me.PriorityR.valrevexDisableText = False
        Me.PriorityR.valrevexDpAdditionalValue = ""
        Me.PriorityR.valrevexDpArrayIndex = 1
        Me.PriorityR.valrevexDpMax = 0
        Me.PriorityR.valrevexDpMin = 0
        Me.PriorityR.valrevexDpName = "JvtPriority"
        Me.PriorityR.valrevexGrpIndex = 1
        '
        'lblJvtR
        '
        Me.lblJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtR.Location = New System.Drawing.Point(231, 12)
        Me.lblJvtR.Name = "lblJvtR"
        Me.lblJvtR.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtR.TabIndex = 284
        Me.lblJvtR.Text = "JVT-R"
        Me.lblJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtS
        '
        Me.VtS.BackColor = System.Drawing.SystemColors.Control
        Me.VtS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtS.ForeColor = System.Drawing.Color.Black
        Me.VtS.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.VtS.Location = New System.Drawing.Point(110, 61)
        Me.VtS.Name = "VtS"
        Me.VtS.Size = New System.Drawing.Size(94, 18)
        Me.VtS.TabIndex = 274
        Me.VtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtS.valrevexDisableBackColor = False
        Me.VtS.valrevexDisableText = False
        Me.VtS.valrevexDpName = "JvtVt"
        Me.VtS.valrevexGrpIndex = 1
        '
        'LocCntS
        '
        Me.LocCntS.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntS.ForeColor = System.Drawing.Color.Black
        Me.LocCntS.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.LocCntS.Location = New System.Drawing.Point(165, 202)
        Me.LocCntS.Name = "LocCntS"
        Me.LocCntS.Size = New System.Drawing.Size(39, 18)
        Me.LocCntS.TabIndex = 265
        Me.LocCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntS.valrevexDisableBackColor = False
        Me.LocCntS.valrevexDisableText = False
        Me.LocCntS.valrevexDpName = "Bip2Count"
        Me.LocCntS.valrevexGrpIndex = 1
        '
        'LocBerS
        '
        Me.LocBerS.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerS.ForeColor = System.Drawing.Color.Black
        Me.LocBerS.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.LocBerS.Location = New System.Drawing.Point(110, 202)
        Me.LocBerS.Name = "LocBerS"
        Me.LocBerS.Size = New System.Drawing.Size(55, 18)
        Me.LocBerS.TabIndex = 264
        Me.LocBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerS.valrevexDisableBackColor = False
        Me.LocBerS.valrevexDisableText = False
        Me.LocBerS.valrevexDpName = "Bip2Ber"
        Me.LocBerS.valrevexGrpIndex = 1
        '
        'StatusS
        '
        Me.StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusS.ForeColor = System.Drawing.Color.Black
        Me.StatusS.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.StatusS.Location = New System.Drawing.Point(110, 25)
        Me.StatusS.Name = "StatusS"
        Me.StatusS.Size = New System.Drawing.Size(94, 18)
        Me.StatusS.TabIndex = 263
        Me.StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusS.valrevexDisableBackColor = False
        Me.StatusS.valrevexDisableText = False
        Me.StatusS.valrevexDpName = "JvtStatus"
        Me.StatusS.valrevexGrpIndex = 1
        '
        'OutputS
        '
        Me.OutputS.BackColor = System.Drawing.SystemColors.Control
        Me.OutputS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputS.ForeColor = System.Drawing.Color.Black
        Me.OutputS.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.OutputS.Location = New System.Drawing.Point(110, 43)
        Me.OutputS.Name = "OutputS"
        Me.OutputS.Size = New System.Drawing.Size(94, 18)
        Me.OutputS.TabIndex = 262
        Me.OutputS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputS.valrevexDisableBackColor = False
        Me.OutputS.valrevexDisableText = False
        Me.OutputS.valrevexDpName = "JvtOnline"
        Me.OutputS.valrevexGrpIndex = 1
        '
        'RcvS
        '
        Me.RcvS.BackColor = System.Drawing.SystemColors.Control
        Me.RcvS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvS.ForeColor = System.Drawing.Color.Black
        Me.RcvS.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.RcvS.Location = New System.Drawing.Point(110, 184)
        Me.RcvS.Name = "RcvS"
        Me.RcvS.Size = New System.Drawing.Size(94, 18)
        Me.RcvS.TabIndex = 260
        Me.RcvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvS.valrevexDisableBackColor = False
        Me.RcvS.valrevexDisableText = False
        Me.RcvS.valrevexDpName = "JvtRcvByteS"
        Me.RcvS.valrevexGrpIndex = 1
        '
        'PriorityS
        '
        Me.PriorityS.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityS.ForeColor = System.Drawing.Color.Black
        Me.PriorityS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PriorityS.ItemHeight = 13
        Me.PriorityS.Location = New System.Drawing.Point(110, 100)
        Me.PriorityS.MaxDropDownItems = 15
        Me.PriorityS.Name = "PriorityS"
        Me.PriorityS.Size = New System.Drawing.Size(94, 21)
        Me.PriorityS.TabIndex = 257
        Me.PriorityS.valrevexDisableText = False
        Me.PriorityS.valrevexDpAdditionalValue = ""
        Me.PriorityS.valrevexDpMax = 0
        Me.PriorityS.valrevexDpMin = 0
        Me.PriorityS.valrevexDpName = "JvtPriority"
        Me.PriorityS.valrevexGrpIndex = 1
        '
        'lblJvtS
        '
        Me.lblJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtS.Location = New System.Drawing.Point(110, 11)
        Me.lblJvtS.Name = "lblJvtS"
        Me.lblJvtS.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtS.TabIndex = 249
        Me.lblJvtS.Text = "JVT-S"
        Me.lblJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SoyS
        '
        Me.SoyS.BackColor = System.Drawing.SystemColors.Window
        Me.SoyS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyS.ForeColor = System.Drawing.Color.Black
        Me.SoyS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.SoyS.ItemHeight = 13
        Me.SoyS.Location = New System.Drawing.Point(110, 121)
        Me.SoyS.MaxDropDownItems = 15
        Me.SoyS.Name = "SoyS"
        Me.SoyS.Size = New System.Drawing.Size(94, 21)
        Me.SoyS.TabIndex = 339
        Me.SoyS.valrevexDisableText = False
        Me.SoyS.valrevexDpAdditionalValue = ""
        Me.SoyS.valrevexDpMax = 0
        Me.SoyS.valrevexDpMin = 0
        Me.SoyS.valrevexDpName = "JvtSOY"
        Me.SoyS.valrevexGrpIndex = 1
        '
        'SoyR
        '
        Me.SoyR.BackColor = System.Drawing.SystemColors.Window
        Me.SoyR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyR.ForeColor = System.Drawing.Color.Black
        Me.SoyR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.SoyR.ItemHeight = 13
        Me.SoyR.Location = New System.Drawing.Point(231, 121)
        Me.SoyR.MaxDropDownItems = 15
        Me.SoyR.Name = "SoyR"
        Me.SoyR.Size = New System.Drawing.Size(94, 21)
        Me.SoyR.TabIndex = 340
        Me.SoyR.valrevexDisableText = False
        Me.SoyR.valrevexDpAdditionalValue = ""
        Me.SoyR.valrevexDpArrayIndex = 1
        Me.SoyR.valrevexDpMax = 0
        Me.SoyR.valrevexDpMin = 0
        Me.SoyR.valrevexDpName = "JvtSOY"
        Me.SoyR.valrevexGrpIndex = 1
        '
        'SoyQ
        '
        Me.SoyQ.BackColor = System.Drawing.SystemColors.Window
        Me.SoyQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyQ.ForeColor = System.Drawing.Color.Black
        Me.SoyQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.SoyQ.ItemHeight = 13
        Me.SoyQ.Location = New System.Drawing.Point(352, 121)
        Me.SoyQ.MaxDropDownItems = 15
        Me.SoyQ.Name = "SoyQ"
        Me.SoyQ.Size = New System.Drawing.Size(94, 21)
        Me.SoyQ.TabIndex = 341
        Me.SoyQ.valrevexDisableText = False
        Me.SoyQ.valrevexDpAdditionalValue = ""
        Me.SoyQ.valrevexDpArrayIndex = 2
        Me.SoyQ.valrevexDpMax = 0
        Me.SoyQ.valrevexDpMin = 0
        Me.SoyQ.valrevexDpName = "JvtSOY"
        Me.SoyQ.valrevexGrpIndex = 1
        '
        'ForceQ
        '
        Me.ForceQ.BackColor = System.Drawing.SystemColors.Window
        Me.ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceQ.ForeColor = System.Drawing.Color.Black
        Me.ForceQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.ForceQ.ItemHeight = 13
        Me.ForceQ.Location = New System.Drawing.Point(352, 142)
        Me.ForceQ.MaxDropDownItems = 15
        Me.ForceQ.Name = "ForceQ"
        Me.ForceQ.Size = New System.Drawing.Size(94, 21)
        Me.ForceQ.TabIndex = 330
        Me.ForceQ.valrevexDisableText = False
        Me.ForceQ.valrevexDpAdditionalValue = ""
        Me.ForceQ.valrevexDpArrayIndex = 2
        Me.ForceQ.valrevexDpMax = 0
        Me.ForceQ.valrevexDpMin = 0
        Me.ForceQ.valrevexDpName = "JvtForce"
        Me.ForceQ.valrevexGrpIndex = 1
        '
        'ForceR
        '
        Me.ForceR.BackColor = System.Drawing.SystemColors.Window
        Me.ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceR.ForeColor = System.Drawing.Color.Black
        Me.ForceR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.ForceR.ItemHeight = 13
        Me.ForceR.Location = New System.Drawing.Point(231, 142)
        Me.ForceR.MaxDropDownItems = 15
        Me.ForceR.Name = "ForceR"
        Me.ForceR.Size = New System.Drawing.Size(94, 21)
        Me.ForceR.TabIndex = 329
        Me.ForceR.valrevexDisableText = False
        Me.ForceR.valrevexDpAdditionalValue = ""
        Me.ForceR.valrevexDpArrayIndex = 1
        Me.ForceR.valrevexDpMax = 0
        Me.ForceR.valrevexDpMin = 0
        Me.ForceR.valrevexDpName = "JvtForce"
        Me.ForceR.valrevexGrpIndex = 1
        '
        'ForceS
        '
        Me.ForceS.BackColor = System.Drawing.SystemColors.Window
        Me.ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceS.ForeColor = System.Drawing.Color.Black
        Me.ForceS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.ForceS.ItemHeight = 13
        Me.ForceS.Location = New System.Drawing.Point(110, 142)
        Me.ForceS.MaxDropDownItems = 15
        Me.ForceS.Name = "ForceS"
        Me.ForceS.Size = New System.Drawing.Size(94, 21)
        Me.ForceS.TabIndex = 327
        Me.ForceS.valrevexDisableText = False
        Me.ForceS.valrevexDpAdditionalValue = ""
        Me.ForceS.valrevexDpMax = 0
        Me.ForceS.valrevexDpMin = 0
        Me.ForceS.valrevexDpName = "JvtForce"
        Me.ForceS.valrevexGrpIndex = 1
        '
        'XmtQ
        '
        Me.XmtQ.BackColor = System.Drawing.SystemColors.Window
        Me.XmtQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtQ.ForeColor = System.Drawing.Color.Black
        Me.XmtQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.XmtQ.ItemHeight = 13
        Me.XmtQ.Location = New System.Drawing.Point(352, 163)
        Me.XmtQ.MaxDropDownItems = 20
        Me.XmtQ.Name = "XmtQ"
        Me.XmtQ.Size = New System.Drawing.Size(94, 21)
        Me.XmtQ.TabIndex = 522
        Me.XmtQ.valrevexDisableText = False
        Me.XmtQ.valrevexDpAdditionalValue = Nothing
        Me.XmtQ.valrevexDpArrayIndex = 2
        Me.XmtQ.valrevexDpMax = 0
        Me.XmtQ.valrevexDpMin = 0
        Me.XmtQ.valrevexDpName = "JvtXmtByte"
        Me.XmtQ.valrevexGrpIndex = 1
        '
        'XmtR
        '
        Me.XmtR.BackColor = System.Drawing.SystemColors.Window
        Me.XmtR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtR.ForeColor = System.Drawing.Color.Black
        Me.XmtR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.XmtR.ItemHeight = 13
        Me.XmtR.Location = New System.Drawing.Point(231, 163)
        Me.XmtR.MaxDropDownItems = 20
        Me.XmtR.Name = "XmtR"
        Me.XmtR.Size = New System.Drawing.Size(94, 21)
        Me.XmtR.TabIndex = 521
        Me.XmtR.valrevexDisableText = False
        Me.XmtR.valrevexDpAdditionalValue = Nothing
        Me.XmtR.valrevexDpArrayIndex = 1
        Me.XmtR.valrevexDpMax = 0
        Me.XmtR.valrevexDpMin = 0
        Me.XmtR.valrevexDpName = "JvtXmtByte"
        Me.XmtR.valrevexGrpIndex = 1
        '
        'XmtS
        '
        Me.XmtS.BackColor = System.Drawing.SystemColors.Window
        Me.XmtS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtS.ForeColor = System.Drawing.Color.Black
        Me.XmtS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.XmtS.ItemHeight = 13
        Me.XmtS.Location = New System.Drawing.Point(110, 163)
        Me.XmtS.MaxDropDownItems = 20
        Me.XmtS.Name = "XmtS"
        Me.XmtS.Size = New System.Drawing.Size(94, 21)
        Me.XmtS.TabIndex = 520
        Me.XmtS.valrevexDisableText = False
        Me.XmtS.valrevexDpAdditionalValue = Nothing
        Me.XmtS.valrevexDpMax = 0
        Me.XmtS.valrevexDpMin = 0
        Me.XmtS.valrevexDpName = "JvtXmtByte"
        Me.XmtS.valrevexGrpIndex = 1
        '
        'ThreshS
        '
        Me.ThreshS.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshS.ForeColor = System.Drawing.Color.Black
        Me.ThreshS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.ThreshS.ItemHeight = 13
        Me.ThreshS.Location = New System.Drawing.Point(110, 220)
        Me.ThreshS.MaxDropDownItems = 15
        Me.ThreshS.Name = "ThreshS"
        Me.ThreshS.Size = New System.Drawing.Size(94, 21)
        Me.ThreshS.TabIndex = 266
        Me.ThreshS.valrevexDisableText = False
        Me.ThreshS.valrevexDpAdditionalValue = "-"
        Me.ThreshS.valrevexDpMax = 0
        Me.ThreshS.valrevexDpMin = 0
        Me.ThreshS.valrevexDpName = "Bip2Threshold"
        Me.ThreshS.valrevexGrpIndex = 1
        '
        'lblFarBer
        '
        Me.lblFarBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBer.Location = New System.Drawing.Point(6, 241)
        Me.lblFarBer.Name = "lblFarBer"
        Me.lblFarBer.Size = New System.Drawing.Size(114, 18)
        Me.lblFarBer.TabIndex = 523
        Me.lblFarBer.Text = "Far BER/Count"
        Me.lblFarBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarBer.valrevexDpName = "Bip2Feber"
        Me.lblFarBer.valrevexGrpIndex = 1
        '
        'lblRTest
        '
        Me.lblRTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTest.Location = New System.Drawing.Point(6, 184)
        Me.lblRTest.Name = "lblRTest"
        Me.lblRTest.Size = New System.Drawing.Size(114, 18)
        Me.lblRTest.TabIndex = 342
        Me.lblRTest.Text = "Rcv Test Byte"
        Me.lblRTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRTest.valrevexDpName = "JvtRcvTest"
        Me.lblRTest.valrevexGrpIndex = 1
        '
        'lblSoy
        '
        Me.lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoy.Location = New System.Drawing.Point(6, 121)
        Me.lblSoy.Name = "lblSoy"
        Me.lblSoy.Size = New System.Drawing.Size(114, 21)
        Me.lblSoy.TabIndex = 338
        Me.lblSoy.Text = "Switch on RDI"
        Me.lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoy.valrevexDpName = "JvtSOY"
        Me.lblSoy.valrevexGrpIndex = 1
        '
        'lblJvtVt
        '
        Me.lblJvtVt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtVt.Location = New System.Drawing.Point(6, 61)
        Me.lblJvtVt.Name = "lblJvtVt"
        Me.lblJvtVt.Size = New System.Drawing.Size(114, 18)
        Me.lblJvtVt.TabIndex = 337
        Me.lblJvtVt.Text = "VT#"
        Me.lblJvtVt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJvtVt.valrevexDpName = "JvtVt"
        Me.lblJvtVt.valrevexGrpIndex = 1
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(6, 142)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(114, 21)
        Me.lblForce.TabIndex = 331
        Me.lblForce.Text = "Force Off-line"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce.valrevexDpName = "JvtForce"
        Me.lblForce.valrevexGrpIndex = 1
        '
        'lblVt
        '
        Me.lblVt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVt.Location = New System.Drawing.Point(6, 79)
        Me.lblVt.Name = "lblVt"
        Me.lblVt.Size = New System.Drawing.Size(114, 21)
        Me.lblVt.TabIndex = 273
        Me.lblVt.Text = "JIFport Slot"
        Me.lblVt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVt.valrevexDpName = "JvtSlot"
        Me.lblVt.valrevexGrpIndex = 1
        '
        'lblThreshold
        '
        Me.lblThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThreshold.Location = New System.Drawing.Point(6, 220)
        Me.lblThreshold.Name = "lblThreshold"
        Me.lblThreshold.Size = New System.Drawing.Size(114, 21)
        Me.lblThreshold.TabIndex = 254
        Me.lblThreshold.Text = "BER Alarm @"
        Me.lblThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThreshold.valrevexDpName = "Bip2Threshold"
        Me.lblThreshold.valrevexGrpIndex = 1
        '
        'lblLocBer
        '
        Me.lblLocBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocBer.Location = New System.Drawing.Point(6, 202)
        Me.lblLocBer.Name = "lblLocBer"
        Me.lblLocBer.Size = New System.Drawing.Size(114, 18)
        Me.lblLocBer.TabIndex = 253
        Me.lblLocBer.Text = "BER/CV Count"
        Me.lblLocBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocBer.valrevexDpName = "Bip2Ber"
        Me.lblLocBer.valrevexGrpIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 25)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(114, 18)
        Me.lblStatus.TabIndex = 252
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.valrevexDpName = "JvtStatus"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        'lblOutput
        '
        Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(6, 43)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(114, 18)
        Me.lblOutput.TabIndex = 251
        Me.lblOutput.Text = "Output"
        Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutput.valrevexDpName = "JvtOnline"
        Me.lblOutput.valrevexGrpIndex = 1
        '
        'lblXTest
        '
        Me.lblXTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTest.Location = New System.Drawing.Point(6, 163)
        Me.lblXTest.Name = "lblXTest"
        Me.lblXTest.Size = New System.Drawing.Size(114, 21)
        Me.lblXTest.TabIndex = 250
        Me.lblXTest.Text = "Xmt Test Byte"
        Me.lblXTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXTest.valrevexDpName = "JvtXmtTest"
        Me.lblXTest.valrevexGrpIndex = 1
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(6, 100)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(114, 21)
        Me.lblPriority.TabIndex = 248
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPriority.valrevexDpName = "JvtPriority"
        Me.lblPriority.valrevexGrpIndex = 1
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbJvtSel)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show VT"
        Me.TabJvtData.ToolTipText = "JVT Traffic Data"
        '
        'grbJvtSel
        '
        Me.grbJvtSel.Controls.Add(Me.JvtQ)
        Me.grbJvtSel.Controls.Add(Me.JvtR)
        Me.grbJvtSel.Controls.Add(Me.JvtS)
        Me.grbJvtSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtSel.Location = New System.Drawing.Point(50, 30)
        Me.grbJvtSel.Name = "grbJvtSel"
        Me.grbJvtSel.Size = New System.Drawing.Size(390, 44)
        Me.grbJvtSel.TabIndex = 74
        Me.grbJvtSel.TabStop = False
        Me.grbJvtSel.Text = "JVT"
        '
        'JvtQ
        '
        Me.JvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtQ.Location = New System.Drawing.Point(266, 14)
        Me.JvtQ.Name = "JvtQ"
        Me.JvtQ.Size = New System.Drawing.Size(52, 22)
        Me.JvtQ.TabIndex = 2
        Me.JvtQ.Text = "JVT-Q"
        '
        'JvtR
        '
        Me.JvtR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtR.Location = New System.Drawing.Point(169, 14)
        Me.JvtR.Name = "JvtR"
        Me.JvtR.Size = New System.Drawing.Size(52, 22)
        Me.JvtR.TabIndex = 1
        Me.JvtR.Text = "JVT-R"
        '
        'JvtS
        '
        Me.JvtS.Checked = True
        Me.JvtS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtS.Location = New System.Drawing.Point(72, 14)
        Me.JvtS.Name = "JvtS"
        Me.JvtS.Size = New System.Drawing.Size(52, 22)
        Me.JvtS.TabIndex = 0
        Me.JvtS.TabStop = True
        Me.JvtS.Text = "JVT-S"
        '
        'pnlLegend
        '
        Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLegend.Controls.Add(Me.lblV5)
        Me.pnlLegend.Controls.Add(Me.lblV2)
        Me.pnlLegend.Controls.Add(Me.lblV1)
        Me.pnlLegend.Location = New System.Drawing.Point(50, 316)
        Me.pnlLegend.Name = "pnlLegend"
        Me.pnlLegend.Size = New System.Drawing.Size(390, 22)
        Me.pnlLegend.TabIndex = 76
        '
        'lblV5
        '
        Me.lblV5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV5.ForeColor = System.Drawing.Color.Blue
        Me.lblV5.Location = New System.Drawing.Point(240, 2)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(124, 16)
        Me.lblV5.TabIndex = 271
        Me.lblV5.Text = "V5 = Start of VT-SPE"
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV2
        '
        Me.lblV2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV2.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblV2.Location = New System.Drawing.Point(102, 2)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(114, 16)
        Me.lblV2.TabIndex = 270
        Me.lblV2.Text = "V2 = Pointer to V5"
        Me.lblV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV1
        '
        Me.lblV1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV1.ForeColor = System.Drawing.Color.Red
        Me.lblV1.Location = New System.Drawing.Point(24, 2)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(54, 16)
        Me.lblV1.TabIndex = 269
        Me.lblV1.Text = "V1 = 6C"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbJvtData
        '
        Me.grbJvtData.Controls.Add(Me.jvtDataTable)
        Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
        Me.grbJvtData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtData.Location = New System.Drawing.Point(50, 79)
        Me.grbJvtData.Name = "grbJvtData"
        Me.grbJvtData.Size = New System.Drawing.Size(390, 232)
        Me.grbJvtData.TabIndex = 75
        Me.grbJvtData.TabStop = False
        Me.grbJvtData.Text = "VT Superframe"
        '
        'jvtDataTable
        '
        Me.jvtDataTable.Location = New System.Drawing.Point(8, 12)
        Me.jvtDataTable.Name = "jvtDataTable"
        Me.jvtDataTable.Size = New System.Drawing.Size(366, 212)
        Me.jvtDataTable.TabIndex = 0
        Me.jvtDataTable.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtDataTable.valrevexDpName = "JvtDataTable"
        Me.jvtDataTable.valrevexDpV5Location = "JvtV5Loc"
        Me.jvtDataTable.valrevexJifMode = valrevexJvtData.JifModes.TIE
        Me.jvtDataTable.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.jvtDataTable.valrevexV1Color = System.Drawing.Color.Red
        Me.jvtDataTable.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.jvtDataTable.valrevexV5Color = System.Drawing.Color.Blue
        '
        'lblNoAssigned
        '
        Me.lblNoAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssigned.Location = New System.Drawing.Point(95, 110)
        Me.lblNoAssigned.Name = "lblNoAssigned"
        Me.lblNoAssigned.Size = New System.Drawing.Size(200, 13)
        Me.lblNoAssigned.TabIndex = 479
        Me.lblNoAssigned.Text = "There are no Slots assigned"
        Me.lblNoAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoAssigned.Visible = False
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.UnitTemperature.Location = New System.Drawing.Point(128, 108)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(88, 22)
        Me.UnitTemperature.TabIndex = 33
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 108)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(121, 22)
        Me.lblUnitTemperature.TabIndex = 6
        Me.lblUnitTemperature.Text = "Unit Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'JIFTIE
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "JIFTIE"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMon.ResumeLayout(False)
        Me.grbJvtS.ResumeLayout(False)
        Me.TabJvtData.ResumeLayout(False)
        Me.grbJvtSel.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabJvtStatus As System.Windows.Forms.TabPage
    Friend WithEvents lblPriority As valrevexHeader
    Friend WithEvents lblJvtS As System.Windows.Forms.Label
    Friend WithEvents lblOutput As valrevexHeader
    Friend WithEvents lblStatus As valrevexHeader
    Friend WithEvents lblLocBer As valrevexHeader
    Friend WithEvents lblThreshold As valrevexHeader
    Friend WithEvents PriorityS As valrevexComboBox
    Friend WithEvents OutputS As valrevexLabel
    Friend WithEvents StatusS As valrevexLabel
    Friend WithEvents LocBerS As valrevexLabel
    Friend WithEvents LocCntS As valrevexLabel
    Friend WithEvents ThreshS As valrevexComboBox
    Friend WithEvents grbJvtS As System.Windows.Forms.GroupBox
    Friend WithEvents lblVt As valrevexHeader
    Friend WithEvents VtS As valrevexLabel
    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents grbJvtSel As System.Windows.Forms.GroupBox
    Friend WithEvents JvtS As System.Windows.Forms.RadioButton
    Friend WithEvents JvtR As System.Windows.Forms.RadioButton
    Friend WithEvents JvtQ As System.Windows.Forms.RadioButton
    Friend WithEvents grbJvtData As System.Windows.Forms.GroupBox
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents VtR As valrevexLabel
    Friend WithEvents ThreshR As valrevexComboBox
    Friend WithEvents LocCntR As valrevexLabel
    Friend WithEvents LocBerR As valrevexLabel
    Friend WithEvents StatusR As valrevexLabel
    Friend WithEvents OutputR As valrevexLabel
    Friend WithEvents PriorityR As valrevexComboBox
    Friend WithEvents lblJvtR As System.Windows.Forms.Label
    Friend WithEvents VtQ As valrevexLabel
    Friend WithEvents ThreshQ As valrevexComboBox
    Friend WithEvents LocCntQ As valrevexLabel
    Friend WithEvents LocBerQ As valrevexLabel
    Friend WithEvents StatusQ As valrevexLabel
    Friend WithEvents OutputQ As valrevexLabel
    Friend WithEvents PriorityQ As valrevexComboBox
    Friend WithEvents lblJvtQ As System.Windows.Forms.Label
    Friend WithEvents ForceS As valrevexComboBox
    Friend WithEvents ForceR As valrevexComboBox
    Friend WithEvents ForceQ As valrevexComboBox
    Friend WithEvents lblForce As valrevexHeader
    Friend WithEvents lblJvtVt As valrevexHeader
    Friend WithEvents SoyS As valrevexComboBox
    Friend WithEvents SoyR As valrevexComboBox
    Friend WithEvents SoyQ As valrevexComboBox
    Friend WithEvents lblSoy As valrevexHeader
    Friend WithEvents lblXTest As valrevexHeader
    Friend WithEvents lblRTest As valrevexHeader
    Friend WithEvents XmtS As valrevexComboBox
    Friend WithEvents XmtR As valrevexComboBox
    Friend WithEvents XmtQ As valrevexComboBox
    Friend WithEvents FarCntQ As valrevexLabel
    Friend WithEvents FarBerQ As valrevexLabel
    Friend WithEvents FarCntR As valrevexLabel
    Friend WithEvents FarBerR As valrevexLabel
    Friend WithEvents FarCntS As valrevexLabel
    Friend WithEvents FarBerS As valrevexLabel
    Friend WithEvents lblFarBer As valrevexHeader
    Friend WithEvents lblTemperature As valrevexHeader
    Friend WithEvents Temperature As valrevexLabel
    Friend WithEvents RcvQ As valrevexLabel
    Friend WithEvents RcvR As valrevexLabel
    Friend WithEvents RcvS As valrevexLabel
    Friend WithEvents grbMon As System.Windows.Forms.GroupBox
    Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents rstBerAll As valrevexCheckBox
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents lblNoAssigned As System.Windows.Forms.Label
    Friend WithEvents SlotS As valrevexComboBox
    Friend WithEvents SlotR As valrevexComboBox
    Friend WithEvents SlotQ As valrevexComboBox
    Friend WithEvents jvtDataTable As valrevexJvtData
End Class
