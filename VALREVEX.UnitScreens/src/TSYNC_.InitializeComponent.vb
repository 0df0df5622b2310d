Partial Class TSYNC_
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabMain = New System.Windows.Forms.TabPage()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.Shelf = New ValrevexControls.valrevexSpinBoxInt()
        Me.Slot = New ValrevexControls.valrevexSpinBoxInt()
        Me.Rack = New ValrevexControls.valrevexSpinBoxInt()
        Me.lblSlot = New ValrevexControls.valrevexHeader()
        Me.lblShelf = New ValrevexControls.valrevexHeader()
        Me.lblRack = New ValrevexControls.valrevexHeader()
        Me.grbStatusServiceUnit = New System.Windows.Forms.GroupBox()
        Me.ForceSSMB = New ValrevexControls.valrevexComboBox()
        Me.ForceSSMA = New ValrevexControls.valrevexComboBox()
        Me.PriorityB = New ValrevexControls.valrevexComboBox()
        Me.PriorityA = New ValrevexControls.valrevexComboBox()
        Me.TypeLineRight = New ValrevexControls.valrevexComboBox()
        Me.TypeLineLeft = New ValrevexControls.valrevexComboBox()
        Me.TypeB = New ValrevexControls.valrevexComboBox()
        Me.TypeA = New ValrevexControls.valrevexComboBox()
        Me.StatusA = New ValrevexControls.valrevexLabel()
        Me.StatusB = New ValrevexControls.valrevexLabel()
        Me.StatusLineR = New ValrevexControls.valrevexLabel()
        Me.StatusLineL = New ValrevexControls.valrevexLabel()
        Me.lblForceSSM = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblSSM = New System.Windows.Forms.Label()
        Me.lblPriority = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblInput = New System.Windows.Forms.Label()
        Me.SSMA = New ValrevexControls.valrevexLabel()
        Me.lblTypeA = New ValrevexControls.valrevexHeader()
        Me.SSMB = New ValrevexControls.valrevexLabel()
        Me.lblTypeB = New ValrevexControls.valrevexHeader()
        Me.SSMLineR = New ValrevexControls.valrevexLabel()
        Me.SSMLineL = New ValrevexControls.valrevexLabel()
        Me.lblTypeLineRight = New ValrevexControls.valrevexHeader()
        Me.lblTypeLineLeft = New ValrevexControls.valrevexHeader()
        Me.grbStatusNode = New System.Windows.Forms.GroupBox()
        Me.lblSSMEnabled = New ValrevexControls.valrevexHeader()
        Me.ShelfClockStatus = New ValrevexControls.valrevexLabel()
        Me.lblShelfClockStatus = New ValrevexControls.valrevexHeader()
        Me.SSMEnabled = New ValrevexControls.valrevexCheckBox()
        Me.ShelfForceSource = New ValrevexControls.valrevexComboBox()
        Me.SSMtoR = New ValrevexControls.valrevexLabel()
        Me.lblSSMtoR = New ValrevexControls.valrevexHeader()
        Me.SSMtoL = New ValrevexControls.valrevexLabel()
        Me.lblSSMtoL = New ValrevexControls.valrevexHeader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShelfFreqOffset = New ValrevexControls.valrevexLabel()
        Me.ShelfClockSource = New ValrevexControls.valrevexLabel()
        Me.lblShelfClockSource = New ValrevexControls.valrevexHeader()
        Me.lblShelfFreqOffset = New ValrevexControls.valrevexHeader()
        Me.lblShelfForceSource = New ValrevexControls.valrevexHeader()
        Me.NonRevertEnabled = New ValrevexControls.valrevexCheckBox()
        Me.grbStatusNMS = New System.Windows.Forms.GroupBox()
        Me.UnitTemperature = New ValrevexControls.valrevexLabel()
        Me.Paddleboard = New ValrevexControls.valrevexLabel()
        Me.UnitStatus = New ValrevexControls.valrevexLabel()
        Me.lblUnitTemperature = New ValrevexControls.valrevexHeader()
        Me.lblPaddleboard = New ValrevexControls.valrevexHeader()
        Me.lblUnitStatus = New ValrevexControls.valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OperationMode = New ValrevexControls.valrevexComboBox()
        Me.lblOperationMode = New ValrevexControls.valrevexHeader()
        Me.TabSyncOutputs = New System.Windows.Forms.TabPage()
        Me.grbOutputClockSupply = New System.Windows.Forms.GroupBox()
        Me.TypeBIn = New ValrevexControls.valrevexLabel()
        Me.FormatB = New ValrevexControls.valrevexLabel()
        Me.FormatA = New ValrevexControls.valrevexLabel()
        Me.T4SSMPortB = New ValrevexControls.valrevexLabel()
        Me.T4SSMPortA = New ValrevexControls.valrevexLabel()
        Me.T4ForceSSMPortA = New ValrevexControls.valrevexComboBox()
        Me.T4ForceSSMPortB = New ValrevexControls.valrevexComboBox()
        Me.T4PayloadPortA = New ValrevexControls.valrevexComboBox()
        Me.T4PayloadPortB = New ValrevexControls.valrevexComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T4Source = New ValrevexControls.valrevexComboBox()
        Me.T4TypePortA = New ValrevexControls.valrevexComboBox()
        Me.T4TypePortB = New ValrevexControls.valrevexComboBox()
        Me.lblT4TypePortB = New ValrevexControls.valrevexHeader()
        Me.lblT4TypePortA = New ValrevexControls.valrevexHeader()
        Me.lblT4Source = New ValrevexControls.valrevexHeader()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.grbSetupNode = New System.Windows.Forms.GroupBox()
        Me.CoutEnabled = New ValrevexControls.valrevexComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TieSSM = New ValrevexControls.valrevexLabel()
        Me.TieForceSSM = New ValrevexControls.valrevexComboBox()
        Me.lblTieForceSSM = New ValrevexControls.valrevexHeader()
        Me.lblTieSSM = New ValrevexControls.valrevexHeader()
        Me.ValrevexHeader1 = New ValrevexControls.valrevexHeader()
        Me.ValrevexHeader2 = New ValrevexControls.valrevexHeader()
        Me.TabE1Interface = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PortAOutType = New ValrevexControls.valrevexLabel()
        Me.PortBOutType = New ValrevexControls.valrevexLabel()
        Me.PortAType = New ValrevexControls.valrevexLabel()
        Me.PortBType = New ValrevexControls.valrevexLabel()
        Me.T4TypePortAhidden = New ValrevexControls.valrevexLabel()
        Me.T4TypePortBhidden = New ValrevexControls.valrevexLabel()
        Me.ClearCounters = New ValrevexControls.valrevexCheckBox()
        Me.StatusPortA = New ValrevexControls.valrevexLabel()
        Me.StatusPortB = New ValrevexControls.valrevexLabel()
        Me.CViolationsPortB = New ValrevexControls.valrevexLabel()
        Me.CViolationsPortA = New ValrevexControls.valrevexLabel()
        Me.SaBitPortB = New ValrevexControls.valrevexComboBox()
        Me.FrameFormatPortB = New ValrevexControls.valrevexComboBox()
        Me.LineCodePortB = New ValrevexControls.valrevexComboBox()
        Me.SaBitPortA = New ValrevexControls.valrevexComboBox()
        Me.FrameFormatPortA = New ValrevexControls.valrevexComboBox()
        Me.LineCodePortA = New ValrevexControls.valrevexComboBox()
        Me.FASErrorsPortB = New ValrevexControls.valrevexLabel()
        Me.BPViolationsPortB = New ValrevexControls.valrevexLabel()
        Me.SSMinPortB = New ValrevexControls.valrevexLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.FASErrorsPortA = New ValrevexControls.valrevexLabel()
        Me.BPViolationsPortA = New ValrevexControls.valrevexLabel()
        Me.SSMinPortA = New ValrevexControls.valrevexLabel()
        Me.lblSaBitPort = New ValrevexControls.valrevexHeader()
        Me.lblLineCodePort = New ValrevexControls.valrevexHeader()
        Me.lblFrameFormatPort = New ValrevexControls.valrevexHeader()
        Me.lblFASErrorsPort = New ValrevexControls.valrevexHeader()
        Me.lblBPViolationsPort = New ValrevexControls.valrevexHeader()
        Me.lblCViolationsPort = New ValrevexControls.valrevexHeader()
        Me.lblSSMinPort = New ValrevexControls.valrevexHeader()
        Me.lblStatusPort = New ValrevexControls.valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.TabMain.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbStatusServiceUnit.SuspendLayout()
        Me.grbStatusNode.SuspendLayout()
        Me.grbStatusNMS.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabSyncOutputs.SuspendLayout()
        Me.grbOutputClockSupply.SuspendLayout()
        Me.grbSetupNode.SuspendLayout()
        Me.TabE1Interface.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "External Sync Unit (86480-31)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 396)
        Me.lblHelp.Size = New System.Drawing.Size(500, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabMain)
        Me.MainTabControl.Controls.Add(Me.TabSyncOutputs)
        Me.MainTabControl.Controls.Add(Me.TabE1Interface)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(501, 370)
        Me.MainTabControl.TabIndex = 16
        '
        'TabMain
        '
        Me.TabMain.Controls.Add(Me.grbLocation)
        Me.TabMain.Controls.Add(Me.grbStatusServiceUnit)
        Me.TabMain.Controls.Add(Me.grbStatusNode)
        Me.TabMain.Controls.Add(Me.grbStatusNMS)
        Me.TabMain.Controls.Add(Me.GroupBox1)
        Me.TabMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabMain.Location = New System.Drawing.Point(4, 23)
        Me.TabMain.Name = "TabMain"
        Me.TabMain.Size = New System.Drawing.Size(493, 343)
        Me.TabMain.TabIndex = 0
        Me.TabMain.Text = "Main"
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Slot)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Controls.Add(Me.lblSlot)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLocation.Location = New System.Drawing.Point(8, 296)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(248, 43)
        Me.grbLocation.TabIndex = 561
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(124, 16)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 391
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(202, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 390
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(40, 16)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 389
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(173, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(36, 21)
        Me.lblSlot.TabIndex = 388
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(90, 16)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(36, 21)
        Me.lblShelf.TabIndex = 387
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
        Me.lblRack.Size = New System.Drawing.Size(36, 21)
        Me.lblRack.TabIndex = 386
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbStatusServiceUnit
        '
        Me.grbStatusServiceUnit.Controls.Add(Me.ForceSSMB)
        Me.grbStatusServiceUnit.Controls.Add(Me.ForceSSMA)
        Me.grbStatusServiceUnit.Controls.Add(Me.PriorityB)
        Me.grbStatusServiceUnit.Controls.Add(Me.PriorityA)
        Me.grbStatusServiceUnit.Controls.Add(Me.TypeLineRight)
        Me.grbStatusServiceUnit.Controls.Add(Me.TypeLineLeft)
        Me.grbStatusServiceUnit.Controls.Add(Me.TypeB)
        Me.grbStatusServiceUnit.Controls.Add(Me.TypeA)
        Me.grbStatusServiceUnit.Controls.Add(Me.StatusA)
        Me.grbStatusServiceUnit.Controls.Add(Me.StatusB)
        Me.grbStatusServiceUnit.Controls.Add(Me.StatusLineR)
        Me.grbStatusServiceUnit.Controls.Add(Me.StatusLineL)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblForceSSM)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblStatus)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblSSM)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblPriority)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblType)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblInput)
        Me.grbStatusServiceUnit.Controls.Add(Me.SSMA)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblTypeA)
        Me.grbStatusServiceUnit.Controls.Add(Me.SSMB)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblTypeB)
        Me.grbStatusServiceUnit.Controls.Add(Me.SSMLineR)
        Me.grbStatusServiceUnit.Controls.Add(Me.SSMLineL)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblTypeLineRight)
        Me.grbStatusServiceUnit.Controls.Add(Me.lblTypeLineLeft)
        Me.grbStatusServiceUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusServiceUnit.Location = New System.Drawing.Point(8, 4)
        Me.grbStatusServiceUnit.Name = "grbStatusServiceUnit"
        Me.grbStatusServiceUnit.Size = New System.Drawing.Size(480, 124)
        Me.grbStatusServiceUnit.TabIndex = 9
        Me.grbStatusServiceUnit.TabStop = False
        Me.grbStatusServiceUnit.Text = " Clock Source Setup"
        '
        'ForceSSMB
        '
        Me.ForceSSMB.BackColor = System.Drawing.SystemColors.Window
        Me.ForceSSMB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceSSMB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceSSMB.ForeColor = System.Drawing.Color.Black
        Me.ForceSSMB.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceSSMB.ItemHeight = 13
        Me.ForceSSMB.Location = New System.Drawing.Point(288, 52)
        Me.ForceSSMB.MaxDropDownItems = 15
        Me.ForceSSMB.Name = "ForceSSMB"
        Me.ForceSSMB.Size = New System.Drawing.Size(86, 21)
        Me.ForceSSMB.TabIndex = 62
        Me.ForceSSMB.valrevexDisableText = False
        Me.ForceSSMB.valrevexDpAdditionalValue = Nothing
        Me.ForceSSMB.valrevexDpMax = 0
        Me.ForceSSMB.valrevexDpMin = 0
        Me.ForceSSMB.valrevexDpName = "ForceSSMB"
        Me.ForceSSMB.valrevexGrpIndex = 1
        '
        'ForceSSMA
        '
        Me.ForceSSMA.BackColor = System.Drawing.SystemColors.Window
        Me.ForceSSMA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceSSMA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceSSMA.ForeColor = System.Drawing.Color.Black
        Me.ForceSSMA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceSSMA.ItemHeight = 13
        Me.ForceSSMA.Location = New System.Drawing.Point(288, 30)
        Me.ForceSSMA.MaxDropDownItems = 15
        Me.ForceSSMA.Name = "ForceSSMA"
        Me.ForceSSMA.Size = New System.Drawing.Size(86, 21)
        Me.ForceSSMA.TabIndex = 61
        Me.ForceSSMA.valrevexDisableText = False
        Me.ForceSSMA.valrevexDpAdditionalValue = Nothing
        Me.ForceSSMA.valrevexDpMax = 0
        Me.ForceSSMA.valrevexDpMin = 0
        Me.ForceSSMA.valrevexDpName = "ForceSSMA"
        Me.ForceSSMA.valrevexGrpIndex = 1
        '
        'PriorityB
        '
        Me.PriorityB.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityB.ForeColor = System.Drawing.Color.Black
        Me.PriorityB.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PriorityB.ItemHeight = 13
        Me.PriorityB.Location = New System.Drawing.Point(160, 52)
        Me.PriorityB.MaxDropDownItems = 15
        Me.PriorityB.Name = "PriorityB"
        Me.PriorityB.Size = New System.Drawing.Size(44, 21)
        Me.PriorityB.TabIndex = 60
        Me.PriorityB.valrevexDisableText = False
        Me.PriorityB.valrevexDpAdditionalValue = Nothing
        Me.PriorityB.valrevexDpMax = 0
        Me.PriorityB.valrevexDpMin = 0
        Me.PriorityB.valrevexDpName = "PriorityB"
        Me.PriorityB.valrevexGrpIndex = 1
        '
        'PriorityA
        '
        Me.PriorityA.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityA.ForeColor = System.Drawing.Color.Black
        Me.PriorityA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PriorityA.ItemHeight = 13
        Me.PriorityA.Location = New System.Drawing.Point(160, 30)
        Me.PriorityA.MaxDropDownItems = 15
        Me.PriorityA.Name = "PriorityA"
        Me.PriorityA.Size = New System.Drawing.Size(44, 21)
        Me.PriorityA.TabIndex = 59
        Me.PriorityA.valrevexDisableText = False
        Me.PriorityA.valrevexDpAdditionalValue = Nothing
        Me.PriorityA.valrevexDpMax = 0
        Me.PriorityA.valrevexDpMin = 0
        Me.PriorityA.valrevexDpName = "PriorityA"
        Me.PriorityA.valrevexGrpIndex = 1
        '
        'TypeLineRight
        '
        Me.TypeLineRight.BackColor = System.Drawing.SystemColors.Window
        Me.TypeLineRight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TypeLineRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLineRight.ForeColor = System.Drawing.Color.Black
        Me.TypeLineRight.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TypeLineRight.ItemHeight = 13
        Me.TypeLineRight.Location = New System.Drawing.Point(48, 96)
        Me.TypeLineRight.MaxDropDownItems = 15
        Me.TypeLineRight.Name = "TypeLineRight"
        Me.TypeLineRight.Size = New System.Drawing.Size(110, 21)
        Me.TypeLineRight.TabIndex = 58
        Me.TypeLineRight.valrevexDisableText = False
        Me.TypeLineRight.valrevexDpAdditionalValue = Nothing
        Me.TypeLineRight.valrevexDpMax = 0
        Me.TypeLineRight.valrevexDpMin = 0
        Me.TypeLineRight.valrevexDpName = "TypeLineRight"
        Me.TypeLineRight.valrevexGrpIndex = 1
        '
        'TypeLineLeft
        '
        Me.TypeLineLeft.BackColor = System.Drawing.SystemColors.Window
        Me.TypeLineLeft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TypeLineLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLineLeft.ForeColor = System.Drawing.Color.Black
        Me.TypeLineLeft.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TypeLineLeft.ItemHeight = 13
        Me.TypeLineLeft.Location = New System.Drawing.Point(48, 74)
        Me.TypeLineLeft.MaxDropDownItems = 15
        Me.TypeLineLeft.Name = "TypeLineLeft"
        Me.TypeLineLeft.Size = New System.Drawing.Size(110, 21)
        Me.TypeLineLeft.TabIndex = 57
        Me.TypeLineLeft.valrevexDisableText = False
        Me.TypeLineLeft.valrevexDpAdditionalValue = Nothing
        Me.TypeLineLeft.valrevexDpMax = 0
        Me.TypeLineLeft.valrevexDpMin = 0
        Me.TypeLineLeft.valrevexDpName = "TypeLineLeft"
        Me.TypeLineLeft.valrevexGrpIndex = 1
        '
        'TypeB
        '
        Me.TypeB.BackColor = System.Drawing.SystemColors.Window
        Me.TypeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TypeB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeB.ForeColor = System.Drawing.Color.Black
        Me.TypeB.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TypeB.ItemHeight = 13
        Me.TypeB.Location = New System.Drawing.Point(48, 52)
        Me.TypeB.MaxDropDownItems = 15
        Me.TypeB.Name = "TypeB"
        Me.TypeB.Size = New System.Drawing.Size(110, 21)
        Me.TypeB.TabIndex = 56
        Me.TypeB.valrevexDisableText = False
        Me.TypeB.valrevexDpAdditionalValue = Nothing
        Me.TypeB.valrevexDpMax = 0
        Me.TypeB.valrevexDpMin = 0
        Me.TypeB.valrevexDpName = "TypeB"
        Me.TypeB.valrevexGrpIndex = 1
        '
        'TypeA
        '
        Me.TypeA.BackColor = System.Drawing.SystemColors.Window
        Me.TypeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TypeA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeA.ForeColor = System.Drawing.Color.Black
        Me.TypeA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TypeA.ItemHeight = 13
        Me.TypeA.Location = New System.Drawing.Point(48, 30)
        Me.TypeA.MaxDropDownItems = 15
        Me.TypeA.Name = "TypeA"
        Me.TypeA.Size = New System.Drawing.Size(110, 21)
        Me.TypeA.TabIndex = 55
        Me.TypeA.valrevexDisableText = False
        Me.TypeA.valrevexDpAdditionalValue = Nothing
        Me.TypeA.valrevexDpMax = 0
        Me.TypeA.valrevexDpMin = 0
        Me.TypeA.valrevexDpName = "TypeA"
        Me.TypeA.valrevexGrpIndex = 1
        '
        'StatusA
        '
        Me.StatusA.BackColor = System.Drawing.SystemColors.Control
        Me.StatusA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusA.ForeColor = System.Drawing.Color.Black
        Me.StatusA.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.StatusA.Location = New System.Drawing.Point(376, 30)
        Me.StatusA.Name = "StatusA"
        Me.StatusA.Size = New System.Drawing.Size(96, 21)
        Me.StatusA.TabIndex = 54
        Me.StatusA.Text = "-"
        Me.StatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusA.valrevexDisableBackColor = False
        Me.StatusA.valrevexDisableText = False
        Me.StatusA.valrevexDpName = "StatusA"
        Me.StatusA.valrevexGrpIndex = 1
        '
        'StatusB
        '
        Me.StatusB.BackColor = System.Drawing.SystemColors.Control
        Me.StatusB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusB.ForeColor = System.Drawing.Color.Black
        Me.StatusB.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.StatusB.Location = New System.Drawing.Point(376, 52)
        Me.StatusB.Name = "StatusB"
        Me.StatusB.Size = New System.Drawing.Size(96, 21)
        Me.StatusB.TabIndex = 53
        Me.StatusB.Text = "-"
        Me.StatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusB.valrevexDisableBackColor = False
        Me.StatusB.valrevexDisableText = False
        Me.StatusB.valrevexDpName = "StatusB"
        Me.StatusB.valrevexGrpIndex = 1
        '
        'StatusLineR
        '
        Me.StatusLineR.BackColor = System.Drawing.SystemColors.Control
        Me.StatusLineR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLineR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLineR.ForeColor = System.Drawing.Color.Black
        Me.StatusLineR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.StatusLineR.Location = New System.Drawing.Point(376, 96)
        Me.StatusLineR.Name = "StatusLineR"
        Me.StatusLineR.Size = New System.Drawing.Size(96, 21)
        Me.StatusLineR.TabIndex = 52
        Me.StatusLineR.Text = "-"
        Me.StatusLineR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLineR.valrevexDisableBackColor = False
        Me.StatusLineR.valrevexDisableText = False
        Me.StatusLineR.valrevexDpName = "StatusLineR"
        Me.StatusLineR.valrevexGrpIndex = 1
        '
        'StatusLineL
        '
        Me.StatusLineL.BackColor = System.Drawing.SystemColors.Control
        Me.StatusLineL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLineL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLineL.ForeColor = System.Drawing.Color.Black
        Me.StatusLineL.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.StatusLineL.Location = New System.Drawing.Point(376, 74)
        Me.StatusLineL.Name = "StatusLineL"
        Me.StatusLineL.Size = New System.Drawing.Size(96, 21)
        Me.StatusLineL.TabIndex = 51
        Me.StatusLineL.Text = "-"
        Me.StatusLineL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLineL.valrevexDisableBackColor = False
        Me.StatusLineL.valrevexDisableText = False
        Me.StatusLineL.valrevexDpName = "StatusLineL"
        Me.StatusLineL.valrevexGrpIndex = 1
        '
        'lblForceSSM
        '
        Me.lblForceSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceSSM.Location = New System.Drawing.Point(288, 14)
        Me.lblForceSSM.Name = "lblForceSSM"
        Me.lblForceSSM.Size = New System.Drawing.Size(80, 16)
        Me.lblForceSSM.TabIndex = 50
        Me.lblForceSSM.Text = "Force SSM"
        Me.lblForceSSM.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(376, 14)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(96, 16)
        Me.lblStatus.TabIndex = 49
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblSSM
        '
        Me.lblSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSM.Location = New System.Drawing.Point(206, 14)
        Me.lblSSM.Name = "lblSSM"
        Me.lblSSM.Size = New System.Drawing.Size(80, 16)
        Me.lblSSM.TabIndex = 48
        Me.lblSSM.Text = "SSM"
        Me.lblSSM.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(149, 14)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(64, 16)
        Me.lblPriority.TabIndex = 47
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(48, 14)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(96, 16)
        Me.lblType.TabIndex = 46
        Me.lblType.Text = "Type"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblInput
        '
        Me.lblInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput.Location = New System.Drawing.Point(8, 14)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Size = New System.Drawing.Size(50, 16)
        Me.lblInput.TabIndex = 45
        Me.lblInput.Text = "Input"
        Me.lblInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SSMA
        '
        Me.SSMA.BackColor = System.Drawing.SystemColors.Control
        Me.SSMA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMA.ForeColor = System.Drawing.Color.Black
        Me.SSMA.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SSMA.Location = New System.Drawing.Point(206, 30)
        Me.SSMA.Name = "SSMA"
        Me.SSMA.Size = New System.Drawing.Size(80, 21)
        Me.SSMA.TabIndex = 44
        Me.SSMA.Text = "-"
        Me.SSMA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMA.valrevexDisableBackColor = False
        Me.SSMA.valrevexDisableText = False
        Me.SSMA.valrevexDpName = "SSMA"
        Me.SSMA.valrevexGrpIndex = 1
        '
        'lblTypeA
        '
        Me.lblTypeA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeA.Location = New System.Drawing.Point(8, 30)
        Me.lblTypeA.Name = "lblTypeA"
        Me.lblTypeA.Size = New System.Drawing.Size(40, 21)
        Me.lblTypeA.TabIndex = 43
        Me.lblTypeA.Text = "A"
        Me.lblTypeA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTypeA.valrevexDpName = "TypeA"
        Me.lblTypeA.valrevexGrpIndex = 1
        '
        'SSMB
        '
        Me.SSMB.BackColor = System.Drawing.SystemColors.Control
        Me.SSMB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMB.ForeColor = System.Drawing.Color.Black
        Me.SSMB.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SSMB.Location = New System.Drawing.Point(206, 52)
        Me.SSMB.Name = "SSMB"
        Me.SSMB.Size = New System.Drawing.Size(80, 21)
        Me.SSMB.TabIndex = 42
        Me.SSMB.Text = "-"
        Me.SSMB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMB.valrevexDisableBackColor = False
        Me.SSMB.valrevexDisableText = False
        Me.SSMB.valrevexDpName = "SSMB"
        Me.SSMB.valrevexGrpIndex = 1
        '
        'lblTypeB
        '
        Me.lblTypeB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeB.Location = New System.Drawing.Point(8, 52)
        Me.lblTypeB.Name = "lblTypeB"
        Me.lblTypeB.Size = New System.Drawing.Size(40, 21)
        Me.lblTypeB.TabIndex = 41
        Me.lblTypeB.Text = "B/C"
        Me.lblTypeB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTypeB.valrevexDpName = "TypeB"
        Me.lblTypeB.valrevexGrpIndex = 1
        '
        'SSMLineR
        '
        Me.SSMLineR.BackColor = System.Drawing.SystemColors.Control
        Me.SSMLineR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMLineR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMLineR.ForeColor = System.Drawing.Color.Black
        Me.SSMLineR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SSMLineR.Location = New System.Drawing.Point(206, 96)
        Me.SSMLineR.Name = "SSMLineR"
        Me.SSMLineR.Size = New System.Drawing.Size(80, 21)
        Me.SSMLineR.TabIndex = 40
        Me.SSMLineR.Text = "-"
        Me.SSMLineR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMLineR.valrevexDisableBackColor = False
        Me.SSMLineR.valrevexDisableText = False
        Me.SSMLineR.valrevexDpName = "SSMLineR"
        Me.SSMLineR.valrevexGrpIndex = 1
        '
        'SSMLineL
        '
        Me.SSMLineL.BackColor = System.Drawing.SystemColors.Control
        Me.SSMLineL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMLineL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMLineL.ForeColor = System.Drawing.Color.Black
        Me.SSMLineL.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SSMLineL.Location = New System.Drawing.Point(206, 74)
        Me.SSMLineL.Name = "SSMLineL"
        Me.SSMLineL.Size = New System.Drawing.Size(80, 21)
        Me.SSMLineL.TabIndex = 39
        Me.SSMLineL.Text = "-"
        Me.SSMLineL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMLineL.valrevexDisableBackColor = False
        Me.SSMLineL.valrevexDisableText = False
        Me.SSMLineL.valrevexDpName = "SSMLineL"
        Me.SSMLineL.valrevexGrpIndex = 1
        '
        'lblTypeLineRight
        '
        Me.lblTypeLineRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeLineRight.Location = New System.Drawing.Point(8, 96)
        Me.lblTypeLineRight.Name = "lblTypeLineRight"
        Me.lblTypeLineRight.Size = New System.Drawing.Size(50, 21)
        Me.lblTypeLineRight.TabIndex = 13
        Me.lblTypeLineRight.Text = "Line-R"
        Me.lblTypeLineRight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTypeLineRight.valrevexDpName = "TypeLineRight"
        Me.lblTypeLineRight.valrevexGrpIndex = 1
        '
        'lblTypeLineLeft
        '
        Me.lblTypeLineLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeLineLeft.Location = New System.Drawing.Point(8, 74)
        Me.lblTypeLineLeft.Name = "lblTypeLineLeft"
        Me.lblTypeLineLeft.Size = New System.Drawing.Size(50, 21)
        Me.lblTypeLineLeft.TabIndex = 1
        Me.lblTypeLineLeft.Text = "Line-L"
        Me.lblTypeLineLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTypeLineLeft.valrevexDpName = "TypeLineLeft"
        Me.lblTypeLineLeft.valrevexGrpIndex = 1
        '
        'grbStatusNode
        '
        Me.grbStatusNode.Controls.Add(Me.lblSSMEnabled)
        Me.grbStatusNode.Controls.Add(Me.ShelfClockStatus)
        Me.grbStatusNode.Controls.Add(Me.lblShelfClockStatus)
        Me.grbStatusNode.Controls.Add(Me.SSMEnabled)
        Me.grbStatusNode.Controls.Add(Me.ShelfForceSource)
        Me.grbStatusNode.Controls.Add(Me.SSMtoR)
        Me.grbStatusNode.Controls.Add(Me.lblSSMtoR)
        Me.grbStatusNode.Controls.Add(Me.SSMtoL)
        Me.grbStatusNode.Controls.Add(Me.lblSSMtoL)
        Me.grbStatusNode.Controls.Add(Me.Label1)
        Me.grbStatusNode.Controls.Add(Me.ShelfFreqOffset)
        Me.grbStatusNode.Controls.Add(Me.ShelfClockSource)
        Me.grbStatusNode.Controls.Add(Me.lblShelfClockSource)
        Me.grbStatusNode.Controls.Add(Me.lblShelfFreqOffset)
        Me.grbStatusNode.Controls.Add(Me.lblShelfForceSource)
        Me.grbStatusNode.Controls.Add(Me.NonRevertEnabled)
        Me.grbStatusNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusNode.Location = New System.Drawing.Point(8, 131)
        Me.grbStatusNode.Name = "grbStatusNode"
        Me.grbStatusNode.Size = New System.Drawing.Size(480, 112)
        Me.grbStatusNode.TabIndex = 8
        Me.grbStatusNode.TabStop = False
        Me.grbStatusNode.Text = " Shelf Clock Supply (T0)"
        '
        'lblSSMEnabled
        '
        Me.lblSSMEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSMEnabled.Location = New System.Drawing.Point(316, 16)
        Me.lblSSMEnabled.Name = "lblSSMEnabled"
        Me.lblSSMEnabled.Size = New System.Drawing.Size(112, 38)
        Me.lblSSMEnabled.TabIndex = 67
        Me.lblSSMEnabled.Text = "Send SSM to Aggregate Units"
        Me.lblSSMEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSSMEnabled.valrevexDpName = "SSMEnabled"
        Me.lblSSMEnabled.valrevexGrpIndex = 1
        '
        'ShelfClockStatus
        '
        Me.ShelfClockStatus.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfClockStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfClockStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfClockStatus.ForeColor = System.Drawing.Color.Black
        Me.ShelfClockStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ShelfClockStatus.Location = New System.Drawing.Point(112, 24)
        Me.ShelfClockStatus.Name = "ShelfClockStatus"
        Me.ShelfClockStatus.Size = New System.Drawing.Size(176, 21)
        Me.ShelfClockStatus.TabIndex = 66
        Me.ShelfClockStatus.Text = "-"
        Me.ShelfClockStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfClockStatus.valrevexDisableBackColor = False
        Me.ShelfClockStatus.valrevexDisableText = False
        Me.ShelfClockStatus.valrevexDpName = "ShelfClockStatus"
        Me.ShelfClockStatus.valrevexGrpIndex = 1
        '
        'lblShelfClockStatus
        '
        Me.lblShelfClockStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelfClockStatus.Location = New System.Drawing.Point(26, 24)
        Me.lblShelfClockStatus.Name = "lblShelfClockStatus"
        Me.lblShelfClockStatus.Size = New System.Drawing.Size(90, 21)
        Me.lblShelfClockStatus.TabIndex = 65
        Me.lblShelfClockStatus.Text = "Status"
        Me.lblShelfClockStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelfClockStatus.valrevexDpName = "ShelfClockStatus"
        Me.lblShelfClockStatus.valrevexGrpIndex = 1
        '
        'SSMEnabled
        '
        Me.SSMEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.SSMEnabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SSMEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMEnabled.ForeColor = System.Drawing.Color.Black
        Me.SSMEnabled.Location = New System.Drawing.Point(432, 16)
        Me.SSMEnabled.Name = "SSMEnabled"
        Me.SSMEnabled.Size = New System.Drawing.Size(40, 38)
        Me.SSMEnabled.TabIndex = 64
        Me.SSMEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMEnabled.UseVisualStyleBackColor = False
        Me.SSMEnabled.valrevexDisableBackColor = False
        Me.SSMEnabled.valrevexDisableText = False
        Me.SSMEnabled.valrevexDpName = "SSMEnabled"
        Me.SSMEnabled.valrevexGrpIndex = 1
        '
        'ShelfForceSource
        '
        Me.ShelfForceSource.BackColor = System.Drawing.SystemColors.Window
        Me.ShelfForceSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ShelfForceSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfForceSource.ForeColor = System.Drawing.Color.Black
        Me.ShelfForceSource.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ShelfForceSource.ItemHeight = 13
        Me.ShelfForceSource.Location = New System.Drawing.Point(16, 72)
        Me.ShelfForceSource.MaxDropDownItems = 15
        Me.ShelfForceSource.Name = "ShelfForceSource"
        Me.ShelfForceSource.Size = New System.Drawing.Size(96, 21)
        Me.ShelfForceSource.TabIndex = 62
        Me.ShelfForceSource.valrevexDisableText = False
        Me.ShelfForceSource.valrevexDpAdditionalValue = Nothing
        Me.ShelfForceSource.valrevexDpMax = 0
        Me.ShelfForceSource.valrevexDpMin = 0
        Me.ShelfForceSource.valrevexDpName = "ShelfForceSource"
        Me.ShelfForceSource.valrevexGrpIndex = 1
        '
        'SSMtoR
        '
        Me.SSMtoR.BackColor = System.Drawing.SystemColors.Control
        Me.SSMtoR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMtoR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMtoR.ForeColor = System.Drawing.Color.Black
        Me.SSMtoR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SSMtoR.Location = New System.Drawing.Point(388, 80)
        Me.SSMtoR.Name = "SSMtoR"
        Me.SSMtoR.Size = New System.Drawing.Size(84, 21)
        Me.SSMtoR.TabIndex = 52
        Me.SSMtoR.Text = "-"
        Me.SSMtoR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMtoR.valrevexDisableBackColor = False
        Me.SSMtoR.valrevexDisableText = False
        Me.SSMtoR.valrevexDpName = "SSM-to-R"
        Me.SSMtoR.valrevexGrpIndex = 1
        '
        'lblSSMtoR
        '
        Me.lblSSMtoR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSMtoR.Location = New System.Drawing.Point(315, 80)
        Me.lblSSMtoR.Name = "lblSSMtoR"
        Me.lblSSMtoR.Size = New System.Drawing.Size(72, 21)
        Me.lblSSMtoR.TabIndex = 51
        Me.lblSSMtoR.Text = "SSM-to-R"
        Me.lblSSMtoR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSSMtoR.valrevexDpName = "SSM-to-R"
        Me.lblSSMtoR.valrevexGrpIndex = 1
        '
        'SSMtoL
        '
        Me.SSMtoL.BackColor = System.Drawing.SystemColors.Control
        Me.SSMtoL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMtoL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMtoL.ForeColor = System.Drawing.Color.Black
        Me.SSMtoL.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SSMtoL.Location = New System.Drawing.Point(388, 56)
        Me.SSMtoL.Name = "SSMtoL"
        Me.SSMtoL.Size = New System.Drawing.Size(84, 21)
        Me.SSMtoL.TabIndex = 50
        Me.SSMtoL.Text = "-"
        Me.SSMtoL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMtoL.valrevexDisableBackColor = False
        Me.SSMtoL.valrevexDisableText = False
        Me.SSMtoL.valrevexDpName = "SSM-to-L"
        Me.SSMtoL.valrevexGrpIndex = 1
        '
        'lblSSMtoL
        '
        Me.lblSSMtoL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSMtoL.Location = New System.Drawing.Point(315, 56)
        Me.lblSSMtoL.Name = "lblSSMtoL"
        Me.lblSSMtoL.Size = New System.Drawing.Size(72, 21)
        Me.lblSSMtoL.TabIndex = 49
        Me.lblSSMtoL.Text = "SSM-to-L"
        Me.lblSSMtoL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSSMtoL.valrevexDpName = "SSM-to-L"
        Me.lblSSMtoL.valrevexGrpIndex = 1
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(302, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(2, 104)
        Me.Label1.TabIndex = 48
        '
        'ShelfFreqOffset
        '
        Me.ShelfFreqOffset.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfFreqOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfFreqOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfFreqOffset.ForeColor = System.Drawing.Color.Black
        Me.ShelfFreqOffset.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ShelfFreqOffset.Location = New System.Drawing.Point(205, 72)
        Me.ShelfFreqOffset.Name = "ShelfFreqOffset"
        Me.ShelfFreqOffset.Size = New System.Drawing.Size(84, 21)
        Me.ShelfFreqOffset.TabIndex = 39
        Me.ShelfFreqOffset.Text = "-"
        Me.ShelfFreqOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfFreqOffset.valrevexDisableBackColor = False
        Me.ShelfFreqOffset.valrevexDisableText = False
        Me.ShelfFreqOffset.valrevexDpName = "ShelfFreqOffset"
        Me.ShelfFreqOffset.valrevexGrpIndex = 1
        '
        'ShelfClockSource
        '
        Me.ShelfClockSource.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfClockSource.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfClockSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfClockSource.ForeColor = System.Drawing.Color.Black
        Me.ShelfClockSource.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ShelfClockSource.Location = New System.Drawing.Point(113, 72)
        Me.ShelfClockSource.Name = "ShelfClockSource"
        Me.ShelfClockSource.Size = New System.Drawing.Size(90, 21)
        Me.ShelfClockSource.TabIndex = 37
        Me.ShelfClockSource.Text = "-"
        Me.ShelfClockSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfClockSource.valrevexDisableBackColor = False
        Me.ShelfClockSource.valrevexDisableText = False
        Me.ShelfClockSource.valrevexDpName = "ShelfClockSource"
        Me.ShelfClockSource.valrevexGrpIndex = 1
        '
        'lblShelfClockSource
        '
        Me.lblShelfClockSource.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelfClockSource.Location = New System.Drawing.Point(113, 55)
        Me.lblShelfClockSource.Name = "lblShelfClockSource"
        Me.lblShelfClockSource.Size = New System.Drawing.Size(90, 21)
        Me.lblShelfClockSource.TabIndex = 10
        Me.lblShelfClockSource.Text = "Source"
        Me.lblShelfClockSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShelfClockSource.valrevexDpName = "ShelfClockSource"
        Me.lblShelfClockSource.valrevexGrpIndex = 1
        '
        'lblShelfFreqOffset
        '
        Me.lblShelfFreqOffset.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelfFreqOffset.Location = New System.Drawing.Point(205, 55)
        Me.lblShelfFreqOffset.Name = "lblShelfFreqOffset"
        Me.lblShelfFreqOffset.Size = New System.Drawing.Size(84, 21)
        Me.lblShelfFreqOffset.TabIndex = 5
        Me.lblShelfFreqOffset.Text = "Freq Offset"
        Me.lblShelfFreqOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShelfFreqOffset.valrevexDpName = "ShelfFreqOffset"
        Me.lblShelfFreqOffset.valrevexGrpIndex = 1
        '
        'lblShelfForceSource
        '
        Me.lblShelfForceSource.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelfForceSource.Location = New System.Drawing.Point(16, 55)
        Me.lblShelfForceSource.Name = "lblShelfForceSource"
        Me.lblShelfForceSource.Size = New System.Drawing.Size(96, 21)
        Me.lblShelfForceSource.TabIndex = 0
        Me.lblShelfForceSource.Text = "Force Source"
        Me.lblShelfForceSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShelfForceSource.valrevexDpName = "ShelfForceSource"
        Me.lblShelfForceSource.valrevexGrpIndex = 1
        '
        'NonRevertEnabled
        '
        Me.NonRevertEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.NonRevertEnabled.Enabled = False
        Me.NonRevertEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonRevertEnabled.ForeColor = System.Drawing.Color.Black
        Me.NonRevertEnabled.Location = New System.Drawing.Point(56, 96)
        Me.NonRevertEnabled.Name = "NonRevertEnabled"
        Me.NonRevertEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NonRevertEnabled.Size = New System.Drawing.Size(224, 20)
        Me.NonRevertEnabled.TabIndex = 63
        Me.NonRevertEnabled.Text = " Non-Revertive Sync Switching"
        Me.NonRevertEnabled.UseVisualStyleBackColor = False
        Me.NonRevertEnabled.valrevexDisableBackColor = False
        Me.NonRevertEnabled.valrevexDisableText = False
        Me.NonRevertEnabled.valrevexDpName = "NonRevertEnabled"
        Me.NonRevertEnabled.valrevexGrpIndex = 1
        Me.NonRevertEnabled.Visible = False
        '
        'grbStatusNMS
        '
        Me.grbStatusNMS.Controls.Add(Me.UnitTemperature)
        Me.grbStatusNMS.Controls.Add(Me.Paddleboard)
        Me.grbStatusNMS.Controls.Add(Me.UnitStatus)
        Me.grbStatusNMS.Controls.Add(Me.lblUnitTemperature)
        Me.grbStatusNMS.Controls.Add(Me.lblPaddleboard)
        Me.grbStatusNMS.Controls.Add(Me.lblUnitStatus)
        Me.grbStatusNMS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusNMS.Location = New System.Drawing.Point(262, 247)
        Me.grbStatusNMS.Name = "grbStatusNMS"
        Me.grbStatusNMS.Size = New System.Drawing.Size(226, 92)
        Me.grbStatusNMS.TabIndex = 7
        Me.grbStatusNMS.TabStop = False
        Me.grbStatusNMS.Text = "  Unit Monitor"
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(98, 65)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(120, 21)
        Me.UnitTemperature.TabIndex = 32
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'Paddleboard
        '
        Me.Paddleboard.BackColor = System.Drawing.SystemColors.Control
        Me.Paddleboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Paddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paddleboard.ForeColor = System.Drawing.Color.Black
        Me.Paddleboard.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Paddleboard.Location = New System.Drawing.Point(98, 42)
        Me.Paddleboard.Name = "Paddleboard"
        Me.Paddleboard.Size = New System.Drawing.Size(120, 21)
        Me.Paddleboard.TabIndex = 31
        Me.Paddleboard.Text = "-"
        Me.Paddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Paddleboard.valrevexDisableBackColor = False
        Me.Paddleboard.valrevexDisableText = False
        Me.Paddleboard.valrevexDpName = "Paddleboard"
        Me.Paddleboard.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(98, 19)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(120, 21)
        Me.UnitStatus.TabIndex = 29
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 65)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(121, 21)
        Me.lblUnitTemperature.TabIndex = 3
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblPaddleboard
        '
        Me.lblPaddleboard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleboard.Location = New System.Drawing.Point(7, 42)
        Me.lblPaddleboard.Name = "lblPaddleboard"
        Me.lblPaddleboard.Size = New System.Drawing.Size(121, 21)
        Me.lblPaddleboard.TabIndex = 1
        Me.lblPaddleboard.Text = "Paddleboard ID"
        Me.lblPaddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaddleboard.valrevexDpName = "Paddleboard"
        Me.lblPaddleboard.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(7, 19)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblUnitStatus.TabIndex = 0
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.OperationMode)
        Me.GroupBox1.Controls.Add(Me.lblOperationMode)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 247)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 48)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "  Unit Setup"
        '
        'OperationMode
        '
        Me.OperationMode.BackColor = System.Drawing.SystemColors.Window
        Me.OperationMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OperationMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationMode.ForeColor = System.Drawing.Color.Black
        Me.OperationMode.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OperationMode.ItemHeight = 13
        Me.OperationMode.Location = New System.Drawing.Point(144, 20)
        Me.OperationMode.MaxDropDownItems = 15
        Me.OperationMode.Name = "OperationMode"
        Me.OperationMode.Size = New System.Drawing.Size(96, 21)
        Me.OperationMode.TabIndex = 62
        Me.OperationMode.valrevexDisableText = False
        Me.OperationMode.valrevexDpAdditionalValue = Nothing
        Me.OperationMode.valrevexDpMax = 0
        Me.OperationMode.valrevexDpMin = 0
        Me.OperationMode.valrevexDpName = "OperationMode"
        Me.OperationMode.valrevexGrpIndex = 1
        '
        'lblOperationMode
        '
        Me.lblOperationMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperationMode.Location = New System.Drawing.Point(7, 19)
        Me.lblOperationMode.Name = "lblOperationMode"
        Me.lblOperationMode.Size = New System.Drawing.Size(145, 21)
        Me.lblOperationMode.TabIndex = 0
        Me.lblOperationMode.Text = "Operation Mode"
        Me.lblOperationMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOperationMode.valrevexDpName = "OperationMode"
        Me.lblOperationMode.valrevexGrpIndex = 1
        '
        'TabSyncOutputs
        '
        Me.TabSyncOutputs.Controls.Add(Me.grbOutputClockSupply)
        Me.TabSyncOutputs.Controls.Add(Me.grbSetupNode)
        Me.TabSyncOutputs.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSyncOutputs.Location = New System.Drawing.Point(4, 23)
        Me.TabSyncOutputs.Name = "TabSyncOutputs"
        Me.TabSyncOutputs.Size = New System.Drawing.Size(493, 343)
        Me.TabSyncOutputs.TabIndex = 1
        Me.TabSyncOutputs.Text = "Sync Outputs"
        Me.TabSyncOutputs.Visible = False
        '
        'grbOutputClockSupply
        '
        Me.grbOutputClockSupply.Controls.Add(Me.TypeBIn)
        Me.grbOutputClockSupply.Controls.Add(Me.FormatB)
        Me.grbOutputClockSupply.Controls.Add(Me.FormatA)
        Me.grbOutputClockSupply.Controls.Add(Me.T4SSMPortB)
        Me.grbOutputClockSupply.Controls.Add(Me.T4SSMPortA)
        Me.grbOutputClockSupply.Controls.Add(Me.T4ForceSSMPortA)
        Me.grbOutputClockSupply.Controls.Add(Me.T4ForceSSMPortB)
        Me.grbOutputClockSupply.Controls.Add(Me.T4PayloadPortA)
        Me.grbOutputClockSupply.Controls.Add(Me.T4PayloadPortB)
        Me.grbOutputClockSupply.Controls.Add(Me.Label11)
        Me.grbOutputClockSupply.Controls.Add(Me.Label10)
        Me.grbOutputClockSupply.Controls.Add(Me.Label9)
        Me.grbOutputClockSupply.Controls.Add(Me.Label8)
        Me.grbOutputClockSupply.Controls.Add(Me.T4Source)
        Me.grbOutputClockSupply.Controls.Add(Me.T4TypePortA)
        Me.grbOutputClockSupply.Controls.Add(Me.T4TypePortB)
        Me.grbOutputClockSupply.Controls.Add(Me.lblT4TypePortB)
        Me.grbOutputClockSupply.Controls.Add(Me.lblT4TypePortA)
        Me.grbOutputClockSupply.Controls.Add(Me.lblT4Source)
        Me.grbOutputClockSupply.Controls.Add(Me.Label12)
        Me.grbOutputClockSupply.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbOutputClockSupply.Location = New System.Drawing.Point(8, 16)
        Me.grbOutputClockSupply.Name = "grbOutputClockSupply"
        Me.grbOutputClockSupply.Size = New System.Drawing.Size(472, 144)
        Me.grbOutputClockSupply.TabIndex = 8
        Me.grbOutputClockSupply.TabStop = False
        Me.grbOutputClockSupply.Text = " Output Clock Supply (T4)"
        '
        'TypeBIn
        '
        Me.TypeBIn.BackColor = System.Drawing.SystemColors.Control
        Me.TypeBIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TypeBIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeBIn.ForeColor = System.Drawing.Color.Black
        Me.TypeBIn.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TypeBIn.Location = New System.Drawing.Point(230, 23)
        Me.TypeBIn.Name = "TypeBIn"
        Me.TypeBIn.Size = New System.Drawing.Size(12, 12)
        Me.TypeBIn.TabIndex = 62
        Me.TypeBIn.Text = "-"
        Me.TypeBIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TypeBIn.valrevexDisableBackColor = False
        Me.TypeBIn.valrevexDisableText = False
        Me.TypeBIn.valrevexDpName = "TypeB"
        Me.TypeBIn.valrevexGrpIndex = 2
        Me.TypeBIn.Visible = False
        '
        'FormatB
        '
        Me.FormatB.BackColor = System.Drawing.SystemColors.Control
        Me.FormatB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FormatB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormatB.ForeColor = System.Drawing.Color.Black
        Me.FormatB.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FormatB.Location = New System.Drawing.Point(208, 23)
        Me.FormatB.Name = "FormatB"
        Me.FormatB.Size = New System.Drawing.Size(12, 12)
        Me.FormatB.TabIndex = 61
        Me.FormatB.Text = "-"
        Me.FormatB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormatB.valrevexDisableBackColor = False
        Me.FormatB.valrevexDisableText = False
        Me.FormatB.valrevexDpName = "FormatB"
        Me.FormatB.valrevexGrpIndex = 2
        Me.FormatB.Visible = False
        '
        'FormatA
        '
        Me.FormatA.BackColor = System.Drawing.SystemColors.Control
        Me.FormatA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FormatA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormatA.ForeColor = System.Drawing.Color.Black
        Me.FormatA.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FormatA.Location = New System.Drawing.Point(196, 23)
        Me.FormatA.Name = "FormatA"
        Me.FormatA.Size = New System.Drawing.Size(12, 12)
        Me.FormatA.TabIndex = 60
        Me.FormatA.Text = "-"
        Me.FormatA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormatA.valrevexDisableBackColor = False
        Me.FormatA.valrevexDisableText = False
        Me.FormatA.valrevexDpName = "FormatA"
        Me.FormatA.valrevexGrpIndex = 2
        Me.FormatA.Visible = False
        '
        'T4SSMPortB
        '
        Me.T4SSMPortB.BackColor = System.Drawing.SystemColors.Control
        Me.T4SSMPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T4SSMPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4SSMPortB.ForeColor = System.Drawing.Color.Black
        Me.T4SSMPortB.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.T4SSMPortB.Location = New System.Drawing.Point(382, 108)
        Me.T4SSMPortB.Name = "T4SSMPortB"
        Me.T4SSMPortB.Size = New System.Drawing.Size(80, 21)
        Me.T4SSMPortB.TabIndex = 59
        Me.T4SSMPortB.Text = "-"
        Me.T4SSMPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T4SSMPortB.valrevexDisableBackColor = False
        Me.T4SSMPortB.valrevexDisableText = False
        Me.T4SSMPortB.valrevexDpName = "T4SSMPortB"
        Me.T4SSMPortB.valrevexGrpIndex = 2
        '
        'T4SSMPortA
        '
        Me.T4SSMPortA.BackColor = System.Drawing.SystemColors.Control
        Me.T4SSMPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T4SSMPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4SSMPortA.ForeColor = System.Drawing.Color.Black
        Me.T4SSMPortA.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.T4SSMPortA.Location = New System.Drawing.Point(382, 84)
        Me.T4SSMPortA.Name = "T4SSMPortA"
        Me.T4SSMPortA.Size = New System.Drawing.Size(80, 21)
        Me.T4SSMPortA.TabIndex = 58
        Me.T4SSMPortA.Text = "-"
        Me.T4SSMPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T4SSMPortA.valrevexDisableBackColor = False
        Me.T4SSMPortA.valrevexDisableText = False
        Me.T4SSMPortA.valrevexDpName = "T4SSMPortA"
        Me.T4SSMPortA.valrevexGrpIndex = 2
        '
        'T4ForceSSMPortA
        '
        Me.T4ForceSSMPortA.BackColor = System.Drawing.SystemColors.Window
        Me.T4ForceSSMPortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4ForceSSMPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4ForceSSMPortA.ForeColor = System.Drawing.Color.Black
        Me.T4ForceSSMPortA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.T4ForceSSMPortA.ItemHeight = 13
        Me.T4ForceSSMPortA.Location = New System.Drawing.Point(292, 84)
        Me.T4ForceSSMPortA.MaxDropDownItems = 15
        Me.T4ForceSSMPortA.Name = "T4ForceSSMPortA"
        Me.T4ForceSSMPortA.Size = New System.Drawing.Size(86, 21)
        Me.T4ForceSSMPortA.TabIndex = 57
        Me.T4ForceSSMPortA.valrevexDisableText = False
        Me.T4ForceSSMPortA.valrevexDpAdditionalValue = Nothing
        Me.T4ForceSSMPortA.valrevexDpMax = 0
        Me.T4ForceSSMPortA.valrevexDpMin = 0
        Me.T4ForceSSMPortA.valrevexDpName = "T4ForceSSMPortA"
        Me.T4ForceSSMPortA.valrevexGrpIndex = 2
        '
        'T4ForceSSMPortB
        '
        Me.T4ForceSSMPortB.BackColor = System.Drawing.SystemColors.Window
        Me.T4ForceSSMPortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4ForceSSMPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4ForceSSMPortB.ForeColor = System.Drawing.Color.Black
        Me.T4ForceSSMPortB.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.T4ForceSSMPortB.ItemHeight = 13
        Me.T4ForceSSMPortB.Location = New System.Drawing.Point(292, 108)
        Me.T4ForceSSMPortB.MaxDropDownItems = 15
        Me.T4ForceSSMPortB.Name = "T4ForceSSMPortB"
        Me.T4ForceSSMPortB.Size = New System.Drawing.Size(86, 21)
        Me.T4ForceSSMPortB.TabIndex = 56
        Me.T4ForceSSMPortB.valrevexDisableText = False
        Me.T4ForceSSMPortB.valrevexDpAdditionalValue = Nothing
        Me.T4ForceSSMPortB.valrevexDpMax = 0
        Me.T4ForceSSMPortB.valrevexDpMin = 0
        Me.T4ForceSSMPortB.valrevexDpName = "T4ForceSSMPortB"
        Me.T4ForceSSMPortB.valrevexGrpIndex = 2
        '
        'T4PayloadPortA
        '
        Me.T4PayloadPortA.BackColor = System.Drawing.SystemColors.Window
        Me.T4PayloadPortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4PayloadPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4PayloadPortA.ForeColor = System.Drawing.Color.Black
        Me.T4PayloadPortA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.T4PayloadPortA.ItemHeight = 13
        Me.T4PayloadPortA.Location = New System.Drawing.Point(188, 84)
        Me.T4PayloadPortA.MaxDropDownItems = 15
        Me.T4PayloadPortA.Name = "T4PayloadPortA"
        Me.T4PayloadPortA.Size = New System.Drawing.Size(100, 21)
        Me.T4PayloadPortA.TabIndex = 55
        Me.T4PayloadPortA.valrevexDisableText = False
        Me.T4PayloadPortA.valrevexDpAdditionalValue = Nothing
        Me.T4PayloadPortA.valrevexDpMax = 0
        Me.T4PayloadPortA.valrevexDpMin = 0
        Me.T4PayloadPortA.valrevexDpName = "T4PayloadPortA"
        Me.T4PayloadPortA.valrevexGrpIndex = 2
        '
        'T4PayloadPortB
        '
        Me.T4PayloadPortB.BackColor = System.Drawing.SystemColors.Window
        Me.T4PayloadPortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4PayloadPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4PayloadPortB.ForeColor = System.Drawing.Color.Black
        Me.T4PayloadPortB.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.T4PayloadPortB.ItemHeight = 13
        Me.T4PayloadPortB.Location = New System.Drawing.Point(188, 108)
        Me.T4PayloadPortB.MaxDropDownItems = 15
        Me.T4PayloadPortB.Name = "T4PayloadPortB"
        Me.T4PayloadPortB.Size = New System.Drawing.Size(100, 21)
        Me.T4PayloadPortB.TabIndex = 54
        Me.T4PayloadPortB.valrevexDisableText = False
        Me.T4PayloadPortB.valrevexDpAdditionalValue = Nothing
        Me.T4PayloadPortB.valrevexDpMax = 0
        Me.T4PayloadPortB.valrevexDpMin = 0
        Me.T4PayloadPortB.valrevexDpName = "T4PayloadPortB"
        Me.T4PayloadPortB.valrevexGrpIndex = 2
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(188, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 16)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Payload"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(382, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "SSM"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(292, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 16)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Force SSM"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 16)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Output"
        '
        'T4Source
        '
        Me.T4Source.BackColor = System.Drawing.SystemColors.Window
        Me.T4Source.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4Source.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4Source.ForeColor = System.Drawing.Color.Black
        Me.T4Source.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.T4Source.ItemHeight = 13
        Me.T4Source.Location = New System.Drawing.Point(64, 26)
        Me.T4Source.MaxDropDownItems = 15
        Me.T4Source.Name = "T4Source"
        Me.T4Source.Size = New System.Drawing.Size(120, 21)
        Me.T4Source.TabIndex = 48
        Me.T4Source.valrevexDisableText = False
        Me.T4Source.valrevexDpAdditionalValue = Nothing
        Me.T4Source.valrevexDpMax = 0
        Me.T4Source.valrevexDpMin = 0
        Me.T4Source.valrevexDpName = "T4Source"
        Me.T4Source.valrevexGrpIndex = 2
        '
        'T4TypePortA
        '
        Me.T4TypePortA.BackColor = System.Drawing.SystemColors.Window
        Me.T4TypePortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4TypePortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4TypePortA.ForeColor = System.Drawing.Color.Black
        Me.T4TypePortA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.T4TypePortA.ItemHeight = 13
        Me.T4TypePortA.Location = New System.Drawing.Point(40, 84)
        Me.T4TypePortA.MaxDropDownItems = 15
        Me.T4TypePortA.Name = "T4TypePortA"
        Me.T4TypePortA.Size = New System.Drawing.Size(144, 21)
        Me.T4TypePortA.TabIndex = 47
        Me.T4TypePortA.valrevexDisableText = False
        Me.T4TypePortA.valrevexDpAdditionalValue = Nothing
        Me.T4TypePortA.valrevexDpMax = 0
        Me.T4TypePortA.valrevexDpMin = 0
        Me.T4TypePortA.valrevexDpName = "T4TypePortA"
        Me.T4TypePortA.valrevexGrpIndex = 2
        '
        'T4TypePortB
        '
        Me.T4TypePortB.BackColor = System.Drawing.SystemColors.Window
        Me.T4TypePortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4TypePortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4TypePortB.ForeColor = System.Drawing.Color.Black
        Me.T4TypePortB.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.T4TypePortB.ItemHeight = 13
        Me.T4TypePortB.Location = New System.Drawing.Point(40, 108)
        Me.T4TypePortB.MaxDropDownItems = 15
        Me.T4TypePortB.Name = "T4TypePortB"
        Me.T4TypePortB.Size = New System.Drawing.Size(144, 21)
        Me.T4TypePortB.TabIndex = 46
        Me.T4TypePortB.valrevexDisableText = False
        Me.T4TypePortB.valrevexDpAdditionalValue = Nothing
        Me.T4TypePortB.valrevexDpMax = 0
        Me.T4TypePortB.valrevexDpMin = 0
        Me.T4TypePortB.valrevexDpName = "T4TypePortB"
        Me.T4TypePortB.valrevexGrpIndex = 2
        '
        'lblT4TypePortB
        '
        Me.lblT4TypePortB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4TypePortB.Location = New System.Drawing.Point(20, 108)
        Me.lblT4TypePortB.Name = "lblT4TypePortB"
        Me.lblT4TypePortB.Size = New System.Drawing.Size(40, 21)
        Me.lblT4TypePortB.TabIndex = 45
        Me.lblT4TypePortB.Text = "B"
        Me.lblT4TypePortB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT4TypePortB.valrevexDpName = "T4TypePortB"
        Me.lblT4TypePortB.valrevexGrpIndex = 2
        '
        'lblT4TypePortA
        '
        Me.lblT4TypePortA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4TypePortA.Location = New System.Drawing.Point(20, 84)
        Me.lblT4TypePortA.Name = "lblT4TypePortA"
        Me.lblT4TypePortA.Size = New System.Drawing.Size(40, 21)
        Me.lblT4TypePortA.TabIndex = 1
        Me.lblT4TypePortA.Text = "A"
        Me.lblT4TypePortA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT4TypePortA.valrevexDpName = "T4TypePortA"
        Me.lblT4TypePortA.valrevexGrpIndex = 2
        '
        'lblT4Source
        '
        Me.lblT4Source.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4Source.Location = New System.Drawing.Point(8, 26)
        Me.lblT4Source.Name = "lblT4Source"
        Me.lblT4Source.Size = New System.Drawing.Size(129, 21)
        Me.lblT4Source.TabIndex = 0
        Me.lblT4Source.Text = "Source"
        Me.lblT4Source.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT4Source.valrevexDpName = "T4Source"
        Me.lblT4Source.valrevexGrpIndex = 2
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(40, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 16)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "Type"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'grbSetupNode
        '
        Me.grbSetupNode.Controls.Add(Me.CoutEnabled)
        Me.grbSetupNode.Controls.Add(Me.Label2)
        Me.grbSetupNode.Controls.Add(Me.TieSSM)
        Me.grbSetupNode.Controls.Add(Me.TieForceSSM)
        Me.grbSetupNode.Controls.Add(Me.lblTieForceSSM)
        Me.grbSetupNode.Controls.Add(Me.lblTieSSM)
        Me.grbSetupNode.Controls.Add(Me.ValrevexHeader1)
        Me.grbSetupNode.Controls.Add(Me.ValrevexHeader2)
        Me.grbSetupNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupNode.Location = New System.Drawing.Point(8, 192)
        Me.grbSetupNode.Name = "grbSetupNode"
        Me.grbSetupNode.Size = New System.Drawing.Size(472, 104)
        Me.grbSetupNode.TabIndex = 9
        Me.grbSetupNode.TabStop = False
        Me.grbSetupNode.Text = " Intelligent Sync-Tie Output (C-out)"
        '
        'CoutEnabled
        '
        Me.CoutEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.CoutEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CoutEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoutEnabled.ForeColor = System.Drawing.Color.Black
        Me.CoutEnabled.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CoutEnabled.ItemHeight = 13
        Me.CoutEnabled.Location = New System.Drawing.Point(40, 64)
        Me.CoutEnabled.MaxDropDownItems = 15
        Me.CoutEnabled.Name = "CoutEnabled"
        Me.CoutEnabled.Size = New System.Drawing.Size(144, 21)
        Me.CoutEnabled.TabIndex = 63
        Me.CoutEnabled.valrevexDisableText = False
        Me.CoutEnabled.valrevexDpAdditionalValue = Nothing
        Me.CoutEnabled.valrevexDpMax = 0
        Me.CoutEnabled.valrevexDpMin = 0
        Me.CoutEnabled.valrevexDpName = "CoutEnabled"
        Me.CoutEnabled.valrevexGrpIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 21)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Output"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TieSSM
        '
        Me.TieSSM.BackColor = System.Drawing.SystemColors.Control
        Me.TieSSM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieSSM.ForeColor = System.Drawing.Color.Black
        Me.TieSSM.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieSSM.Location = New System.Drawing.Point(292, 64)
        Me.TieSSM.Name = "TieSSM"
        Me.TieSSM.Size = New System.Drawing.Size(86, 21)
        Me.TieSSM.TabIndex = 60
        Me.TieSSM.Text = "-"
        Me.TieSSM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieSSM.valrevexDisableBackColor = False
        Me.TieSSM.valrevexDisableText = False
        Me.TieSSM.valrevexDpName = "TieSSM"
        Me.TieSSM.valrevexGrpIndex = 2
        '
        'TieForceSSM
        '
        Me.TieForceSSM.BackColor = System.Drawing.SystemColors.Window
        Me.TieForceSSM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TieForceSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieForceSSM.ForeColor = System.Drawing.Color.Black
        Me.TieForceSSM.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TieForceSSM.ItemHeight = 13
        Me.TieForceSSM.Location = New System.Drawing.Point(188, 64)
        Me.TieForceSSM.MaxDropDownItems = 15
        Me.TieForceSSM.Name = "TieForceSSM"
        Me.TieForceSSM.Size = New System.Drawing.Size(100, 21)
        Me.TieForceSSM.TabIndex = 59
        Me.TieForceSSM.valrevexDisableText = False
        Me.TieForceSSM.valrevexDpAdditionalValue = Nothing
        Me.TieForceSSM.valrevexDpMax = 0
        Me.TieForceSSM.valrevexDpMin = 0
        Me.TieForceSSM.valrevexDpName = "TieForceSSM"
        Me.TieForceSSM.valrevexGrpIndex = 2
        '
        'lblTieForceSSM
        '
        Me.lblTieForceSSM.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieForceSSM.Location = New System.Drawing.Point(188, 42)
        Me.lblTieForceSSM.Name = "lblTieForceSSM"
        Me.lblTieForceSSM.Size = New System.Drawing.Size(100, 21)
        Me.lblTieForceSSM.TabIndex = 28
        Me.lblTieForceSSM.Text = "Force SSM"
        Me.lblTieForceSSM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTieForceSSM.valrevexDpName = "TieForceSSM"
        Me.lblTieForceSSM.valrevexGrpIndex = 2
        '
        'lblTieSSM
        '
        Me.lblTieSSM.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieSSM.Location = New System.Drawing.Point(292, 42)
        Me.lblTieSSM.Name = "lblTieSSM"
        Me.lblTieSSM.Size = New System.Drawing.Size(86, 21)
        Me.lblTieSSM.TabIndex = 27
        Me.lblTieSSM.Text = "SSM"
        Me.lblTieSSM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTieSSM.valrevexDpName = "TieSSM"
        Me.lblTieSSM.valrevexGrpIndex = 2
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(20, 64)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(40, 21)
        Me.ValrevexHeader1.TabIndex = 61
        Me.ValrevexHeader1.Text = "C"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "T4TypePortA"
        Me.ValrevexHeader1.valrevexGrpIndex = 2
        '
        'ValrevexHeader2
        '
        Me.ValrevexHeader2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader2.Location = New System.Drawing.Point(40, 42)
        Me.ValrevexHeader2.Name = "ValrevexHeader2"
        Me.ValrevexHeader2.Size = New System.Drawing.Size(144, 21)
        Me.ValrevexHeader2.TabIndex = 64
        Me.ValrevexHeader2.Text = "Enable"
        Me.ValrevexHeader2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader2.valrevexDpName = "TieForceSSM"
        Me.ValrevexHeader2.valrevexGrpIndex = 2
        '
        'TabE1Interface
        '
        Me.TabE1Interface.Controls.Add(Me.GroupBox2)
        Me.TabE1Interface.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabE1Interface.Location = New System.Drawing.Point(4, 23)
        Me.TabE1Interface.Name = "TabE1Interface"
        Me.TabE1Interface.Size = New System.Drawing.Size(493, 343)
        Me.TabE1Interface.TabIndex = 2
        Me.TabE1Interface.Text = "E1 Interface"
        Me.TabE1Interface.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PortAOutType)
        Me.GroupBox2.Controls.Add(Me.PortBOutType)
        Me.GroupBox2.Controls.Add(Me.PortAType)
        Me.GroupBox2.Controls.Add(Me.PortBType)
        Me.GroupBox2.Controls.Add(Me.T4TypePortAhidden)
        Me.GroupBox2.Controls.Add(Me.T4TypePortBhidden)
        Me.GroupBox2.Controls.Add(Me.ClearCounters)
        Me.GroupBox2.Controls.Add(Me.StatusPortA)
        Me.GroupBox2.Controls.Add(Me.StatusPortB)
        Me.GroupBox2.Controls.Add(Me.CViolationsPortB)
        Me.GroupBox2.Controls.Add(Me.CViolationsPortA)
        Me.GroupBox2.Controls.Add(Me.SaBitPortB)
        Me.GroupBox2.Controls.Add(Me.FrameFormatPortB)
        Me.GroupBox2.Controls.Add(Me.LineCodePortB)
        Me.GroupBox2.Controls.Add(Me.SaBitPortA)
        Me.GroupBox2.Controls.Add(Me.FrameFormatPortA)
        Me.GroupBox2.Controls.Add(Me.LineCodePortA)
        Me.GroupBox2.Controls.Add(Me.FASErrorsPortB)
        Me.GroupBox2.Controls.Add(Me.BPViolationsPortB)
        Me.GroupBox2.Controls.Add(Me.SSMinPortB)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.FASErrorsPortA)
        Me.GroupBox2.Controls.Add(Me.BPViolationsPortA)
        Me.GroupBox2.Controls.Add(Me.SSMinPortA)
        Me.GroupBox2.Controls.Add(Me.lblSaBitPort)
        Me.GroupBox2.Controls.Add(Me.lblLineCodePort)
        Me.GroupBox2.Controls.Add(Me.lblFrameFormatPort)
        Me.GroupBox2.Controls.Add(Me.lblFASErrorsPort)
        Me.GroupBox2.Controls.Add(Me.lblBPViolationsPort)
        Me.GroupBox2.Controls.Add(Me.lblCViolationsPort)
        Me.GroupBox2.Controls.Add(Me.lblSSMinPort)
        Me.GroupBox2.Controls.Add(Me.lblStatusPort)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(474, 328)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "E1 Setup and Monitoring"
        '
        'PortAOutType
        '
        Me.PortAOutType.BackColor = System.Drawing.SystemColors.Control
        Me.PortAOutType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortAOutType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAOutType.ForeColor = System.Drawing.Color.Black
        Me.PortAOutType.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PortAOutType.Location = New System.Drawing.Point(176, 136)
        Me.PortAOutType.Name = "PortAOutType"
        Me.PortAOutType.Size = New System.Drawing.Size(12, 12)
        Me.PortAOutType.TabIndex = 84
        Me.PortAOutType.Text = "-"
        Me.PortAOutType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortAOutType.valrevexDisableBackColor = False
        Me.PortAOutType.valrevexDisableText = False
        Me.PortAOutType.valrevexDpName = "PortAOutType"
        Me.PortAOutType.valrevexGrpIndex = 3
        Me.PortAOutType.Visible = False
        '
        'PortBOutType
        '
        Me.PortBOutType.BackColor = System.Drawing.SystemColors.Control
        Me.PortBOutType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortBOutType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortBOutType.ForeColor = System.Drawing.Color.Black
        Me.PortBOutType.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PortBOutType.Location = New System.Drawing.Point(440, 136)
        Me.PortBOutType.Name = "PortBOutType"
        Me.PortBOutType.Size = New System.Drawing.Size(12, 12)
        Me.PortBOutType.TabIndex = 83
        Me.PortBOutType.Text = "-"
        Me.PortBOutType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortBOutType.valrevexDisableBackColor = False
        Me.PortBOutType.valrevexDisableText = False
        Me.PortBOutType.valrevexDpName = "PortBOutType"
        Me.PortBOutType.valrevexGrpIndex = 3
        Me.PortBOutType.Visible = False
        '
        'PortAType
        '
        Me.PortAType.BackColor = System.Drawing.SystemColors.Control
        Me.PortAType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortAType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAType.ForeColor = System.Drawing.Color.Black
        Me.PortAType.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PortAType.Location = New System.Drawing.Point(160, 136)
        Me.PortAType.Name = "PortAType"
        Me.PortAType.Size = New System.Drawing.Size(12, 12)
        Me.PortAType.TabIndex = 82
        Me.PortAType.Text = "-"
        Me.PortAType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortAType.valrevexDisableBackColor = False
        Me.PortAType.valrevexDisableText = False
        Me.PortAType.valrevexDpName = "PortAType"
        Me.PortAType.valrevexGrpIndex = 3
        Me.PortAType.Visible = False
        '
        'PortBType
        '
        Me.PortBType.BackColor = System.Drawing.SystemColors.Control
        Me.PortBType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortBType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortBType.ForeColor = System.Drawing.Color.Black
        Me.PortBType.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PortBType.Location = New System.Drawing.Point(424, 136)
        Me.PortBType.Name = "PortBType"
        Me.PortBType.Size = New System.Drawing.Size(12, 12)
        Me.PortBType.TabIndex = 81
        Me.PortBType.Text = "-"
        Me.PortBType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortBType.valrevexDisableBackColor = False
        Me.PortBType.valrevexDisableText = False
        Me.PortBType.valrevexDpName = "PortBType"
        Me.PortBType.valrevexGrpIndex = 3
        Me.PortBType.Visible = False
        '
        'T4TypePortAhidden
        '
        Me.T4TypePortAhidden.BackColor = System.Drawing.SystemColors.Control
        Me.T4TypePortAhidden.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T4TypePortAhidden.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4TypePortAhidden.ForeColor = System.Drawing.Color.Black
        Me.T4TypePortAhidden.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.T4TypePortAhidden.Location = New System.Drawing.Point(335, 360)
        Me.T4TypePortAhidden.Name = "T4TypePortAhidden"
        Me.T4TypePortAhidden.Size = New System.Drawing.Size(96, 21)
        Me.T4TypePortAhidden.TabIndex = 76
        Me.T4TypePortAhidden.Text = "-"
        Me.T4TypePortAhidden.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T4TypePortAhidden.valrevexDisableBackColor = False
        Me.T4TypePortAhidden.valrevexDisableText = False
        Me.T4TypePortAhidden.valrevexDpName = "T4TypePortA"
        Me.T4TypePortAhidden.valrevexGrpIndex = 2
        Me.T4TypePortAhidden.Visible = False
        '
        'T4TypePortBhidden
        '
        Me.T4TypePortBhidden.BackColor = System.Drawing.SystemColors.Control
        Me.T4TypePortBhidden.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T4TypePortBhidden.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4TypePortBhidden.ForeColor = System.Drawing.Color.Black
        Me.T4TypePortBhidden.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.T4TypePortBhidden.Location = New System.Drawing.Point(226, 360)
        Me.T4TypePortBhidden.Name = "T4TypePortBhidden"
        Me.T4TypePortBhidden.Size = New System.Drawing.Size(96, 21)
        Me.T4TypePortBhidden.TabIndex = 74
        Me.T4TypePortBhidden.Text = "-"
        Me.T4TypePortBhidden.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T4TypePortBhidden.valrevexDisableBackColor = False
        Me.T4TypePortBhidden.valrevexDisableText = False
        Me.T4TypePortBhidden.valrevexDpName = "T4TypePortB"
        Me.T4TypePortBhidden.valrevexGrpIndex = 2
        Me.T4TypePortBhidden.Visible = False
        '
        'ClearCounters
        '
        Me.ClearCounters.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClearCounters.BackColor = System.Drawing.SystemColors.Control
        Me.ClearCounters.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearCounters.ForeColor = System.Drawing.Color.Black
        Me.ClearCounters.Location = New System.Drawing.Point(243, 288)
        Me.ClearCounters.Name = "ClearCounters"
        Me.ClearCounters.Size = New System.Drawing.Size(128, 21)
        Me.ClearCounters.TabIndex = 73
        Me.ClearCounters.Text = "Clear Counters"
        Me.ClearCounters.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearCounters.UseVisualStyleBackColor = False
        Me.ClearCounters.valrevexDisableBackColor = True
        Me.ClearCounters.valrevexDisableText = False
        Me.ClearCounters.valrevexDpName = "ClearCounters"
        Me.ClearCounters.valrevexGrpIndex = 3
        '
        'StatusPortA
        '
        Me.StatusPortA.BackColor = System.Drawing.SystemColors.Control
        Me.StatusPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusPortA.ForeColor = System.Drawing.Color.Black
        Me.StatusPortA.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.StatusPortA.Location = New System.Drawing.Point(160, 251)
        Me.StatusPortA.Name = "StatusPortA"
        Me.StatusPortA.Size = New System.Drawing.Size(128, 21)
        Me.StatusPortA.TabIndex = 67
        Me.StatusPortA.Text = "-"
        Me.StatusPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusPortA.valrevexDisableBackColor = False
        Me.StatusPortA.valrevexDisableText = False
        Me.StatusPortA.valrevexDpName = "StatusPortA"
        Me.StatusPortA.valrevexGrpIndex = 3
        '
        'StatusPortB
        '
        Me.StatusPortB.BackColor = System.Drawing.SystemColors.Control
        Me.StatusPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusPortB.ForeColor = System.Drawing.Color.Black
        Me.StatusPortB.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.StatusPortB.Location = New System.Drawing.Point(320, 251)
        Me.StatusPortB.Name = "StatusPortB"
        Me.StatusPortB.Size = New System.Drawing.Size(128, 21)
        Me.StatusPortB.TabIndex = 66
        Me.StatusPortB.Text = "-"
        Me.StatusPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusPortB.valrevexDisableBackColor = False
        Me.StatusPortB.valrevexDisableText = False
        Me.StatusPortB.valrevexDpName = "StatusPortB"
        Me.StatusPortB.valrevexGrpIndex = 3
        '
        'CViolationsPortB
        '
        Me.CViolationsPortB.BackColor = System.Drawing.SystemColors.Control
        Me.CViolationsPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CViolationsPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CViolationsPortB.ForeColor = System.Drawing.Color.Black
        Me.CViolationsPortB.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CViolationsPortB.Location = New System.Drawing.Point(320, 155)
        Me.CViolationsPortB.Name = "CViolationsPortB"
        Me.CViolationsPortB.Size = New System.Drawing.Size(128, 21)
        Me.CViolationsPortB.TabIndex = 65
        Me.CViolationsPortB.Text = "-"
        Me.CViolationsPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CViolationsPortB.valrevexDisableBackColor = False
        Me.CViolationsPortB.valrevexDisableText = True
        Me.CViolationsPortB.valrevexDpName = "CodeViolationsPortB"
        Me.CViolationsPortB.valrevexGrpIndex = 3
        '
        'CViolationsPortA
        '
        Me.CViolationsPortA.BackColor = System.Drawing.SystemColors.Control
        Me.CViolationsPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CViolationsPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CViolationsPortA.ForeColor = System.Drawing.Color.Black
        Me.CViolationsPortA.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CViolationsPortA.Location = New System.Drawing.Point(160, 155)
        Me.CViolationsPortA.Name = "CViolationsPortA"
        Me.CViolationsPortA.Size = New System.Drawing.Size(128, 21)
        Me.CViolationsPortA.TabIndex = 64
        Me.CViolationsPortA.Text = "-"
        Me.CViolationsPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CViolationsPortA.valrevexDisableBackColor = False
        Me.CViolationsPortA.valrevexDisableText = True
        Me.CViolationsPortA.valrevexDpName = "CodeViolationsPortA"
        Me.CViolationsPortA.valrevexGrpIndex = 3
        '
        'SaBitPortB
        '
        Me.SaBitPortB.BackColor = System.Drawing.SystemColors.Window
        Me.SaBitPortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SaBitPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaBitPortB.ForeColor = System.Drawing.Color.Black
        Me.SaBitPortB.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SaBitPortB.ItemHeight = 13
        Me.SaBitPortB.Location = New System.Drawing.Point(320, 87)
        Me.SaBitPortB.MaxDropDownItems = 15
        Me.SaBitPortB.Name = "SaBitPortB"
        Me.SaBitPortB.Size = New System.Drawing.Size(128, 21)
        Me.SaBitPortB.TabIndex = 63
        Me.SaBitPortB.valrevexDisableText = False
        Me.SaBitPortB.valrevexDpAdditionalValue = Nothing
        Me.SaBitPortB.valrevexDpMax = 0
        Me.SaBitPortB.valrevexDpMin = 0
        Me.SaBitPortB.valrevexDpName = "SaBit#PortB"
        Me.SaBitPortB.valrevexGrpIndex = 3
        '
        'FrameFormatPortB
        '
        Me.FrameFormatPortB.BackColor = System.Drawing.SystemColors.Window
        Me.FrameFormatPortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrameFormatPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFormatPortB.ForeColor = System.Drawing.Color.Black
        Me.FrameFormatPortB.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.FrameFormatPortB.ItemHeight = 13
        Me.FrameFormatPortB.Location = New System.Drawing.Point(320, 39)
        Me.FrameFormatPortB.MaxDropDownItems = 15
        Me.FrameFormatPortB.Name = "FrameFormatPortB"
        Me.FrameFormatPortB.Size = New System.Drawing.Size(128, 21)
        Me.FrameFormatPortB.TabIndex = 62
        Me.FrameFormatPortB.valrevexDisableText = False
        Me.FrameFormatPortB.valrevexDpAdditionalValue = Nothing
        Me.FrameFormatPortB.valrevexDpMax = 0
        Me.FrameFormatPortB.valrevexDpMin = 0
        Me.FrameFormatPortB.valrevexDpName = "FrameFormatPortB"
        Me.FrameFormatPortB.valrevexGrpIndex = 3
        '
        'LineCodePortB
        '
        Me.LineCodePortB.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodePortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodePortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodePortB.ForeColor = System.Drawing.Color.Black
        Me.LineCodePortB.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LineCodePortB.ItemHeight = 13
        Me.LineCodePortB.Location = New System.Drawing.Point(320, 63)
        Me.LineCodePortB.MaxDropDownItems = 15
        Me.LineCodePortB.Name = "LineCodePortB"
        Me.LineCodePortB.Size = New System.Drawing.Size(128, 21)
        Me.LineCodePortB.TabIndex = 61
        Me.LineCodePortB.valrevexDisableText = False
        Me.LineCodePortB.valrevexDpAdditionalValue = Nothing
        Me.LineCodePortB.valrevexDpMax = 0
        Me.LineCodePortB.valrevexDpMin = 0
        Me.LineCodePortB.valrevexDpName = "LineCodePortB"
        Me.LineCodePortB.valrevexGrpIndex = 3
        '
        'SaBitPortA
        '
        Me.SaBitPortA.BackColor = System.Drawing.SystemColors.Window
        Me.SaBitPortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SaBitPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaBitPortA.ForeColor = System.Drawing.Color.Black
        Me.SaBitPortA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SaBitPortA.ItemHeight = 13
        Me.SaBitPortA.Location = New System.Drawing.Point(160, 87)
        Me.SaBitPortA.MaxDropDownItems = 15
        Me.SaBitPortA.Name = "SaBitPortA"
        Me.SaBitPortA.Size = New System.Drawing.Size(128, 21)
        Me.SaBitPortA.TabIndex = 60
        Me.SaBitPortA.valrevexDisableText = False
        Me.SaBitPortA.valrevexDpAdditionalValue = Nothing
        Me.SaBitPortA.valrevexDpMax = 0
        Me.SaBitPortA.valrevexDpMin = 0
        Me.SaBitPortA.valrevexDpName = "SaBit#PortA"
        Me.SaBitPortA.valrevexGrpIndex = 3
        '
        'FrameFormatPortA
        '
        Me.FrameFormatPortA.BackColor = System.Drawing.SystemColors.Window
        Me.FrameFormatPortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrameFormatPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFormatPortA.ForeColor = System.Drawing.Color.Black
        Me.FrameFormatPortA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.FrameFormatPortA.ItemHeight = 13
        Me.FrameFormatPortA.Location = New System.Drawing.Point(160, 39)
        Me.FrameFormatPortA.MaxDropDownItems = 15
        Me.FrameFormatPortA.Name = "FrameFormatPortA"
        Me.FrameFormatPortA.Size = New System.Drawing.Size(128, 21)
        Me.FrameFormatPortA.TabIndex = 59
        Me.FrameFormatPortA.valrevexDisableText = False
        Me.FrameFormatPortA.valrevexDpAdditionalValue = Nothing
        Me.FrameFormatPortA.valrevexDpMax = 0
        Me.FrameFormatPortA.valrevexDpMin = 0
        Me.FrameFormatPortA.valrevexDpName = "FrameFormatPortA"
        Me.FrameFormatPortA.valrevexGrpIndex = 3
        '
        'LineCodePortA
        '
        Me.LineCodePortA.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodePortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodePortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodePortA.ForeColor = System.Drawing.Color.Black
        Me.LineCodePortA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LineCodePortA.ItemHeight = 13
        Me.LineCodePortA.Location = New System.Drawing.Point(160, 63)
        Me.LineCodePortA.MaxDropDownItems = 15
        Me.LineCodePortA.Name = "LineCodePortA"
        Me.LineCodePortA.Size = New System.Drawing.Size(128, 21)
        Me.LineCodePortA.TabIndex = 58
        Me.LineCodePortA.valrevexDisableText = False
        Me.LineCodePortA.valrevexDpAdditionalValue = Nothing
        Me.LineCodePortA.valrevexDpMax = 0
        Me.LineCodePortA.valrevexDpMin = 0
        Me.LineCodePortA.valrevexDpName = "LineCodePortA"
        Me.LineCodePortA.valrevexGrpIndex = 3
        '
        'FASErrorsPortB
        '
        Me.FASErrorsPortB.BackColor = System.Drawing.SystemColors.Control
        Me.FASErrorsPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FASErrorsPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FASErrorsPortB.ForeColor = System.Drawing.Color.Black
        Me.FASErrorsPortB.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FASErrorsPortB.Location = New System.Drawing.Point(320, 203)
        Me.FASErrorsPortB.Name = "FASErrorsPortB"
        Me.FASErrorsPortB.Size = New System.Drawing.Size(128, 21)
        Me.FASErrorsPortB.TabIndex = 57
        Me.FASErrorsPortB.Text = "-"
        Me.FASErrorsPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FASErrorsPortB.valrevexDisableBackColor = False
        Me.FASErrorsPortB.valrevexDisableText = False
        Me.FASErrorsPortB.valrevexDpName = "FASErrorsPortB"
        Me.FASErrorsPortB.valrevexGrpIndex = 3
        '
        'BPViolationsPortB
        '
        Me.BPViolationsPortB.BackColor = System.Drawing.SystemColors.Control
        Me.BPViolationsPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BPViolationsPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPViolationsPortB.ForeColor = System.Drawing.Color.Black
        Me.BPViolationsPortB.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.BPViolationsPortB.Location = New System.Drawing.Point(320, 179)
        Me.BPViolationsPortB.Name = "BPViolationsPortB"
        Me.BPViolationsPortB.Size = New System.Drawing.Size(128, 21)
        Me.BPViolationsPortB.TabIndex = 56
        Me.BPViolationsPortB.Text = "-"
        Me.BPViolationsPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BPViolationsPortB.valrevexDisableBackColor = False
        Me.BPViolationsPortB.valrevexDisableText = True
        Me.BPViolationsPortB.valrevexDpName = "BipolarViolationsPortB"
        Me.BPViolationsPortB.valrevexGrpIndex = 3
        '
        'SSMinPortB
        '
        Me.SSMinPortB.BackColor = System.Drawing.SystemColors.Control
        Me.SSMinPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMinPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMinPortB.ForeColor = System.Drawing.Color.Black
        Me.SSMinPortB.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SSMinPortB.Location = New System.Drawing.Point(320, 111)
        Me.SSMinPortB.Name = "SSMinPortB"
        Me.SSMinPortB.Size = New System.Drawing.Size(128, 21)
        Me.SSMinPortB.TabIndex = 55
        Me.SSMinPortB.Text = "-"
        Me.SSMinPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMinPortB.valrevexDisableBackColor = False
        Me.SSMinPortB.valrevexDisableText = False
        Me.SSMinPortB.valrevexDpName = "SSM-inPortB"
        Me.SSMinPortB.valrevexGrpIndex = 3
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(320, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 16)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Port B"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(160, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 16)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "Port A"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FASErrorsPortA
        '
        Me.FASErrorsPortA.BackColor = System.Drawing.SystemColors.Control
        Me.FASErrorsPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FASErrorsPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FASErrorsPortA.ForeColor = System.Drawing.Color.Black
        Me.FASErrorsPortA.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FASErrorsPortA.Location = New System.Drawing.Point(160, 203)
        Me.FASErrorsPortA.Name = "FASErrorsPortA"
        Me.FASErrorsPortA.Size = New System.Drawing.Size(128, 21)
        Me.FASErrorsPortA.TabIndex = 32
        Me.FASErrorsPortA.Text = "-"
        Me.FASErrorsPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FASErrorsPortA.valrevexDisableBackColor = False
        Me.FASErrorsPortA.valrevexDisableText = False
        Me.FASErrorsPortA.valrevexDpName = "FASErrorsPortA"
        Me.FASErrorsPortA.valrevexGrpIndex = 3
        '
        'BPViolationsPortA
        '
        Me.BPViolationsPortA.BackColor = System.Drawing.SystemColors.Control
        Me.BPViolationsPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BPViolationsPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPViolationsPortA.ForeColor = System.Drawing.Color.Black
        Me.BPViolationsPortA.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.BPViolationsPortA.Location = New System.Drawing.Point(160, 179)
        Me.BPViolationsPortA.Name = "BPViolationsPortA"
        Me.BPViolationsPortA.Size = New System.Drawing.Size(128, 21)
        Me.BPViolationsPortA.TabIndex = 31
        Me.BPViolationsPortA.Text = "-"
        Me.BPViolationsPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BPViolationsPortA.valrevexDisableBackColor = False
        Me.BPViolationsPortA.valrevexDisableText = True
        Me.BPViolationsPortA.valrevexDpName = "BipolarViolationsPortA"
        Me.BPViolationsPortA.valrevexGrpIndex = 3
        '
        'SSMinPortA
        '
        Me.SSMinPortA.BackColor = System.Drawing.SystemColors.Control
        Me.SSMinPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMinPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMinPortA.ForeColor = System.Drawing.Color.Black
        Me.SSMinPortA.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SSMinPortA.Location = New System.Drawing.Point(160, 111)
        Me.SSMinPortA.Name = "SSMinPortA"
        Me.SSMinPortA.Size = New System.Drawing.Size(128, 21)
        Me.SSMinPortA.TabIndex = 29
        Me.SSMinPortA.Text = "-"
        Me.SSMinPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMinPortA.valrevexDisableBackColor = False
        Me.SSMinPortA.valrevexDisableText = False
        Me.SSMinPortA.valrevexDpName = "SSM-inPortA"
        Me.SSMinPortA.valrevexGrpIndex = 3
        '
        'lblSaBitPort
        '
        Me.lblSaBitPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaBitPort.Location = New System.Drawing.Point(7, 87)
        Me.lblSaBitPort.Name = "lblSaBitPort"
        Me.lblSaBitPort.Size = New System.Drawing.Size(169, 21)
        Me.lblSaBitPort.TabIndex = 3
        Me.lblSaBitPort.Text = "Sa bit# used for SSM-in"
        Me.lblSaBitPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSaBitPort.valrevexDpName = "SaBit#PortA"
        Me.lblSaBitPort.valrevexGrpIndex = 3
        '
        'lblLineCodePort
        '
        Me.lblLineCodePort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineCodePort.Location = New System.Drawing.Point(7, 63)
        Me.lblLineCodePort.Name = "lblLineCodePort"
        Me.lblLineCodePort.Size = New System.Drawing.Size(169, 21)
        Me.lblLineCodePort.TabIndex = 1
        Me.lblLineCodePort.Text = "Line Code"
        Me.lblLineCodePort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineCodePort.valrevexDpName = "LineCodePortA"
        Me.lblLineCodePort.valrevexGrpIndex = 3
        '
        'lblFrameFormatPort
        '
        Me.lblFrameFormatPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrameFormatPort.Location = New System.Drawing.Point(7, 39)
        Me.lblFrameFormatPort.Name = "lblFrameFormatPort"
        Me.lblFrameFormatPort.Size = New System.Drawing.Size(169, 21)
        Me.lblFrameFormatPort.TabIndex = 0
        Me.lblFrameFormatPort.Text = "Frame Format"
        Me.lblFrameFormatPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrameFormatPort.valrevexDpName = "FrameFormatPortA"
        Me.lblFrameFormatPort.valrevexGrpIndex = 3
        '
        'lblFASErrorsPort
        '
        Me.lblFASErrorsPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFASErrorsPort.Location = New System.Drawing.Point(8, 203)
        Me.lblFASErrorsPort.Name = "lblFASErrorsPort"
        Me.lblFASErrorsPort.Size = New System.Drawing.Size(168, 21)
        Me.lblFASErrorsPort.TabIndex = 70
        Me.lblFASErrorsPort.Text = "FAS Errors"
        Me.lblFASErrorsPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFASErrorsPort.valrevexDpName = "FASErrorsPortA"
        Me.lblFASErrorsPort.valrevexGrpIndex = 3
        '
        'lblBPViolationsPort
        '
        Me.lblBPViolationsPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBPViolationsPort.Location = New System.Drawing.Point(8, 179)
        Me.lblBPViolationsPort.Name = "lblBPViolationsPort"
        Me.lblBPViolationsPort.Size = New System.Drawing.Size(168, 21)
        Me.lblBPViolationsPort.TabIndex = 69
        Me.lblBPViolationsPort.Text = "Bipolar Violations"
        Me.lblBPViolationsPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBPViolationsPort.valrevexDpName = "BipolarViolationsPortA"
        Me.lblBPViolationsPort.valrevexGrpIndex = 3
        '
        'lblCViolationsPort
        '
        Me.lblCViolationsPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCViolationsPort.Location = New System.Drawing.Point(8, 155)
        Me.lblCViolationsPort.Name = "lblCViolationsPort"
        Me.lblCViolationsPort.Size = New System.Drawing.Size(168, 21)
        Me.lblCViolationsPort.TabIndex = 68
        Me.lblCViolationsPort.Text = "Code Violations"
        Me.lblCViolationsPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCViolationsPort.valrevexDpName = "CodeViolationsPortA"
        Me.lblCViolationsPort.valrevexGrpIndex = 3
        '
        'lblSSMinPort
        '
        Me.lblSSMinPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSMinPort.Location = New System.Drawing.Point(8, 111)
        Me.lblSSMinPort.Name = "lblSSMinPort"
        Me.lblSSMinPort.Size = New System.Drawing.Size(168, 21)
        Me.lblSSMinPort.TabIndex = 71
        Me.lblSSMinPort.Text = "SSM-in"
        Me.lblSSMinPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSSMinPort.valrevexDpName = "SSM-inPortA"
        Me.lblSSMinPort.valrevexGrpIndex = 3
        '
        'lblStatusPort
        '
        Me.lblStatusPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusPort.Location = New System.Drawing.Point(8, 251)
        Me.lblStatusPort.Name = "lblStatusPort"
        Me.lblStatusPort.Size = New System.Drawing.Size(168, 21)
        Me.lblStatusPort.TabIndex = 72
        Me.lblStatusPort.Text = "Status"
        Me.lblStatusPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatusPort.valrevexDpName = "StatusPortA"
        Me.lblStatusPort.valrevexGrpIndex = 3
        '
        'TSYNC_
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "TSYNC_"
        Me.Size = New System.Drawing.Size(500, 445)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbStatusServiceUnit.ResumeLayout(False)
        Me.grbStatusNode.ResumeLayout(False)
        Me.grbStatusNMS.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabSyncOutputs.ResumeLayout(False)
        Me.grbOutputClockSupply.ResumeLayout(False)
        Me.grbSetupNode.ResumeLayout(False)
        Me.TabE1Interface.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
