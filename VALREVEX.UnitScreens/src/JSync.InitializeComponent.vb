Imports VALREVEXControls

Partial Public Class JSync
    Inherits UnitBaseControl

#Region "Component Designer generated code"

    ' NOTE: The following procedure is required by the Control Designer 
    ' It can be modified using the Control Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabMain = New System.Windows.Forms.TabPage()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.Shelf = New VALREVEXControls.valrevexSpinBoxInt()
        Me.Slot = New VALREVEXControls.valrevexSpinBoxInt()
        Me.Rack = New VALREVEXControls.valrevexSpinBoxInt()
        Me.lblSlot = New VALREVEXControls.valrevexHeader()
        Me.lblShelf = New VALREVEXControls.valrevexHeader()
        Me.lblRack = New VALREVEXControls.valrevexHeader()
        Me.grbClockSrcSetup = New System.Windows.Forms.GroupBox()
        Me.FmtB = New VALREVEXControls.valrevexLabel()
        Me.FmtA = New VALREVEXControls.valrevexLabel()
        Me.cmdReboot = New System.Windows.Forms.Button()
        Me.Reboot = New VALREVEXControls.valrevexComboBox()
        Me.ForceBocB = New VALREVEXControls.valrevexComboBox()
        Me.PriorityB = New VALREVEXControls.valrevexComboBox()
        Me.PriorityA = New VALREVEXControls.valrevexComboBox()
        Me.TypeLineRight = New VALREVEXControls.valrevexComboBox()
        Me.TypeLineLeft = New VALREVEXControls.valrevexComboBox()
        Me.TypeB = New VALREVEXControls.valrevexComboBox()
        Me.TypeA = New VALREVEXControls.valrevexComboBox()
        Me.StatusB = New VALREVEXControls.valrevexLabel()
        Me.StatusLineR = New VALREVEXControls.valrevexLabel()
        Me.StatusLineL = New VALREVEXControls.valrevexLabel()
        Me.lblForceSSM = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblSSM = New System.Windows.Forms.Label()
        Me.lblPriority = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblInput = New System.Windows.Forms.Label()
        Me.lblTypeA = New VALREVEXControls.valrevexHeader()
        Me.lblTypeB = New VALREVEXControls.valrevexHeader()
        Me.lblTypeLineRight = New VALREVEXControls.valrevexHeader()
        Me.lblTypeLineLeft = New VALREVEXControls.valrevexHeader()
        Me.ForceBocA = New VALREVEXControls.valrevexComboBox()
        Me.SsmA = New VALREVEXControls.valrevexLabel()
        Me.SsmBC = New VALREVEXControls.valrevexLabel()
        Me.SSMLineR = New VALREVEXControls.valrevexLabel()
        Me.ClkokR = New VALREVEXControls.valrevexLabel()
        Me.SSMLineL = New VALREVEXControls.valrevexLabel()
        Me.ClkokL = New VALREVEXControls.valrevexLabel()
        Me.ClkokBitsA = New VALREVEXControls.valrevexLabel()
        Me.ClkokBitsB = New VALREVEXControls.valrevexLabel()
        Me.StatusA = New VALREVEXControls.valrevexLabel()
        Me.grbShelfClockSupply = New System.Windows.Forms.GroupBox()
        Me.ShelfClockStatus = New VALREVEXControls.valrevexLabel()
        Me.lblClkOkMode = New VALREVEXControls.valrevexHeader()
        Me.ClkokMode = New VALREVEXControls.valrevexCheckBox()
        Me.ShelfClockEnable = New VALREVEXControls.valrevexCheckBox()
        Me.lblSSMEnabled = New VALREVEXControls.valrevexHeader()
        Me.lblShelfClockStatus = New VALREVEXControls.valrevexHeader()
        Me.ShelfForceSource = New VALREVEXControls.valrevexComboBox()
        Me.SSMtoR = New VALREVEXControls.valrevexLabel()
        Me.Sep1 = New System.Windows.Forms.Label()
        Me.ShelfFreqOffset = New VALREVEXControls.valrevexLabel()
        Me.ShelfClockSource = New VALREVEXControls.valrevexLabel()
        Me.lblShelfClockSource = New VALREVEXControls.valrevexHeader()
        Me.lblShelfFreqOffset = New VALREVEXControls.valrevexHeader()
        Me.lblShelfForceSource = New VALREVEXControls.valrevexHeader()
        Me.NonRevertEnabled = New VALREVEXControls.valrevexCheckBox()
        Me.ClkokToR = New VALREVEXControls.valrevexLabel()
        Me.lblSSMtoL = New VALREVEXControls.valrevexHeader()
        Me.lblClkokToL = New VALREVEXControls.valrevexHeader()
        Me.lblSSMtoR = New VALREVEXControls.valrevexHeader()
        Me.lblClkoktoR = New VALREVEXControls.valrevexHeader()
        Me.SSMtoL = New VALREVEXControls.valrevexLabel()
        Me.ClkoktoL = New VALREVEXControls.valrevexLabel()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitTemperature = New VALREVEXControls.valrevexLabel()
        Me.Paddleboard = New VALREVEXControls.valrevexLabel()
        Me.UnitStatus = New VALREVEXControls.valrevexLabel()
        Me.lblUnitTemperature = New VALREVEXControls.valrevexHeader()
        Me.lblPaddleboard = New VALREVEXControls.valrevexHeader()
        Me.lblUnitStatus = New VALREVEXControls.valrevexHeader()
        Me.grbUnitSetup = New System.Windows.Forms.GroupBox()
        Me.OperationMode = New VALREVEXControls.valrevexComboBox()
        Me.lblOperationMode = New VALREVEXControls.valrevexHeader()
        Me.TabSyncOutputs = New System.Windows.Forms.TabPage()
        Me.grbOutputClockSupply = New System.Windows.Forms.GroupBox()
        Me.clkokmd = New VALREVEXControls.valrevexCheckBox()
        Me.TypeBin = New VALREVEXControls.valrevexLabel()
        Me.FormatB = New VALREVEXControls.valrevexLabel()
        Me.FormatA = New VALREVEXControls.valrevexLabel()
        Me.IqlVer = New VALREVEXControls.valrevexLabel()
        Me.T4BocPortB = New VALREVEXControls.valrevexLabel()
        Me.T4BocPortA = New VALREVEXControls.valrevexLabel()
        Me.T4ForceBocPortA = New VALREVEXControls.valrevexComboBox()
        Me.T4ForceBocPortB = New VALREVEXControls.valrevexComboBox()
        Me.BitsOutPayload = New System.Windows.Forms.Label()
        Me.BitsOutSsm = New System.Windows.Forms.Label()
        Me.BitsOutForceSsm = New System.Windows.Forms.Label()
        Me.BitsOutputPort = New System.Windows.Forms.Label()
        Me.T4Source = New VALREVEXControls.valrevexComboBox()
        Me.T4TypePortA = New VALREVEXControls.valrevexComboBox()
        Me.T4TypePortB = New VALREVEXControls.valrevexComboBox()
        Me.lblT4TypePortB = New VALREVEXControls.valrevexHeader()
        Me.lblT4TypePortA = New VALREVEXControls.valrevexHeader()
        Me.lblT4Source = New VALREVEXControls.valrevexHeader()
        Me.BitsOutType = New System.Windows.Forms.Label()
        Me.T4PayloadPortB = New VALREVEXControls.valrevexComboBox()
        Me.PayloadB = New System.Windows.Forms.Label()
        Me.T4PayloadPortA = New VALREVEXControls.valrevexComboBox()
        Me.PayloadA = New System.Windows.Forms.Label()
        Me.grbIstSetup = New System.Windows.Forms.GroupBox()
        Me.CoutEnabled = New VALREVEXControls.valrevexComboBox()
        Me.IstPort = New System.Windows.Forms.Label()
        Me.TieSSM = New VALREVEXControls.valrevexLabel()
        Me.TieForceSSM = New VALREVEXControls.valrevexComboBox()
        Me.lblTieForceSSM = New VALREVEXControls.valrevexHeader()
        Me.lblTieSSM = New VALREVEXControls.valrevexHeader()
        Me.lblCOut = New VALREVEXControls.valrevexHeader()
        Me.lblCOutEnabled = New VALREVEXControls.valrevexHeader()
        Me.TabT1Interface = New System.Windows.Forms.TabPage()
        Me.grbT1Setup = New System.Windows.Forms.GroupBox()
        Me.PortAOutType = New VALREVEXControls.valrevexLabel()
        Me.PortBOutType = New VALREVEXControls.valrevexLabel()
        Me.PortAType = New VALREVEXControls.valrevexLabel()
        Me.PortBType = New VALREVEXControls.valrevexLabel()
        Me.T4TypePortAhidden = New VALREVEXControls.valrevexLabel()
        Me.T4TypePortBhidden = New VALREVEXControls.valrevexLabel()
        Me.ClearCounters = New VALREVEXControls.valrevexCheckBox()
        Me.StatusPortA = New VALREVEXControls.valrevexLabel()
        Me.StatusPortB = New VALREVEXControls.valrevexLabel()
        Me.CViolationsPortB = New VALREVEXControls.valrevexLabel()
        Me.CViolationsPortA = New VALREVEXControls.valrevexLabel()
        Me.LboPortB = New VALREVEXControls.valrevexComboBox()
        Me.FrameFormatPortB = New VALREVEXControls.valrevexComboBox()
        Me.LineCodePortB = New VALREVEXControls.valrevexComboBox()
        Me.LboPortA = New VALREVEXControls.valrevexComboBox()
        Me.FrameFormatPortA = New VALREVEXControls.valrevexComboBox()
        Me.LineCodePortA = New VALREVEXControls.valrevexComboBox()
        Me.FOSErrorsPortB = New VALREVEXControls.valrevexLabel()
        Me.BPViolationsPortB = New VALREVEXControls.valrevexLabel()
        Me.BocinPortB = New VALREVEXControls.valrevexLabel()
        Me.T1PortB = New System.Windows.Forms.Label()
        Me.T1PortA = New System.Windows.Forms.Label()
        Me.FOSErrorsPortA = New VALREVEXControls.valrevexLabel()
        Me.BPViolationsPortA = New VALREVEXControls.valrevexLabel()
        Me.BocinPortA = New VALREVEXControls.valrevexLabel()
        Me.lblLBO = New VALREVEXControls.valrevexHeader()
        Me.lblLineCodePort = New VALREVEXControls.valrevexHeader()
        Me.lblFrameFormatPort = New VALREVEXControls.valrevexHeader()
        Me.lblFOSErrorsPort = New VALREVEXControls.valrevexHeader()
        Me.lblBPViolationsPort = New VALREVEXControls.valrevexHeader()
        Me.lblCViolationsPort = New VALREVEXControls.valrevexHeader()
        Me.lblBOCinPort = New VALREVEXControls.valrevexHeader()
        Me.lblStatusPort = New VALREVEXControls.valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.TabMain.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbClockSrcSetup.SuspendLayout()
        Me.grbShelfClockSupply.SuspendLayout()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbUnitSetup.SuspendLayout()
        Me.TabSyncOutputs.SuspendLayout()
        Me.grbOutputClockSupply.SuspendLayout()
        Me.grbIstSetup.SuspendLayout()
        Me.TabT1Interface.SuspendLayout()
        Me.grbT1Setup.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(507, 24)
        Me.lblUnitName.TabIndex = 0
        Me.lblUnitName.Text = "External Sync Unit (86480-11)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 398)
        Me.lblHelp.Size = New System.Drawing.Size(507, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabMain)
        Me.MainTabControl.Controls.Add(Me.TabSyncOutputs)
        Me.MainTabControl.Controls.Add(Me.TabT1Interface)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(508, 370)
        Me.MainTabControl.TabIndex = 16
        '
        'TabMain
        '
        Me.TabMain.Controls.Add(Me.grbLocation)
        Me.TabMain.Controls.Add(Me.grbClockSrcSetup)
        Me.TabMain.Controls.Add(Me.grbShelfClockSupply)
        Me.TabMain.Controls.Add(Me.grbUnitMonitor)
        Me.TabMain.Controls.Add(Me.grbUnitSetup)
        Me.TabMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabMain.Location = New System.Drawing.Point(4, 23)
        Me.TabMain.Name = "TabMain"
        Me.TabMain.Size = New System.Drawing.Size(500, 343)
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
        Me.grbLocation.Location = New System.Drawing.Point(6, 296)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(248, 43)
        Me.grbLocation.TabIndex = 561
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        Me.grbLocation.Visible = False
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
        'grbClockSrcSetup
        '
        Me.grbClockSrcSetup.Controls.Add(Me.FmtB)
        Me.grbClockSrcSetup.Controls.Add(Me.FmtA)
        Me.grbClockSrcSetup.Controls.Add(Me.cmdReboot)
        Me.grbClockSrcSetup.Controls.Add(Me.Reboot)
        Me.grbClockSrcSetup.Controls.Add(Me.ForceBocB)
        Me.grbClockSrcSetup.Controls.Add(Me.PriorityB)
        Me.grbClockSrcSetup.Controls.Add(Me.PriorityA)
        Me.grbClockSrcSetup.Controls.Add(Me.TypeLineRight)
        Me.grbClockSrcSetup.Controls.Add(Me.TypeLineLeft)
        Me.grbClockSrcSetup.Controls.Add(Me.TypeB)
        Me.grbClockSrcSetup.Controls.Add(Me.TypeA)
        Me.grbClockSrcSetup.Controls.Add(Me.StatusB)
        Me.grbClockSrcSetup.Controls.Add(Me.StatusLineR)
        Me.grbClockSrcSetup.Controls.Add(Me.StatusLineL)
        Me.grbClockSrcSetup.Controls.Add(Me.lblForceSSM)
        Me.grbClockSrcSetup.Controls.Add(Me.lblStatus)
        Me.grbClockSrcSetup.Controls.Add(Me.lblSSM)
        Me.grbClockSrcSetup.Controls.Add(Me.lblPriority)
        Me.grbClockSrcSetup.Controls.Add(Me.lblType)
        Me.grbClockSrcSetup.Controls.Add(Me.lblInput)
        Me.grbClockSrcSetup.Controls.Add(Me.lblTypeA)
        Me.grbClockSrcSetup.Controls.Add(Me.lblTypeB)
        Me.grbClockSrcSetup.Controls.Add(Me.lblTypeLineRight)
        Me.grbClockSrcSetup.Controls.Add(Me.lblTypeLineLeft)
        Me.grbClockSrcSetup.Controls.Add(Me.ForceBocA)
        Me.grbClockSrcSetup.Controls.Add(Me.SsmA)
        Me.grbClockSrcSetup.Controls.Add(Me.SsmBC)
        Me.grbClockSrcSetup.Controls.Add(Me.SSMLineR)
        Me.grbClockSrcSetup.Controls.Add(Me.ClkokR)
        Me.grbClockSrcSetup.Controls.Add(Me.SSMLineL)
        Me.grbClockSrcSetup.Controls.Add(Me.ClkokL)
        Me.grbClockSrcSetup.Controls.Add(Me.ClkokBitsA)
        Me.grbClockSrcSetup.Controls.Add(Me.ClkokBitsB)
        Me.grbClockSrcSetup.Controls.Add(Me.StatusA)
        Me.grbClockSrcSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbClockSrcSetup.Location = New System.Drawing.Point(6, 4)
        Me.grbClockSrcSetup.Name = "grbClockSrcSetup"
        Me.grbClockSrcSetup.Size = New System.Drawing.Size(489, 124)
        Me.grbClockSrcSetup.TabIndex = 9
        Me.grbClockSrcSetup.TabStop = False
        Me.grbClockSrcSetup.Text = " Clock Source Setup"
        '
        'FmtB
        '
        Me.FmtB.BackColor = System.Drawing.SystemColors.Control
        Me.FmtB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FmtB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FmtB.ForeColor = System.Drawing.Color.Black
        Me.FmtB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FmtB.Location = New System.Drawing.Point(176, 96)
        Me.FmtB.Name = "FmtB"
        Me.FmtB.Size = New System.Drawing.Size(12, 12)
        Me.FmtB.TabIndex = 71
        Me.FmtB.Text = "-"
        Me.FmtB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FmtB.valrevexDisableBackColor = False
        Me.FmtB.valrevexDisableText = False
        Me.FmtB.valrevexDpName = "FrameFormatB"
        Me.FmtB.valrevexGrpIndex = 1
        Me.FmtB.Visible = False
        '
        'FmtA
        '
        Me.FmtA.BackColor = System.Drawing.SystemColors.Control
        Me.FmtA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FmtA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FmtA.ForeColor = System.Drawing.Color.Black
        Me.FmtA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FmtA.Location = New System.Drawing.Point(160, 96)
        Me.FmtA.Name = "FmtA"
        Me.FmtA.Size = New System.Drawing.Size(12, 12)
        Me.FmtA.TabIndex = 70
        Me.FmtA.Text = "-"
        Me.FmtA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FmtA.valrevexDisableBackColor = False
        Me.FmtA.valrevexDisableText = False
        Me.FmtA.valrevexDpName = "FrameFormatA"
        Me.FmtA.valrevexGrpIndex = 1
        Me.FmtA.Visible = False
        '
        'cmdReboot
        '
        Me.cmdReboot.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdReboot.Location = New System.Drawing.Point(310, 80)
        Me.cmdReboot.Name = "cmdReboot"
        Me.cmdReboot.Size = New System.Drawing.Size(75, 40)
        Me.cmdReboot.TabIndex = 65
        Me.cmdReboot.Text = "Remote Reboot"
        Me.cmdReboot.Visible = False
        '
        'Reboot
        '
        Me.Reboot.BackColor = System.Drawing.SystemColors.Window
        Me.Reboot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Reboot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reboot.ForeColor = System.Drawing.Color.Black
        Me.Reboot.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.Reboot.ItemHeight = 13
        Me.Reboot.Location = New System.Drawing.Point(176, 80)
        Me.Reboot.MaxDropDownItems = 15
        Me.Reboot.Name = "Reboot"
        Me.Reboot.Size = New System.Drawing.Size(12, 21)
        Me.Reboot.TabIndex = 64
        Me.Reboot.valrevexDisableText = False
        Me.Reboot.valrevexDpAdditionalValue = Nothing
        Me.Reboot.valrevexDpMax = 0
        Me.Reboot.valrevexDpMin = 0
        Me.Reboot.valrevexDpName = "Reboot"
        Me.Reboot.valrevexGrpIndex = 1
        Me.Reboot.Visible = False
        '
        'ForceBocB
        '
        Me.ForceBocB.BackColor = System.Drawing.SystemColors.Window
        Me.ForceBocB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceBocB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceBocB.ForeColor = System.Drawing.Color.Black
        Me.ForceBocB.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.ForceBocB.ItemHeight = 13
        Me.ForceBocB.Location = New System.Drawing.Point(294, 52)
        Me.ForceBocB.MaxDropDownItems = 15
        Me.ForceBocB.Name = "ForceBocB"
        Me.ForceBocB.Size = New System.Drawing.Size(105, 21)
        Me.ForceBocB.TabIndex = 62
        Me.ForceBocB.valrevexDisableText = False
        Me.ForceBocB.valrevexDpAdditionalValue = Nothing
        Me.ForceBocB.valrevexDpMax = 0
        Me.ForceBocB.valrevexDpMin = 0
        Me.ForceBocB.valrevexDpName = "PortBQLForce"
        Me.ForceBocB.valrevexGrpIndex = 1
        '
        'PriorityB
        '
        Me.PriorityB.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityB.ForeColor = System.Drawing.Color.Black
        Me.PriorityB.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.PriorityB.ItemHeight = 13
        Me.PriorityB.Location = New System.Drawing.Point(156, 52)
        Me.PriorityB.MaxDropDownItems = 15
        Me.PriorityB.Name = "PriorityB"
        Me.PriorityB.Size = New System.Drawing.Size(44, 21)
        Me.PriorityB.TabIndex = 60
        Me.PriorityB.valrevexDisableText = False
        Me.PriorityB.valrevexDpAdditionalValue = Nothing
        Me.PriorityB.valrevexDpMax = 0
        Me.PriorityB.valrevexDpMin = 0
        Me.PriorityB.valrevexDpName = "PortBPriority"
        Me.PriorityB.valrevexGrpIndex = 1
        '
        'PriorityA
        '
        Me.PriorityA.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityA.ForeColor = System.Drawing.Color.Black
        Me.PriorityA.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.PriorityA.ItemHeight = 13
        Me.PriorityA.Location = New System.Drawing.Point(156, 30)
        Me.PriorityA.MaxDropDownItems = 15
        Me.PriorityA.Name = "PriorityA"
        Me.PriorityA.Size = New System.Drawing.Size(44, 21)
        Me.PriorityA.TabIndex = 59
        Me.PriorityA.valrevexDisableText = False
        Me.PriorityA.valrevexDpAdditionalValue = Nothing
        Me.PriorityA.valrevexDpMax = 0
        Me.PriorityA.valrevexDpMin = 0
        Me.PriorityA.valrevexDpName = "PortAPriority"
        Me.PriorityA.valrevexGrpIndex = 1
        '
        'TypeLineRight
        '
        Me.TypeLineRight.BackColor = System.Drawing.SystemColors.Window
        Me.TypeLineRight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TypeLineRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLineRight.ForeColor = System.Drawing.Color.Black
        Me.TypeLineRight.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.TypeLineRight.ItemHeight = 13
        Me.TypeLineRight.Location = New System.Drawing.Point(48, 96)
        Me.TypeLineRight.MaxDropDownItems = 15
        Me.TypeLineRight.Name = "TypeLineRight"
        Me.TypeLineRight.Size = New System.Drawing.Size(108, 21)
        Me.TypeLineRight.TabIndex = 58
        Me.TypeLineRight.valrevexDisableText = False
        Me.TypeLineRight.valrevexDpAdditionalValue = Nothing
        Me.TypeLineRight.valrevexDpMax = 0
        Me.TypeLineRight.valrevexDpMin = 0
        Me.TypeLineRight.valrevexDpName = "LineRightEnabled"
        Me.TypeLineRight.valrevexGrpIndex = 1
        '
        'TypeLineLeft
        '
        Me.TypeLineLeft.BackColor = System.Drawing.SystemColors.Window
        Me.TypeLineLeft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TypeLineLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLineLeft.ForeColor = System.Drawing.Color.Black
        Me.TypeLineLeft.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.TypeLineLeft.ItemHeight = 13
        Me.TypeLineLeft.Location = New System.Drawing.Point(48, 74)
        Me.TypeLineLeft.MaxDropDownItems = 15
        Me.TypeLineLeft.Name = "TypeLineLeft"
        Me.TypeLineLeft.Size = New System.Drawing.Size(108, 21)
        Me.TypeLineLeft.TabIndex = 57
        Me.TypeLineLeft.valrevexDisableText = False
        Me.TypeLineLeft.valrevexDpAdditionalValue = Nothing
        Me.TypeLineLeft.valrevexDpMax = 0
        Me.TypeLineLeft.valrevexDpMin = 0
        Me.TypeLineLeft.valrevexDpName = "LineLeftEnabled"
        Me.TypeLineLeft.valrevexGrpIndex = 1
        '
        'TypeB
        '
        Me.TypeB.BackColor = System.Drawing.SystemColors.Window
        Me.TypeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TypeB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeB.ForeColor = System.Drawing.Color.Black
        Me.TypeB.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.TypeB.ItemHeight = 13
        Me.TypeB.Location = New System.Drawing.Point(48, 52)
        Me.TypeB.MaxDropDownItems = 15
        Me.TypeB.Name = "TypeB"
        Me.TypeB.Size = New System.Drawing.Size(108, 21)
        Me.TypeB.TabIndex = 56
        Me.TypeB.valrevexDisableText = False
        Me.TypeB.valrevexDpAdditionalValue = Nothing
        Me.TypeB.valrevexDpMax = 0
        Me.TypeB.valrevexDpMin = 0
        Me.TypeB.valrevexDpName = "PortBType"
        Me.TypeB.valrevexGrpIndex = 1
        '
        'TypeA
        '
        Me.TypeA.BackColor = System.Drawing.SystemColors.Window
        Me.TypeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TypeA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeA.ForeColor = System.Drawing.Color.Black
        Me.TypeA.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.TypeA.ItemHeight = 13
        Me.TypeA.Location = New System.Drawing.Point(48, 30)
        Me.TypeA.MaxDropDownItems = 15
        Me.TypeA.Name = "TypeA"
        Me.TypeA.Size = New System.Drawing.Size(108, 21)
        Me.TypeA.TabIndex = 55
        Me.TypeA.valrevexDisableText = False
        Me.TypeA.valrevexDpAdditionalValue = Nothing
        Me.TypeA.valrevexDpMax = 0
        Me.TypeA.valrevexDpMin = 0
        Me.TypeA.valrevexDpName = "PortAType"
        Me.TypeA.valrevexGrpIndex = 1
        '
        'StatusB
        '
        Me.StatusB.BackColor = System.Drawing.SystemColors.Control
        Me.StatusB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusB.ForeColor = System.Drawing.Color.Black
        Me.StatusB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.StatusB.Location = New System.Drawing.Point(399, 52)
        Me.StatusB.Name = "StatusB"
        Me.StatusB.Size = New System.Drawing.Size(84, 21)
        Me.StatusB.TabIndex = 53
        Me.StatusB.Text = "-"
        Me.StatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusB.valrevexDisableBackColor = False
        Me.StatusB.valrevexDisableText = False
        Me.StatusB.valrevexDpName = "PortBStatus"
        Me.StatusB.valrevexGrpIndex = 1
        '
        'StatusLineR
        '
        Me.StatusLineR.BackColor = System.Drawing.SystemColors.Control
        Me.StatusLineR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLineR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLineR.ForeColor = System.Drawing.Color.Black
        Me.StatusLineR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.StatusLineR.Location = New System.Drawing.Point(399, 96)
        Me.StatusLineR.Name = "StatusLineR"
        Me.StatusLineR.Size = New System.Drawing.Size(84, 21)
        Me.StatusLineR.TabIndex = 52
        Me.StatusLineR.Text = "-"
        Me.StatusLineR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLineR.valrevexDisableBackColor = False
        Me.StatusLineR.valrevexDisableText = False
        Me.StatusLineR.valrevexDpName = "LineRightStatus"
        Me.StatusLineR.valrevexGrpIndex = 1
        '
        'StatusLineL
        '
        Me.StatusLineL.BackColor = System.Drawing.SystemColors.Control
        Me.StatusLineL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLineL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLineL.ForeColor = System.Drawing.Color.Black
        Me.StatusLineL.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.StatusLineL.Location = New System.Drawing.Point(399, 74)
        Me.StatusLineL.Name = "StatusLineL"
        Me.StatusLineL.Size = New System.Drawing.Size(84, 21)
        Me.StatusLineL.TabIndex = 51
        Me.StatusLineL.Text = "-"
        Me.StatusLineL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLineL.valrevexDisableBackColor = False
        Me.StatusLineL.valrevexDisableText = False
        Me.StatusLineL.valrevexDpName = "LineLeftStatus"
        Me.StatusLineL.valrevexGrpIndex = 1
        '
        'lblForceSSM
        '
        Me.lblForceSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceSSM.Location = New System.Drawing.Point(294, 14)
        Me.lblForceSSM.Name = "lblForceSSM"
        Me.lblForceSSM.Size = New System.Drawing.Size(105, 16)
        Me.lblForceSSM.TabIndex = 50
        Me.lblForceSSM.Text = "Force SSM"
        Me.lblForceSSM.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(399, 14)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(84, 16)
        Me.lblStatus.TabIndex = 49
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblSSM
        '
        Me.lblSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSM.Location = New System.Drawing.Point(200, 14)
        Me.lblSSM.Name = "lblSSM"
        Me.lblSSM.Size = New System.Drawing.Size(91, 16)
        Me.lblSSM.TabIndex = 48
        Me.lblSSM.Text = "SSM"
        Me.lblSSM.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(156, 14)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(48, 16)
        Me.lblPriority.TabIndex = 47
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(48, 14)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(108, 16)
        Me.lblType.TabIndex = 46
        Me.lblType.Text = "Type"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblInput
        '
        Me.lblInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput.Location = New System.Drawing.Point(6, 14)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Size = New System.Drawing.Size(50, 16)
        Me.lblInput.TabIndex = 45
        Me.lblInput.Text = "Input"
        Me.lblInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTypeA
        '
        Me.lblTypeA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeA.Location = New System.Drawing.Point(6, 30)
        Me.lblTypeA.Name = "lblTypeA"
        Me.lblTypeA.Size = New System.Drawing.Size(42, 21)
        Me.lblTypeA.TabIndex = 43
        Me.lblTypeA.Text = "A"
        Me.lblTypeA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTypeA.valrevexDpName = "PortAType"
        Me.lblTypeA.valrevexGrpIndex = 1
        '
        'lblTypeB
        '
        Me.lblTypeB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeB.Location = New System.Drawing.Point(6, 52)
        Me.lblTypeB.Name = "lblTypeB"
        Me.lblTypeB.Size = New System.Drawing.Size(42, 21)
        Me.lblTypeB.TabIndex = 41
        Me.lblTypeB.Text = "B/C"
        Me.lblTypeB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTypeB.valrevexDpName = "PortBType"
        Me.lblTypeB.valrevexGrpIndex = 1
        '
        'lblTypeLineRight
        '
        Me.lblTypeLineRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeLineRight.Location = New System.Drawing.Point(6, 96)
        Me.lblTypeLineRight.Name = "lblTypeLineRight"
        Me.lblTypeLineRight.Size = New System.Drawing.Size(42, 21)
        Me.lblTypeLineRight.TabIndex = 13
        Me.lblTypeLineRight.Text = "Line-R"
        Me.lblTypeLineRight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTypeLineRight.valrevexDpName = "LineRightEnabled"
        Me.lblTypeLineRight.valrevexGrpIndex = 1
        '
        'lblTypeLineLeft
        '
        Me.lblTypeLineLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeLineLeft.Location = New System.Drawing.Point(6, 74)
        Me.lblTypeLineLeft.Name = "lblTypeLineLeft"
        Me.lblTypeLineLeft.Size = New System.Drawing.Size(42, 21)
        Me.lblTypeLineLeft.TabIndex = 1
        Me.lblTypeLineLeft.Text = "Line-L"
        Me.lblTypeLineLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTypeLineLeft.valrevexDpName = "LineLeftEnabled"
        Me.lblTypeLineLeft.valrevexGrpIndex = 1
        '
        'ForceBocA
        '
        Me.ForceBocA.BackColor = System.Drawing.SystemColors.Window
        Me.ForceBocA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceBocA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceBocA.ForeColor = System.Drawing.Color.Black
        Me.ForceBocA.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.ForceBocA.ItemHeight = 13
        Me.ForceBocA.Location = New System.Drawing.Point(294, 30)
        Me.ForceBocA.MaxDropDownItems = 15
        Me.ForceBocA.Name = "ForceBocA"
        Me.ForceBocA.Size = New System.Drawing.Size(105, 21)
        Me.ForceBocA.TabIndex = 61
        Me.ForceBocA.valrevexDisableText = False
        Me.ForceBocA.valrevexDpAdditionalValue = Nothing
        Me.ForceBocA.valrevexDpMax = 0
        Me.ForceBocA.valrevexDpMin = 0
        Me.ForceBocA.valrevexDpName = "PortAQLForce"
        Me.ForceBocA.valrevexGrpIndex = 1
        '
        'SsmA
        '
        Me.SsmA.BackColor = System.Drawing.SystemColors.Control
        Me.SsmA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmA.ForeColor = System.Drawing.Color.Black
        Me.SsmA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.SsmA.Location = New System.Drawing.Point(200, 30)
        Me.SsmA.Name = "SsmA"
        Me.SsmA.Size = New System.Drawing.Size(94, 21)
        Me.SsmA.TabIndex = 44
        Me.SsmA.Text = "-"
        Me.SsmA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SsmA.valrevexDisableBackColor = False
        Me.SsmA.valrevexDisableText = False
        Me.SsmA.valrevexDpName = "PortAQLIn"
        Me.SsmA.valrevexGrpIndex = 1
        '
        'SsmBC
        '
        Me.SsmBC.BackColor = System.Drawing.SystemColors.Control
        Me.SsmBC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmBC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmBC.ForeColor = System.Drawing.Color.Black
        Me.SsmBC.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.SsmBC.Location = New System.Drawing.Point(200, 52)
        Me.SsmBC.Name = "SsmBC"
        Me.SsmBC.Size = New System.Drawing.Size(94, 21)
        Me.SsmBC.TabIndex = 42
        Me.SsmBC.Text = "-"
        Me.SsmBC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SsmBC.valrevexDisableBackColor = False
        Me.SsmBC.valrevexDisableText = False
        Me.SsmBC.valrevexDpName = "PortBQLIn"
        Me.SsmBC.valrevexGrpIndex = 1
        '
        'SSMLineR
        '
        Me.SSMLineR.BackColor = System.Drawing.SystemColors.Control
        Me.SSMLineR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMLineR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMLineR.ForeColor = System.Drawing.Color.Black
        Me.SSMLineR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.SSMLineR.Location = New System.Drawing.Point(200, 96)
        Me.SSMLineR.Name = "SSMLineR"
        Me.SSMLineR.Size = New System.Drawing.Size(94, 21)
        Me.SSMLineR.TabIndex = 40
        Me.SSMLineR.Text = "-"
        Me.SSMLineR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMLineR.valrevexDisableBackColor = False
        Me.SSMLineR.valrevexDisableText = False
        Me.SSMLineR.valrevexDpName = "LineRightQLIn"
        Me.SSMLineR.valrevexGrpIndex = 1
        '
        'ClkokR
        '
        Me.ClkokR.BackColor = System.Drawing.SystemColors.Control
        Me.ClkokR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClkokR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClkokR.ForeColor = System.Drawing.Color.Black
        Me.ClkokR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ClkokR.Location = New System.Drawing.Point(200, 96)
        Me.ClkokR.Name = "ClkokR"
        Me.ClkokR.Size = New System.Drawing.Size(91, 21)
        Me.ClkokR.TabIndex = 67
        Me.ClkokR.Text = "-"
        Me.ClkokR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClkokR.valrevexDisableBackColor = False
        Me.ClkokR.valrevexDisableText = False
        Me.ClkokR.valrevexDpName = "RightClkokIn"
        Me.ClkokR.valrevexGrpIndex = 1
        Me.ClkokR.Visible = False
        '
        'SSMLineL
        '
        Me.SSMLineL.BackColor = System.Drawing.SystemColors.Control
        Me.SSMLineL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMLineL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMLineL.ForeColor = System.Drawing.Color.Black
        Me.SSMLineL.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.SSMLineL.Location = New System.Drawing.Point(200, 74)
        Me.SSMLineL.Name = "SSMLineL"
        Me.SSMLineL.Size = New System.Drawing.Size(94, 21)
        Me.SSMLineL.TabIndex = 39
        Me.SSMLineL.Text = "-"
        Me.SSMLineL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMLineL.valrevexDisableBackColor = False
        Me.SSMLineL.valrevexDisableText = False
        Me.SSMLineL.valrevexDpName = "LineLeftQLIn"
        Me.SSMLineL.valrevexGrpIndex = 1
        '
        'ClkokL
        '
        Me.ClkokL.BackColor = System.Drawing.SystemColors.Control
        Me.ClkokL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClkokL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClkokL.ForeColor = System.Drawing.Color.Black
        Me.ClkokL.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ClkokL.Location = New System.Drawing.Point(200, 74)
        Me.ClkokL.Name = "ClkokL"
        Me.ClkokL.Size = New System.Drawing.Size(91, 21)
        Me.ClkokL.TabIndex = 66
        Me.ClkokL.Text = "-"
        Me.ClkokL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClkokL.valrevexDisableBackColor = False
        Me.ClkokL.valrevexDisableText = False
        Me.ClkokL.valrevexDpName = "LeftClkokIn"
        Me.ClkokL.valrevexGrpIndex = 1
        Me.ClkokL.Visible = False
        '
        'ClkokBitsA
        '
        Me.ClkokBitsA.BackColor = System.Drawing.SystemColors.Control
        Me.ClkokBitsA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClkokBitsA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClkokBitsA.ForeColor = System.Drawing.Color.Black
        Me.ClkokBitsA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ClkokBitsA.Location = New System.Drawing.Point(200, 30)
        Me.ClkokBitsA.Name = "ClkokBitsA"
        Me.ClkokBitsA.Size = New System.Drawing.Size(91, 21)
        Me.ClkokBitsA.TabIndex = 68
        Me.ClkokBitsA.Text = "-"
        Me.ClkokBitsA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClkokBitsA.valrevexDisableBackColor = False
        Me.ClkokBitsA.valrevexDisableText = False
        Me.ClkokBitsA.valrevexDpName = "PortAClkokIn"
        Me.ClkokBitsA.valrevexGrpIndex = 1
        Me.ClkokBitsA.Visible = False
        '
        'ClkokBitsB
        '
        Me.ClkokBitsB.BackColor = System.Drawing.SystemColors.Control
        Me.ClkokBitsB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClkokBitsB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClkokBitsB.ForeColor = System.Drawing.Color.Black
        Me.ClkokBitsB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ClkokBitsB.Location = New System.Drawing.Point(200, 52)
        Me.ClkokBitsB.Name = "ClkokBitsB"
        Me.ClkokBitsB.Size = New System.Drawing.Size(91, 21)
        Me.ClkokBitsB.TabIndex = 69
        Me.ClkokBitsB.Text = "-"
        Me.ClkokBitsB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClkokBitsB.valrevexDisableBackColor = False
        Me.ClkokBitsB.valrevexDisableText = False
        Me.ClkokBitsB.valrevexDpName = "PortBClkokIn"
        Me.ClkokBitsB.valrevexGrpIndex = 1
        Me.ClkokBitsB.Visible = False
        '
        'StatusA
        '
        Me.StatusA.BackColor = System.Drawing.SystemColors.Control
        Me.StatusA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusA.ForeColor = System.Drawing.Color.Black
        Me.StatusA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.StatusA.Location = New System.Drawing.Point(399, 30)
        Me.StatusA.Name = "StatusA"
        Me.StatusA.Size = New System.Drawing.Size(84, 21)
        Me.StatusA.TabIndex = 54
        Me.StatusA.Text = "-"
        Me.StatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusA.valrevexDisableBackColor = False
        Me.StatusA.valrevexDisableText = False
        Me.StatusA.valrevexDpName = "PortAStatus"
        Me.StatusA.valrevexGrpIndex = 1
        '
        'grbShelfClockSupply
        '
        Me.grbShelfClockSupply.Controls.Add(Me.ShelfClockStatus)
        Me.grbShelfClockSupply.Controls.Add(Me.lblClkOkMode)
        Me.grbShelfClockSupply.Controls.Add(Me.ClkokMode)
        Me.grbShelfClockSupply.Controls.Add(Me.ShelfClockEnable)
        Me.grbShelfClockSupply.Controls.Add(Me.lblSSMEnabled)
        Me.grbShelfClockSupply.Controls.Add(Me.lblShelfClockStatus)
        Me.grbShelfClockSupply.Controls.Add(Me.ShelfForceSource)
        Me.grbShelfClockSupply.Controls.Add(Me.SSMtoR)
        Me.grbShelfClockSupply.Controls.Add(Me.Sep1)
        Me.grbShelfClockSupply.Controls.Add(Me.ShelfFreqOffset)
        Me.grbShelfClockSupply.Controls.Add(Me.ShelfClockSource)
        Me.grbShelfClockSupply.Controls.Add(Me.lblShelfClockSource)
        Me.grbShelfClockSupply.Controls.Add(Me.lblShelfFreqOffset)
        Me.grbShelfClockSupply.Controls.Add(Me.lblShelfForceSource)
        Me.grbShelfClockSupply.Controls.Add(Me.NonRevertEnabled)
        Me.grbShelfClockSupply.Controls.Add(Me.ClkokToR)
        Me.grbShelfClockSupply.Controls.Add(Me.lblSSMtoL)
        Me.grbShelfClockSupply.Controls.Add(Me.lblClkokToL)
        Me.grbShelfClockSupply.Controls.Add(Me.lblSSMtoR)
        Me.grbShelfClockSupply.Controls.Add(Me.lblClkoktoR)
        Me.grbShelfClockSupply.Controls.Add(Me.SSMtoL)
        Me.grbShelfClockSupply.Controls.Add(Me.ClkoktoL)
        Me.grbShelfClockSupply.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbShelfClockSupply.Location = New System.Drawing.Point(6, 131)
        Me.grbShelfClockSupply.Name = "grbShelfClockSupply"
        Me.grbShelfClockSupply.Size = New System.Drawing.Size(489, 112)
        Me.grbShelfClockSupply.TabIndex = 8
        Me.grbShelfClockSupply.TabStop = False
        Me.grbShelfClockSupply.Text = " Shelf Clock Supply"
        '
        'ShelfClockStatus
        '
        Me.ShelfClockStatus.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfClockStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfClockStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfClockStatus.ForeColor = System.Drawing.Color.Black
        Me.ShelfClockStatus.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ShelfClockStatus.Location = New System.Drawing.Point(113, 21)
        Me.ShelfClockStatus.Name = "ShelfClockStatus"
        Me.ShelfClockStatus.Size = New System.Drawing.Size(176, 20)
        Me.ShelfClockStatus.TabIndex = 75
        Me.ShelfClockStatus.Text = "-"
        Me.ShelfClockStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfClockStatus.valrevexDisableBackColor = False
        Me.ShelfClockStatus.valrevexDisableText = False
        Me.ShelfClockStatus.valrevexDpName = "ShelfClockStatus"
        Me.ShelfClockStatus.valrevexGrpIndex = 1
        '
        'lblClkOkMode
        '
        Me.lblClkOkMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClkOkMode.Location = New System.Drawing.Point(316, 16)
        Me.lblClkOkMode.Name = "lblClkOkMode"
        Me.lblClkOkMode.Size = New System.Drawing.Size(112, 38)
        Me.lblClkOkMode.TabIndex = 70
        Me.lblClkOkMode.Text = "Legacy OC-1/OC-3 JMUX Units Used"
        Me.lblClkOkMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClkOkMode.valrevexDpName = "ClkokEnabled"
        Me.lblClkOkMode.valrevexGrpIndex = 1
        '
        'ClkokMode
        '
        Me.ClkokMode.BackColor = System.Drawing.SystemColors.Window
        Me.ClkokMode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ClkokMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClkokMode.ForeColor = System.Drawing.Color.Black
        Me.ClkokMode.Location = New System.Drawing.Point(454, 24)
        Me.ClkokMode.Name = "ClkokMode"
        Me.ClkokMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClkokMode.Size = New System.Drawing.Size(18, 18)
        Me.ClkokMode.TabIndex = 69
        Me.ClkokMode.UseVisualStyleBackColor = False
        Me.ClkokMode.valrevexDisableBackColor = False
        Me.ClkokMode.valrevexDisableText = False
        Me.ClkokMode.valrevexDpName = "ClkokEnabled"
        Me.ClkokMode.valrevexGrpIndex = 1
        '
        'ShelfClockEnable
        '
        Me.ShelfClockEnable.BackColor = System.Drawing.SystemColors.Window
        Me.ShelfClockEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfClockEnable.ForeColor = System.Drawing.Color.Black
        Me.ShelfClockEnable.Location = New System.Drawing.Point(106, 92)
        Me.ShelfClockEnable.Name = "ShelfClockEnable"
        Me.ShelfClockEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShelfClockEnable.Size = New System.Drawing.Size(90, 18)
        Me.ShelfClockEnable.TabIndex = 68
        Me.ShelfClockEnable.Text = "Slave node"
        Me.ShelfClockEnable.UseVisualStyleBackColor = False
        Me.ShelfClockEnable.valrevexDisableBackColor = False
        Me.ShelfClockEnable.valrevexDisableText = False
        Me.ShelfClockEnable.valrevexDpName = "ShelfClkEnabled"
        Me.ShelfClockEnable.valrevexGrpIndex = 1
        Me.ShelfClockEnable.Visible = False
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
        Me.lblSSMEnabled.valrevexDpName = "2kSsmEnabled"
        Me.lblSSMEnabled.valrevexGrpIndex = 1
        Me.lblSSMEnabled.Visible = False
        '
        'lblShelfClockStatus
        '
        Me.lblShelfClockStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelfClockStatus.Location = New System.Drawing.Point(26, 21)
        Me.lblShelfClockStatus.Name = "lblShelfClockStatus"
        Me.lblShelfClockStatus.Size = New System.Drawing.Size(90, 20)
        Me.lblShelfClockStatus.TabIndex = 65
        Me.lblShelfClockStatus.Text = "Status"
        Me.lblShelfClockStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelfClockStatus.valrevexDpName = "ShelfClockStatus"
        Me.lblShelfClockStatus.valrevexGrpIndex = 1
        '
        'ShelfForceSource
        '
        Me.ShelfForceSource.BackColor = System.Drawing.SystemColors.Window
        Me.ShelfForceSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ShelfForceSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfForceSource.ForeColor = System.Drawing.Color.Black
        Me.ShelfForceSource.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.ShelfForceSource.ItemHeight = 13
        Me.ShelfForceSource.Location = New System.Drawing.Point(12, 67)
        Me.ShelfForceSource.MaxDropDownItems = 15
        Me.ShelfForceSource.Name = "ShelfForceSource"
        Me.ShelfForceSource.Size = New System.Drawing.Size(100, 21)
        Me.ShelfForceSource.TabIndex = 62
        Me.ShelfForceSource.valrevexDisableText = False
        Me.ShelfForceSource.valrevexDpAdditionalValue = Nothing
        Me.ShelfForceSource.valrevexDpMax = 0
        Me.ShelfForceSource.valrevexDpMin = 0
        Me.ShelfForceSource.valrevexDpName = "ShelfSourceForce"
        Me.ShelfForceSource.valrevexGrpIndex = 1
        '
        'SSMtoR
        '
        Me.SSMtoR.BackColor = System.Drawing.SystemColors.Control
        Me.SSMtoR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMtoR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMtoR.ForeColor = System.Drawing.Color.Black
        Me.SSMtoR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.SSMtoR.Location = New System.Drawing.Point(368, 80)
        Me.SSMtoR.Name = "SSMtoR"
        Me.SSMtoR.Size = New System.Drawing.Size(108, 21)
        Me.SSMtoR.TabIndex = 52
        Me.SSMtoR.Text = "-"
        Me.SSMtoR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMtoR.valrevexDisableBackColor = False
        Me.SSMtoR.valrevexDisableText = False
        Me.SSMtoR.valrevexDpName = "LineRightSsmOut"
        Me.SSMtoR.valrevexGrpIndex = 1
        '
        'Sep1
        '
        Me.Sep1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sep1.Location = New System.Drawing.Point(302, 8)
        Me.Sep1.Name = "Sep1"
        Me.Sep1.Size = New System.Drawing.Size(2, 104)
        Me.Sep1.TabIndex = 48
        '
        'ShelfFreqOffset
        '
        Me.ShelfFreqOffset.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfFreqOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfFreqOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfFreqOffset.ForeColor = System.Drawing.Color.Black
        Me.ShelfFreqOffset.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ShelfFreqOffset.Location = New System.Drawing.Point(205, 67)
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
        Me.ShelfClockSource.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ShelfClockSource.Location = New System.Drawing.Point(113, 67)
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
        Me.lblShelfClockSource.Location = New System.Drawing.Point(113, 49)
        Me.lblShelfClockSource.Name = "lblShelfClockSource"
        Me.lblShelfClockSource.Size = New System.Drawing.Size(90, 18)
        Me.lblShelfClockSource.TabIndex = 10
        Me.lblShelfClockSource.Text = "Source"
        Me.lblShelfClockSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShelfClockSource.valrevexDpName = "ShelfClockSource"
        Me.lblShelfClockSource.valrevexGrpIndex = 1
        '
        'lblShelfFreqOffset
        '
        Me.lblShelfFreqOffset.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelfFreqOffset.Location = New System.Drawing.Point(205, 49)
        Me.lblShelfFreqOffset.Name = "lblShelfFreqOffset"
        Me.lblShelfFreqOffset.Size = New System.Drawing.Size(84, 18)
        Me.lblShelfFreqOffset.TabIndex = 5
        Me.lblShelfFreqOffset.Text = "Freq Offset"
        Me.lblShelfFreqOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShelfFreqOffset.valrevexDpName = "ShelfFreqOffset"
        Me.lblShelfFreqOffset.valrevexGrpIndex = 1
        '
        'lblShelfForceSource
        '
        Me.lblShelfForceSource.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelfForceSource.Location = New System.Drawing.Point(12, 49)
        Me.lblShelfForceSource.Name = "lblShelfForceSource"
        Me.lblShelfForceSource.Size = New System.Drawing.Size(100, 18)
        Me.lblShelfForceSource.TabIndex = 0
        Me.lblShelfForceSource.Text = "Force Source"
        Me.lblShelfForceSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShelfForceSource.valrevexDpName = "ShelfSourceForce"
        Me.lblShelfForceSource.valrevexGrpIndex = 1
        '
        'NonRevertEnabled
        '
        Me.NonRevertEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.NonRevertEnabled.Enabled = False
        Me.NonRevertEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonRevertEnabled.ForeColor = System.Drawing.Color.Black
        Me.NonRevertEnabled.Location = New System.Drawing.Point(16, 88)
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
        'ClkokToR
        '
        Me.ClkokToR.BackColor = System.Drawing.SystemColors.Control
        Me.ClkokToR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClkokToR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClkokToR.ForeColor = System.Drawing.Color.Black
        Me.ClkokToR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ClkokToR.Location = New System.Drawing.Point(368, 80)
        Me.ClkokToR.Name = "ClkokToR"
        Me.ClkokToR.Size = New System.Drawing.Size(108, 21)
        Me.ClkokToR.TabIndex = 74
        Me.ClkokToR.Text = "-"
        Me.ClkokToR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClkokToR.valrevexDisableBackColor = False
        Me.ClkokToR.valrevexDisableText = False
        Me.ClkokToR.valrevexDpName = "LineRightClkokOut"
        Me.ClkokToR.valrevexGrpIndex = 1
        Me.ClkokToR.Visible = False
        '
        'lblSSMtoL
        '
        Me.lblSSMtoL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSMtoL.Location = New System.Drawing.Point(310, 56)
        Me.lblSSMtoL.Name = "lblSSMtoL"
        Me.lblSSMtoL.Size = New System.Drawing.Size(56, 21)
        Me.lblSSMtoL.TabIndex = 49
        Me.lblSSMtoL.Text = "SSM-to-L"
        Me.lblSSMtoL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSSMtoL.valrevexDpName = "LineLeftSsmOut"
        Me.lblSSMtoL.valrevexGrpIndex = 1
        '
        'lblClkokToL
        '
        Me.lblClkokToL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClkokToL.Location = New System.Drawing.Point(310, 56)
        Me.lblClkokToL.Name = "lblClkokToL"
        Me.lblClkokToL.Size = New System.Drawing.Size(56, 21)
        Me.lblClkokToL.TabIndex = 71
        Me.lblClkokToL.Text = "CLKOK-L"
        Me.lblClkokToL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClkokToL.valrevexDpName = "LineLeftClkokOut"
        Me.lblClkokToL.valrevexGrpIndex = 1
        Me.lblClkokToL.Visible = False
        '
        'lblSSMtoR
        '
        Me.lblSSMtoR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSMtoR.Location = New System.Drawing.Point(310, 80)
        Me.lblSSMtoR.Name = "lblSSMtoR"
        Me.lblSSMtoR.Size = New System.Drawing.Size(56, 21)
        Me.lblSSMtoR.TabIndex = 51
        Me.lblSSMtoR.Text = "SSM-to-R"
        Me.lblSSMtoR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSSMtoR.valrevexDpName = "LineRightSsmOut"
        Me.lblSSMtoR.valrevexGrpIndex = 1
        '
        'lblClkoktoR
        '
        Me.lblClkoktoR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClkoktoR.Location = New System.Drawing.Point(310, 80)
        Me.lblClkoktoR.Name = "lblClkoktoR"
        Me.lblClkoktoR.Size = New System.Drawing.Size(56, 21)
        Me.lblClkoktoR.TabIndex = 72
        Me.lblClkoktoR.Text = "CLKOK-R"
        Me.lblClkoktoR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClkoktoR.valrevexDpName = "LineRightClkokOut"
        Me.lblClkoktoR.valrevexGrpIndex = 1
        Me.lblClkoktoR.Visible = False
        '
        'SSMtoL
        '
        Me.SSMtoL.BackColor = System.Drawing.SystemColors.Control
        Me.SSMtoL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SSMtoL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSMtoL.ForeColor = System.Drawing.Color.Black
        Me.SSMtoL.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.SSMtoL.Location = New System.Drawing.Point(368, 56)
        Me.SSMtoL.Name = "SSMtoL"
        Me.SSMtoL.Size = New System.Drawing.Size(108, 21)
        Me.SSMtoL.TabIndex = 50
        Me.SSMtoL.Text = "-"
        Me.SSMtoL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SSMtoL.valrevexDisableBackColor = False
        Me.SSMtoL.valrevexDisableText = False
        Me.SSMtoL.valrevexDpName = "LineLeftSsmOut"
        Me.SSMtoL.valrevexGrpIndex = 1
        '
        'ClkoktoL
        '
        Me.ClkoktoL.BackColor = System.Drawing.SystemColors.Control
        Me.ClkoktoL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClkoktoL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClkoktoL.ForeColor = System.Drawing.Color.Black
        Me.ClkoktoL.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ClkoktoL.Location = New System.Drawing.Point(368, 56)
        Me.ClkoktoL.Name = "ClkoktoL"
        Me.ClkoktoL.Size = New System.Drawing.Size(108, 21)
        Me.ClkoktoL.TabIndex = 73
        Me.ClkoktoL.Text = "-"
        Me.ClkoktoL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClkoktoL.valrevexDisableBackColor = False
        Me.ClkoktoL.valrevexDisableText = False
        Me.ClkoktoL.valrevexDpName = "LineLeftClkokOut"
        Me.ClkoktoL.valrevexGrpIndex = 1
        Me.ClkoktoL.Visible = False
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.Paddleboard)
        Me.grbUnitMonitor.Controls.Add(Me.UnitStatus)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblPaddleboard)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.Location = New System.Drawing.Point(262, 247)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(235, 92)
        Me.grbUnitMonitor.TabIndex = 7
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = "  Unit Monitor"
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(100, 65)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(122, 21)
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
        Me.Paddleboard.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.Paddleboard.Location = New System.Drawing.Point(100, 42)
        Me.Paddleboard.Name = "Paddleboard"
        Me.Paddleboard.Size = New System.Drawing.Size(122, 21)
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
        Me.UnitStatus.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(100, 19)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(122, 21)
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
        'grbUnitSetup
        '
        Me.grbUnitSetup.Controls.Add(Me.OperationMode)
        Me.grbUnitSetup.Controls.Add(Me.lblOperationMode)
        Me.grbUnitSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitSetup.Location = New System.Drawing.Point(6, 247)
        Me.grbUnitSetup.Name = "grbUnitSetup"
        Me.grbUnitSetup.Size = New System.Drawing.Size(248, 48)
        Me.grbUnitSetup.TabIndex = 18
        Me.grbUnitSetup.TabStop = False
        Me.grbUnitSetup.Text = "  Unit Setup"
        '
        'OperationMode
        '
        Me.OperationMode.BackColor = System.Drawing.SystemColors.Window
        Me.OperationMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OperationMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationMode.ForeColor = System.Drawing.Color.Black
        Me.OperationMode.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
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
        Me.TabSyncOutputs.Controls.Add(Me.grbIstSetup)
        Me.TabSyncOutputs.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSyncOutputs.Location = New System.Drawing.Point(4, 23)
        Me.TabSyncOutputs.Name = "TabSyncOutputs"
        Me.TabSyncOutputs.Size = New System.Drawing.Size(500, 343)
        Me.TabSyncOutputs.TabIndex = 1
        Me.TabSyncOutputs.Text = "Sync Outputs"
        Me.TabSyncOutputs.Visible = False
        '
        'grbOutputClockSupply
        '
        Me.grbOutputClockSupply.Controls.Add(Me.clkokmd)
        Me.grbOutputClockSupply.Controls.Add(Me.TypeBin)
        Me.grbOutputClockSupply.Controls.Add(Me.FormatB)
        Me.grbOutputClockSupply.Controls.Add(Me.FormatA)
        Me.grbOutputClockSupply.Controls.Add(Me.IqlVer)
        Me.grbOutputClockSupply.Controls.Add(Me.T4BocPortB)
        Me.grbOutputClockSupply.Controls.Add(Me.T4BocPortA)
        Me.grbOutputClockSupply.Controls.Add(Me.T4ForceBocPortA)
        Me.grbOutputClockSupply.Controls.Add(Me.T4ForceBocPortB)
        Me.grbOutputClockSupply.Controls.Add(Me.BitsOutPayload)
        Me.grbOutputClockSupply.Controls.Add(Me.BitsOutSsm)
        Me.grbOutputClockSupply.Controls.Add(Me.BitsOutForceSsm)
        Me.grbOutputClockSupply.Controls.Add(Me.BitsOutputPort)
        Me.grbOutputClockSupply.Controls.Add(Me.T4Source)
        Me.grbOutputClockSupply.Controls.Add(Me.T4TypePortA)
        Me.grbOutputClockSupply.Controls.Add(Me.T4TypePortB)
        Me.grbOutputClockSupply.Controls.Add(Me.lblT4TypePortB)
        Me.grbOutputClockSupply.Controls.Add(Me.lblT4TypePortA)
        Me.grbOutputClockSupply.Controls.Add(Me.lblT4Source)
        Me.grbOutputClockSupply.Controls.Add(Me.BitsOutType)
        Me.grbOutputClockSupply.Controls.Add(Me.T4PayloadPortB)
        Me.grbOutputClockSupply.Controls.Add(Me.PayloadB)
        Me.grbOutputClockSupply.Controls.Add(Me.T4PayloadPortA)
        Me.grbOutputClockSupply.Controls.Add(Me.PayloadA)
        Me.grbOutputClockSupply.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbOutputClockSupply.Location = New System.Drawing.Point(6, 16)
        Me.grbOutputClockSupply.Name = "grbOutputClockSupply"
        Me.grbOutputClockSupply.Size = New System.Drawing.Size(482, 144)
        Me.grbOutputClockSupply.TabIndex = 8
        Me.grbOutputClockSupply.TabStop = False
        Me.grbOutputClockSupply.Text = " Output Clock Supply"
        '
        'clkokmd
        '
        Me.clkokmd.BackColor = System.Drawing.SystemColors.Window
        Me.clkokmd.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.clkokmd.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clkokmd.ForeColor = System.Drawing.Color.Black
        Me.clkokmd.Location = New System.Drawing.Point(312, 24)
        Me.clkokmd.Name = "clkokmd"
        Me.clkokmd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clkokmd.Size = New System.Drawing.Size(18, 18)
        Me.clkokmd.TabIndex = 70
        Me.clkokmd.UseVisualStyleBackColor = False
        Me.clkokmd.valrevexDisableBackColor = False
        Me.clkokmd.valrevexDisableText = False
        Me.clkokmd.valrevexDpName = "ClkokEnabled"
        Me.clkokmd.valrevexGrpIndex = 2
        Me.clkokmd.Visible = False
        '
        'TypeBin
        '
        Me.TypeBin.BackColor = System.Drawing.SystemColors.Control
        Me.TypeBin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TypeBin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeBin.ForeColor = System.Drawing.Color.Black
        Me.TypeBin.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.TypeBin.Location = New System.Drawing.Point(360, 24)
        Me.TypeBin.Name = "TypeBin"
        Me.TypeBin.Size = New System.Drawing.Size(12, 12)
        Me.TypeBin.TabIndex = 68
        Me.TypeBin.Text = "-"
        Me.TypeBin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TypeBin.valrevexDisableBackColor = False
        Me.TypeBin.valrevexDisableText = False
        Me.TypeBin.valrevexDpName = "PortBType"
        Me.TypeBin.valrevexGrpIndex = 2
        Me.TypeBin.Visible = False
        '
        'FormatB
        '
        Me.FormatB.BackColor = System.Drawing.SystemColors.Control
        Me.FormatB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FormatB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormatB.ForeColor = System.Drawing.Color.Black
        Me.FormatB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FormatB.Location = New System.Drawing.Point(288, 24)
        Me.FormatB.Name = "FormatB"
        Me.FormatB.Size = New System.Drawing.Size(12, 12)
        Me.FormatB.TabIndex = 66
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
        Me.FormatA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FormatA.Location = New System.Drawing.Point(272, 24)
        Me.FormatA.Name = "FormatA"
        Me.FormatA.Size = New System.Drawing.Size(12, 12)
        Me.FormatA.TabIndex = 65
        Me.FormatA.Text = "-"
        Me.FormatA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormatA.valrevexDisableBackColor = False
        Me.FormatA.valrevexDisableText = False
        Me.FormatA.valrevexDpName = "FormatA"
        Me.FormatA.valrevexGrpIndex = 2
        Me.FormatA.Visible = False
        '
        'IqlVer
        '
        Me.IqlVer.BackColor = System.Drawing.SystemColors.Control
        Me.IqlVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IqlVer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IqlVer.ForeColor = System.Drawing.Color.Black
        Me.IqlVer.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.IqlVer.Location = New System.Drawing.Point(216, 24)
        Me.IqlVer.Name = "IqlVer"
        Me.IqlVer.Size = New System.Drawing.Size(12, 12)
        Me.IqlVer.TabIndex = 64
        Me.IqlVer.Text = "-"
        Me.IqlVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IqlVer.valrevexDisableBackColor = False
        Me.IqlVer.valrevexDisableText = False
        Me.IqlVer.valrevexDpName = "IqlVersion"
        Me.IqlVer.valrevexGrpIndex = 2
        Me.IqlVer.Visible = False
        '
        'T4BocPortB
        '
        Me.T4BocPortB.BackColor = System.Drawing.SystemColors.Control
        Me.T4BocPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T4BocPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4BocPortB.ForeColor = System.Drawing.Color.Black
        Me.T4BocPortB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.T4BocPortB.Location = New System.Drawing.Point(386, 108)
        Me.T4BocPortB.Name = "T4BocPortB"
        Me.T4BocPortB.Size = New System.Drawing.Size(90, 21)
        Me.T4BocPortB.TabIndex = 59
        Me.T4BocPortB.Text = "-"
        Me.T4BocPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T4BocPortB.valrevexDisableBackColor = False
        Me.T4BocPortB.valrevexDisableText = False
        Me.T4BocPortB.valrevexDpName = "PortBOutQL"
        Me.T4BocPortB.valrevexGrpIndex = 2
        '
        'T4BocPortA
        '
        Me.T4BocPortA.BackColor = System.Drawing.SystemColors.Control
        Me.T4BocPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T4BocPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4BocPortA.ForeColor = System.Drawing.Color.Black
        Me.T4BocPortA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.T4BocPortA.Location = New System.Drawing.Point(386, 84)
        Me.T4BocPortA.Name = "T4BocPortA"
        Me.T4BocPortA.Size = New System.Drawing.Size(90, 21)
        Me.T4BocPortA.TabIndex = 58
        Me.T4BocPortA.Text = "-"
        Me.T4BocPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T4BocPortA.valrevexDisableBackColor = False
        Me.T4BocPortA.valrevexDisableText = False
        Me.T4BocPortA.valrevexDpName = "PortAOutQL"
        Me.T4BocPortA.valrevexGrpIndex = 2
        '
        'T4ForceBocPortA
        '
        Me.T4ForceBocPortA.BackColor = System.Drawing.SystemColors.Window
        Me.T4ForceBocPortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4ForceBocPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4ForceBocPortA.ForeColor = System.Drawing.Color.Black
        Me.T4ForceBocPortA.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.T4ForceBocPortA.ItemHeight = 13
        Me.T4ForceBocPortA.Location = New System.Drawing.Point(276, 84)
        Me.T4ForceBocPortA.MaxDropDownItems = 15
        Me.T4ForceBocPortA.Name = "T4ForceBocPortA"
        Me.T4ForceBocPortA.Size = New System.Drawing.Size(110, 21)
        Me.T4ForceBocPortA.TabIndex = 57
        Me.T4ForceBocPortA.valrevexDisableText = False
        Me.T4ForceBocPortA.valrevexDpAdditionalValue = Nothing
        Me.T4ForceBocPortA.valrevexDpMax = 0
        Me.T4ForceBocPortA.valrevexDpMin = 0
        Me.T4ForceBocPortA.valrevexDpName = "PortAOutQLForce"
        Me.T4ForceBocPortA.valrevexGrpIndex = 2
        '
        'T4ForceBocPortB
        '
        Me.T4ForceBocPortB.BackColor = System.Drawing.SystemColors.Window
        Me.T4ForceBocPortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4ForceBocPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4ForceBocPortB.ForeColor = System.Drawing.Color.Black
        Me.T4ForceBocPortB.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.T4ForceBocPortB.ItemHeight = 13
        Me.T4ForceBocPortB.Location = New System.Drawing.Point(276, 108)
        Me.T4ForceBocPortB.MaxDropDownItems = 15
        Me.T4ForceBocPortB.Name = "T4ForceBocPortB"
        Me.T4ForceBocPortB.Size = New System.Drawing.Size(110, 21)
        Me.T4ForceBocPortB.TabIndex = 56
        Me.T4ForceBocPortB.valrevexDisableText = False
        Me.T4ForceBocPortB.valrevexDpAdditionalValue = Nothing
        Me.T4ForceBocPortB.valrevexDpMax = 0
        Me.T4ForceBocPortB.valrevexDpMin = 0
        Me.T4ForceBocPortB.valrevexDpName = "PortBOutQLForce"
        Me.T4ForceBocPortB.valrevexGrpIndex = 2
        '
        'BitsOutPayload
        '
        Me.BitsOutPayload.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsOutPayload.Location = New System.Drawing.Point(176, 62)
        Me.BitsOutPayload.Name = "BitsOutPayload"
        Me.BitsOutPayload.Size = New System.Drawing.Size(100, 16)
        Me.BitsOutPayload.TabIndex = 52
        Me.BitsOutPayload.Text = "Payload"
        Me.BitsOutPayload.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BitsOutSsm
        '
        Me.BitsOutSsm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsOutSsm.Location = New System.Drawing.Point(386, 62)
        Me.BitsOutSsm.Name = "BitsOutSsm"
        Me.BitsOutSsm.Size = New System.Drawing.Size(90, 16)
        Me.BitsOutSsm.TabIndex = 51
        Me.BitsOutSsm.Text = "SSM"
        Me.BitsOutSsm.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BitsOutForceSsm
        '
        Me.BitsOutForceSsm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsOutForceSsm.Location = New System.Drawing.Point(276, 62)
        Me.BitsOutForceSsm.Name = "BitsOutForceSsm"
        Me.BitsOutForceSsm.Size = New System.Drawing.Size(110, 16)
        Me.BitsOutForceSsm.TabIndex = 50
        Me.BitsOutForceSsm.Text = "Force SSM"
        Me.BitsOutForceSsm.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BitsOutputPort
        '
        Me.BitsOutputPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsOutputPort.Location = New System.Drawing.Point(6, 62)
        Me.BitsOutputPort.Name = "BitsOutputPort"
        Me.BitsOutputPort.Size = New System.Drawing.Size(48, 16)
        Me.BitsOutputPort.TabIndex = 49
        Me.BitsOutputPort.Text = "Output"
        '
        'T4Source
        '
        Me.T4Source.BackColor = System.Drawing.SystemColors.Window
        Me.T4Source.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4Source.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4Source.ForeColor = System.Drawing.Color.Black
        Me.T4Source.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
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
        Me.T4TypePortA.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.T4TypePortA.ItemHeight = 13
        Me.T4TypePortA.Location = New System.Drawing.Point(26, 84)
        Me.T4TypePortA.MaxDropDownItems = 15
        Me.T4TypePortA.Name = "T4TypePortA"
        Me.T4TypePortA.Size = New System.Drawing.Size(150, 21)
        Me.T4TypePortA.TabIndex = 47
        Me.T4TypePortA.valrevexDisableText = False
        Me.T4TypePortA.valrevexDpAdditionalValue = Nothing
        Me.T4TypePortA.valrevexDpMax = 0
        Me.T4TypePortA.valrevexDpMin = 0
        Me.T4TypePortA.valrevexDpName = "PortAOutType"
        Me.T4TypePortA.valrevexGrpIndex = 2
        '
        'T4TypePortB
        '
        Me.T4TypePortB.BackColor = System.Drawing.SystemColors.Window
        Me.T4TypePortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4TypePortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4TypePortB.ForeColor = System.Drawing.Color.Black
        Me.T4TypePortB.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.T4TypePortB.ItemHeight = 13
        Me.T4TypePortB.Location = New System.Drawing.Point(26, 108)
        Me.T4TypePortB.MaxDropDownItems = 15
        Me.T4TypePortB.Name = "T4TypePortB"
        Me.T4TypePortB.Size = New System.Drawing.Size(150, 21)
        Me.T4TypePortB.TabIndex = 46
        Me.T4TypePortB.valrevexDisableText = False
        Me.T4TypePortB.valrevexDpAdditionalValue = Nothing
        Me.T4TypePortB.valrevexDpMax = 0
        Me.T4TypePortB.valrevexDpMin = 0
        Me.T4TypePortB.valrevexDpName = "PortBOutType"
        Me.T4TypePortB.valrevexGrpIndex = 2
        '
        'lblT4TypePortB
        '
        Me.lblT4TypePortB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4TypePortB.Location = New System.Drawing.Point(6, 108)
        Me.lblT4TypePortB.Name = "lblT4TypePortB"
        Me.lblT4TypePortB.Size = New System.Drawing.Size(20, 21)
        Me.lblT4TypePortB.TabIndex = 45
        Me.lblT4TypePortB.Text = "B"
        Me.lblT4TypePortB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT4TypePortB.valrevexDpName = "PortBOutType"
        Me.lblT4TypePortB.valrevexGrpIndex = 2
        '
        'lblT4TypePortA
        '
        Me.lblT4TypePortA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4TypePortA.Location = New System.Drawing.Point(6, 84)
        Me.lblT4TypePortA.Name = "lblT4TypePortA"
        Me.lblT4TypePortA.Size = New System.Drawing.Size(20, 21)
        Me.lblT4TypePortA.TabIndex = 1
        Me.lblT4TypePortA.Text = "A"
        Me.lblT4TypePortA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT4TypePortA.valrevexDpName = "PortAOutType"
        Me.lblT4TypePortA.valrevexGrpIndex = 2
        '
        'lblT4Source
        '
        Me.lblT4Source.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4Source.Location = New System.Drawing.Point(6, 26)
        Me.lblT4Source.Name = "lblT4Source"
        Me.lblT4Source.Size = New System.Drawing.Size(50, 21)
        Me.lblT4Source.TabIndex = 0
        Me.lblT4Source.Text = "Source"
        Me.lblT4Source.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT4Source.valrevexDpName = "T4Source"
        Me.lblT4Source.valrevexGrpIndex = 2
        '
        'BitsOutType
        '
        Me.BitsOutType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsOutType.Location = New System.Drawing.Point(26, 62)
        Me.BitsOutType.Name = "BitsOutType"
        Me.BitsOutType.Size = New System.Drawing.Size(150, 16)
        Me.BitsOutType.TabIndex = 53
        Me.BitsOutType.Text = "Type"
        Me.BitsOutType.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'T4PayloadPortB
        '
        Me.T4PayloadPortB.BackColor = System.Drawing.SystemColors.Window
        Me.T4PayloadPortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4PayloadPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4PayloadPortB.ForeColor = System.Drawing.Color.Black
        Me.T4PayloadPortB.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.T4PayloadPortB.ItemHeight = 13
        Me.T4PayloadPortB.Location = New System.Drawing.Point(176, 108)
        Me.T4PayloadPortB.MaxDropDownItems = 15
        Me.T4PayloadPortB.Name = "T4PayloadPortB"
        Me.T4PayloadPortB.Size = New System.Drawing.Size(100, 21)
        Me.T4PayloadPortB.TabIndex = 54
        Me.T4PayloadPortB.valrevexDisableText = False
        Me.T4PayloadPortB.valrevexDpAdditionalValue = Nothing
        Me.T4PayloadPortB.valrevexDpMax = 0
        Me.T4PayloadPortB.valrevexDpMin = 0
        Me.T4PayloadPortB.valrevexDpName = "PortBOutPayload"
        Me.T4PayloadPortB.valrevexGrpIndex = 2
        '
        'PayloadB
        '
        Me.PayloadB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayloadB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PayloadB.Location = New System.Drawing.Point(176, 108)
        Me.PayloadB.Name = "PayloadB"
        Me.PayloadB.Size = New System.Drawing.Size(100, 21)
        Me.PayloadB.TabIndex = 83
        Me.PayloadB.Text = "All-ones"
        Me.PayloadB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PayloadB.Visible = False
        '
        'T4PayloadPortA
        '
        Me.T4PayloadPortA.BackColor = System.Drawing.SystemColors.Window
        Me.T4PayloadPortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.T4PayloadPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4PayloadPortA.ForeColor = System.Drawing.Color.Black
        Me.T4PayloadPortA.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.T4PayloadPortA.ItemHeight = 13
        Me.T4PayloadPortA.Location = New System.Drawing.Point(176, 84)
        Me.T4PayloadPortA.MaxDropDownItems = 15
        Me.T4PayloadPortA.Name = "T4PayloadPortA"
        Me.T4PayloadPortA.Size = New System.Drawing.Size(100, 21)
        Me.T4PayloadPortA.TabIndex = 55
        Me.T4PayloadPortA.valrevexDisableText = False
        Me.T4PayloadPortA.valrevexDpAdditionalValue = Nothing
        Me.T4PayloadPortA.valrevexDpMax = 0
        Me.T4PayloadPortA.valrevexDpMin = 0
        Me.T4PayloadPortA.valrevexDpName = "PortAOutPayload"
        Me.T4PayloadPortA.valrevexGrpIndex = 2
        '
        'PayloadA
        '
        Me.PayloadA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayloadA.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PayloadA.Location = New System.Drawing.Point(176, 84)
        Me.PayloadA.Name = "PayloadA"
        Me.PayloadA.Size = New System.Drawing.Size(100, 21)
        Me.PayloadA.TabIndex = 82
        Me.PayloadA.Text = "All-ones"
        Me.PayloadA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PayloadA.Visible = False
        '
        'grbIstSetup
        '
        Me.grbIstSetup.Controls.Add(Me.CoutEnabled)
        Me.grbIstSetup.Controls.Add(Me.IstPort)
        Me.grbIstSetup.Controls.Add(Me.TieSSM)
        Me.grbIstSetup.Controls.Add(Me.TieForceSSM)
        Me.grbIstSetup.Controls.Add(Me.lblTieForceSSM)
        Me.grbIstSetup.Controls.Add(Me.lblTieSSM)
        Me.grbIstSetup.Controls.Add(Me.lblCOut)
        Me.grbIstSetup.Controls.Add(Me.lblCOutEnabled)
        Me.grbIstSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbIstSetup.Location = New System.Drawing.Point(6, 192)
        Me.grbIstSetup.Name = "grbIstSetup"
        Me.grbIstSetup.Size = New System.Drawing.Size(482, 104)
        Me.grbIstSetup.TabIndex = 9
        Me.grbIstSetup.TabStop = False
        Me.grbIstSetup.Text = " Intelligent Sync-Tie Output (C-out)"
        '
        'CoutEnabled
        '
        Me.CoutEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.CoutEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CoutEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoutEnabled.ForeColor = System.Drawing.Color.Black
        Me.CoutEnabled.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.CoutEnabled.ItemHeight = 13
        Me.CoutEnabled.Location = New System.Drawing.Point(40, 64)
        Me.CoutEnabled.MaxDropDownItems = 15
        Me.CoutEnabled.Name = "CoutEnabled"
        Me.CoutEnabled.Size = New System.Drawing.Size(80, 21)
        Me.CoutEnabled.TabIndex = 63
        Me.CoutEnabled.valrevexDisableText = False
        Me.CoutEnabled.valrevexDpAdditionalValue = Nothing
        Me.CoutEnabled.valrevexDpMax = 0
        Me.CoutEnabled.valrevexDpMin = 0
        Me.CoutEnabled.valrevexDpName = "CoutEnabled"
        Me.CoutEnabled.valrevexGrpIndex = 2
        '
        'IstPort
        '
        Me.IstPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IstPort.Location = New System.Drawing.Point(8, 42)
        Me.IstPort.Name = "IstPort"
        Me.IstPort.Size = New System.Drawing.Size(48, 21)
        Me.IstPort.TabIndex = 62
        Me.IstPort.Text = "Output"
        Me.IstPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TieSSM
        '
        Me.TieSSM.BackColor = System.Drawing.SystemColors.Control
        Me.TieSSM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieSSM.ForeColor = System.Drawing.Color.Black
        Me.TieSSM.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.TieSSM.Location = New System.Drawing.Point(286, 64)
        Me.TieSSM.Name = "TieSSM"
        Me.TieSSM.Size = New System.Drawing.Size(140, 21)
        Me.TieSSM.TabIndex = 60
        Me.TieSSM.Text = "-"
        Me.TieSSM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieSSM.valrevexDisableBackColor = False
        Me.TieSSM.valrevexDisableText = False
        Me.TieSSM.valrevexDpName = "TieOutSsm"
        Me.TieSSM.valrevexGrpIndex = 2
        '
        'TieForceSSM
        '
        Me.TieForceSSM.BackColor = System.Drawing.SystemColors.Window
        Me.TieForceSSM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TieForceSSM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieForceSSM.ForeColor = System.Drawing.Color.Black
        Me.TieForceSSM.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.TieForceSSM.ItemHeight = 13
        Me.TieForceSSM.Location = New System.Drawing.Point(133, 64)
        Me.TieForceSSM.MaxDropDownItems = 15
        Me.TieForceSSM.Name = "TieForceSSM"
        Me.TieForceSSM.Size = New System.Drawing.Size(140, 21)
        Me.TieForceSSM.TabIndex = 59
        Me.TieForceSSM.valrevexDisableText = False
        Me.TieForceSSM.valrevexDpAdditionalValue = Nothing
        Me.TieForceSSM.valrevexDpMax = 0
        Me.TieForceSSM.valrevexDpMin = 0
        Me.TieForceSSM.valrevexDpName = "TieOutSsmForce"
        Me.TieForceSSM.valrevexGrpIndex = 2
        '
        'lblTieForceSSM
        '
        Me.lblTieForceSSM.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieForceSSM.Location = New System.Drawing.Point(133, 42)
        Me.lblTieForceSSM.Name = "lblTieForceSSM"
        Me.lblTieForceSSM.Size = New System.Drawing.Size(140, 21)
        Me.lblTieForceSSM.TabIndex = 28
        Me.lblTieForceSSM.Text = "Force SSM"
        Me.lblTieForceSSM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTieForceSSM.valrevexDpName = "TieOutSsmForce"
        Me.lblTieForceSSM.valrevexGrpIndex = 2
        '
        'lblTieSSM
        '
        Me.lblTieSSM.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieSSM.Location = New System.Drawing.Point(286, 42)
        Me.lblTieSSM.Name = "lblTieSSM"
        Me.lblTieSSM.Size = New System.Drawing.Size(140, 21)
        Me.lblTieSSM.TabIndex = 27
        Me.lblTieSSM.Text = "SSM"
        Me.lblTieSSM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTieSSM.valrevexDpName = "TieOutSsm"
        Me.lblTieSSM.valrevexGrpIndex = 2
        '
        'lblCOut
        '
        Me.lblCOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOut.Location = New System.Drawing.Point(20, 64)
        Me.lblCOut.Name = "lblCOut"
        Me.lblCOut.Size = New System.Drawing.Size(40, 21)
        Me.lblCOut.TabIndex = 61
        Me.lblCOut.Text = "C"
        Me.lblCOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCOut.valrevexDpName = "CoutEnabled"
        Me.lblCOut.valrevexGrpIndex = 2
        '
        'lblCOutEnabled
        '
        Me.lblCOutEnabled.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOutEnabled.Location = New System.Drawing.Point(40, 42)
        Me.lblCOutEnabled.Name = "lblCOutEnabled"
        Me.lblCOutEnabled.Size = New System.Drawing.Size(80, 21)
        Me.lblCOutEnabled.TabIndex = 64
        Me.lblCOutEnabled.Text = "Enable"
        Me.lblCOutEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCOutEnabled.valrevexDpName = "CoutEnabled"
        Me.lblCOutEnabled.valrevexGrpIndex = 2
        '
        'TabT1Interface
        '
        Me.TabT1Interface.Controls.Add(Me.grbT1Setup)
        Me.TabT1Interface.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabT1Interface.Location = New System.Drawing.Point(4, 23)
        Me.TabT1Interface.Name = "TabT1Interface"
        Me.TabT1Interface.Size = New System.Drawing.Size(500, 343)
        Me.TabT1Interface.TabIndex = 2
        Me.TabT1Interface.Text = "DS1 Interface"
        Me.TabT1Interface.Visible = False
        '
        'grbT1Setup
        '
        Me.grbT1Setup.Controls.Add(Me.PortAOutType)
        Me.grbT1Setup.Controls.Add(Me.PortBOutType)
        Me.grbT1Setup.Controls.Add(Me.PortAType)
        Me.grbT1Setup.Controls.Add(Me.PortBType)
        Me.grbT1Setup.Controls.Add(Me.T4TypePortAhidden)
        Me.grbT1Setup.Controls.Add(Me.T4TypePortBhidden)
        Me.grbT1Setup.Controls.Add(Me.ClearCounters)
        Me.grbT1Setup.Controls.Add(Me.StatusPortA)
        Me.grbT1Setup.Controls.Add(Me.StatusPortB)
        Me.grbT1Setup.Controls.Add(Me.CViolationsPortB)
        Me.grbT1Setup.Controls.Add(Me.CViolationsPortA)
        Me.grbT1Setup.Controls.Add(Me.LboPortB)
        Me.grbT1Setup.Controls.Add(Me.FrameFormatPortB)
        Me.grbT1Setup.Controls.Add(Me.LineCodePortB)
        Me.grbT1Setup.Controls.Add(Me.LboPortA)
        Me.grbT1Setup.Controls.Add(Me.FrameFormatPortA)
        Me.grbT1Setup.Controls.Add(Me.LineCodePortA)
        Me.grbT1Setup.Controls.Add(Me.FOSErrorsPortB)
        Me.grbT1Setup.Controls.Add(Me.BPViolationsPortB)
        Me.grbT1Setup.Controls.Add(Me.BocinPortB)
        Me.grbT1Setup.Controls.Add(Me.T1PortB)
        Me.grbT1Setup.Controls.Add(Me.T1PortA)
        Me.grbT1Setup.Controls.Add(Me.FOSErrorsPortA)
        Me.grbT1Setup.Controls.Add(Me.BPViolationsPortA)
        Me.grbT1Setup.Controls.Add(Me.BocinPortA)
        Me.grbT1Setup.Controls.Add(Me.lblLBO)
        Me.grbT1Setup.Controls.Add(Me.lblLineCodePort)
        Me.grbT1Setup.Controls.Add(Me.lblFrameFormatPort)
        Me.grbT1Setup.Controls.Add(Me.lblFOSErrorsPort)
        Me.grbT1Setup.Controls.Add(Me.lblBPViolationsPort)
        Me.grbT1Setup.Controls.Add(Me.lblCViolationsPort)
        Me.grbT1Setup.Controls.Add(Me.lblBOCinPort)
        Me.grbT1Setup.Controls.Add(Me.lblStatusPort)
        Me.grbT1Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbT1Setup.Location = New System.Drawing.Point(11, 7)
        Me.grbT1Setup.Name = "grbT1Setup"
        Me.grbT1Setup.Size = New System.Drawing.Size(478, 269)
        Me.grbT1Setup.TabIndex = 8
        Me.grbT1Setup.TabStop = False
        Me.grbT1Setup.Text = "DS1 Setup and Monitoring"
        '
        'PortAOutType
        '
        Me.PortAOutType.BackColor = System.Drawing.SystemColors.Control
        Me.PortAOutType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortAOutType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAOutType.ForeColor = System.Drawing.Color.Black
        Me.PortAOutType.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.PortAOutType.Location = New System.Drawing.Point(176, 232)
        Me.PortAOutType.Name = "PortAOutType"
        Me.PortAOutType.Size = New System.Drawing.Size(12, 12)
        Me.PortAOutType.TabIndex = 80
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
        Me.PortBOutType.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.PortBOutType.Location = New System.Drawing.Point(436, 232)
        Me.PortBOutType.Name = "PortBOutType"
        Me.PortBOutType.Size = New System.Drawing.Size(12, 12)
        Me.PortBOutType.TabIndex = 79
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
        Me.PortAType.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.PortAType.Location = New System.Drawing.Point(160, 232)
        Me.PortAType.Name = "PortAType"
        Me.PortAType.Size = New System.Drawing.Size(12, 12)
        Me.PortAType.TabIndex = 78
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
        Me.PortBType.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.PortBType.Location = New System.Drawing.Point(420, 232)
        Me.PortBType.Name = "PortBType"
        Me.PortBType.Size = New System.Drawing.Size(12, 12)
        Me.PortBType.TabIndex = 77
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
        Me.T4TypePortAhidden.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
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
        Me.T4TypePortBhidden.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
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
        Me.ClearCounters.Location = New System.Drawing.Point(243, 240)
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
        Me.StatusPortA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.StatusPortA.Location = New System.Drawing.Point(160, 207)
        Me.StatusPortA.Name = "StatusPortA"
        Me.StatusPortA.Size = New System.Drawing.Size(128, 21)
        Me.StatusPortA.TabIndex = 67
        Me.StatusPortA.Text = "-"
        Me.StatusPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusPortA.valrevexDisableBackColor = False
        Me.StatusPortA.valrevexDisableText = False
        Me.StatusPortA.valrevexDpName = "PortAStatus"
        Me.StatusPortA.valrevexGrpIndex = 3
        '
        'StatusPortB
        '
        Me.StatusPortB.BackColor = System.Drawing.SystemColors.Control
        Me.StatusPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusPortB.ForeColor = System.Drawing.Color.Black
        Me.StatusPortB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.StatusPortB.Location = New System.Drawing.Point(320, 207)
        Me.StatusPortB.Name = "StatusPortB"
        Me.StatusPortB.Size = New System.Drawing.Size(128, 21)
        Me.StatusPortB.TabIndex = 66
        Me.StatusPortB.Text = "-"
        Me.StatusPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusPortB.valrevexDisableBackColor = False
        Me.StatusPortB.valrevexDisableText = False
        Me.StatusPortB.valrevexDpName = "PortBStatus"
        Me.StatusPortB.valrevexGrpIndex = 3
        '
        'CViolationsPortB
        '
        Me.CViolationsPortB.BackColor = System.Drawing.SystemColors.Control
        Me.CViolationsPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CViolationsPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CViolationsPortB.ForeColor = System.Drawing.Color.Black
        Me.CViolationsPortB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.CViolationsPortB.Location = New System.Drawing.Point(320, 135)
        Me.CViolationsPortB.Name = "CViolationsPortB"
        Me.CViolationsPortB.Size = New System.Drawing.Size(128, 21)
        Me.CViolationsPortB.TabIndex = 65
        Me.CViolationsPortB.Text = "-"
        Me.CViolationsPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CViolationsPortB.valrevexDisableBackColor = False
        Me.CViolationsPortB.valrevexDisableText = True
        Me.CViolationsPortB.valrevexDpName = "PortBCodeViolations"
        Me.CViolationsPortB.valrevexGrpIndex = 3
        '
        'CViolationsPortA
        '
        Me.CViolationsPortA.BackColor = System.Drawing.SystemColors.Control
        Me.CViolationsPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CViolationsPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CViolationsPortA.ForeColor = System.Drawing.Color.Black
        Me.CViolationsPortA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.CViolationsPortA.Location = New System.Drawing.Point(160, 135)
        Me.CViolationsPortA.Name = "CViolationsPortA"
        Me.CViolationsPortA.Size = New System.Drawing.Size(128, 21)
        Me.CViolationsPortA.TabIndex = 64
        Me.CViolationsPortA.Text = "-"
        Me.CViolationsPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CViolationsPortA.valrevexDisableBackColor = False
        Me.CViolationsPortA.valrevexDisableText = True
        Me.CViolationsPortA.valrevexDpName = "PortACodeViolations"
        Me.CViolationsPortA.valrevexGrpIndex = 3
        '
        'LboPortB
        '
        Me.LboPortB.BackColor = System.Drawing.SystemColors.Window
        Me.LboPortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboPortB.ForeColor = System.Drawing.Color.Black
        Me.LboPortB.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.LboPortB.ItemHeight = 13
        Me.LboPortB.Location = New System.Drawing.Point(320, 87)
        Me.LboPortB.MaxDropDownItems = 15
        Me.LboPortB.Name = "LboPortB"
        Me.LboPortB.Size = New System.Drawing.Size(128, 21)
        Me.LboPortB.TabIndex = 63
        Me.LboPortB.valrevexDisableText = False
        Me.LboPortB.valrevexDpAdditionalValue = Nothing
        Me.LboPortB.valrevexDpMax = 0
        Me.LboPortB.valrevexDpMin = 0
        Me.LboPortB.valrevexDpName = "PortBLbo"
        Me.LboPortB.valrevexGrpIndex = 3
        '
        'FrameFormatPortB
        '
        Me.FrameFormatPortB.BackColor = System.Drawing.SystemColors.Window
        Me.FrameFormatPortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrameFormatPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFormatPortB.ForeColor = System.Drawing.Color.Black
        Me.FrameFormatPortB.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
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
        Me.FrameFormatPortB.valrevexDpName = "PortBFrameFormat"
        Me.FrameFormatPortB.valrevexGrpIndex = 3
        '
        'LineCodePortB
        '
        Me.LineCodePortB.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodePortB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodePortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodePortB.ForeColor = System.Drawing.Color.Black
        Me.LineCodePortB.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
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
        Me.LineCodePortB.valrevexDpName = "PortBLineCode"
        Me.LineCodePortB.valrevexGrpIndex = 3
        '
        'LboPortA
        '
        Me.LboPortA.BackColor = System.Drawing.SystemColors.Window
        Me.LboPortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboPortA.ForeColor = System.Drawing.Color.Black
        Me.LboPortA.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.LboPortA.ItemHeight = 13
        Me.LboPortA.Location = New System.Drawing.Point(160, 87)
        Me.LboPortA.MaxDropDownItems = 15
        Me.LboPortA.Name = "LboPortA"
        Me.LboPortA.Size = New System.Drawing.Size(128, 21)
        Me.LboPortA.TabIndex = 60
        Me.LboPortA.valrevexDisableText = False
        Me.LboPortA.valrevexDpAdditionalValue = Nothing
        Me.LboPortA.valrevexDpMax = 0
        Me.LboPortA.valrevexDpMin = 0
        Me.LboPortA.valrevexDpName = "PortALbo"
        Me.LboPortA.valrevexGrpIndex = 3
        '
        'FrameFormatPortA
        '
        Me.FrameFormatPortA.BackColor = System.Drawing.SystemColors.Window
        Me.FrameFormatPortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrameFormatPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFormatPortA.ForeColor = System.Drawing.Color.Black
        Me.FrameFormatPortA.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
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
        Me.FrameFormatPortA.valrevexDpName = "PortAFrameFormat"
        Me.FrameFormatPortA.valrevexGrpIndex = 3
        '
        'LineCodePortA
        '
        Me.LineCodePortA.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodePortA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodePortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodePortA.ForeColor = System.Drawing.Color.Black
        Me.LineCodePortA.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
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
        Me.LineCodePortA.valrevexDpName = "PortALineCode"
        Me.LineCodePortA.valrevexGrpIndex = 3
        '
        'FOSErrorsPortB
        '
        Me.FOSErrorsPortB.BackColor = System.Drawing.SystemColors.Control
        Me.FOSErrorsPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FOSErrorsPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FOSErrorsPortB.ForeColor = System.Drawing.Color.Black
        Me.FOSErrorsPortB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FOSErrorsPortB.Location = New System.Drawing.Point(320, 183)
        Me.FOSErrorsPortB.Name = "FOSErrorsPortB"
        Me.FOSErrorsPortB.Size = New System.Drawing.Size(128, 21)
        Me.FOSErrorsPortB.TabIndex = 57
        Me.FOSErrorsPortB.Text = "-"
        Me.FOSErrorsPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FOSErrorsPortB.valrevexDisableBackColor = False
        Me.FOSErrorsPortB.valrevexDisableText = False
        Me.FOSErrorsPortB.valrevexDpName = "PortBFOSErrors"
        Me.FOSErrorsPortB.valrevexGrpIndex = 3
        '
        'BPViolationsPortB
        '
        Me.BPViolationsPortB.BackColor = System.Drawing.SystemColors.Control
        Me.BPViolationsPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BPViolationsPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPViolationsPortB.ForeColor = System.Drawing.Color.Black
        Me.BPViolationsPortB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.BPViolationsPortB.Location = New System.Drawing.Point(320, 159)
        Me.BPViolationsPortB.Name = "BPViolationsPortB"
        Me.BPViolationsPortB.Size = New System.Drawing.Size(128, 21)
        Me.BPViolationsPortB.TabIndex = 56
        Me.BPViolationsPortB.Text = "-"
        Me.BPViolationsPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BPViolationsPortB.valrevexDisableBackColor = False
        Me.BPViolationsPortB.valrevexDisableText = True
        Me.BPViolationsPortB.valrevexDpName = "PortBBipolarViolations"
        Me.BPViolationsPortB.valrevexGrpIndex = 3
        '
        'BocinPortB
        '
        Me.BocinPortB.BackColor = System.Drawing.SystemColors.Control
        Me.BocinPortB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BocinPortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BocinPortB.ForeColor = System.Drawing.Color.Black
        Me.BocinPortB.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.BocinPortB.Location = New System.Drawing.Point(320, 111)
        Me.BocinPortB.Name = "BocinPortB"
        Me.BocinPortB.Size = New System.Drawing.Size(128, 21)
        Me.BocinPortB.TabIndex = 55
        Me.BocinPortB.Text = "-"
        Me.BocinPortB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BocinPortB.valrevexDisableBackColor = False
        Me.BocinPortB.valrevexDisableText = False
        Me.BocinPortB.valrevexDpName = "PortBInQL"
        Me.BocinPortB.valrevexGrpIndex = 3
        '
        'T1PortB
        '
        Me.T1PortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1PortB.Location = New System.Drawing.Point(320, 19)
        Me.T1PortB.Name = "T1PortB"
        Me.T1PortB.Size = New System.Drawing.Size(128, 16)
        Me.T1PortB.TabIndex = 54
        Me.T1PortB.Text = "Port B"
        Me.T1PortB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'T1PortA
        '
        Me.T1PortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1PortA.Location = New System.Drawing.Point(160, 19)
        Me.T1PortA.Name = "T1PortA"
        Me.T1PortA.Size = New System.Drawing.Size(128, 16)
        Me.T1PortA.TabIndex = 53
        Me.T1PortA.Text = "Port A"
        Me.T1PortA.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FOSErrorsPortA
        '
        Me.FOSErrorsPortA.BackColor = System.Drawing.SystemColors.Control
        Me.FOSErrorsPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FOSErrorsPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FOSErrorsPortA.ForeColor = System.Drawing.Color.Black
        Me.FOSErrorsPortA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FOSErrorsPortA.Location = New System.Drawing.Point(160, 183)
        Me.FOSErrorsPortA.Name = "FOSErrorsPortA"
        Me.FOSErrorsPortA.Size = New System.Drawing.Size(128, 21)
        Me.FOSErrorsPortA.TabIndex = 32
        Me.FOSErrorsPortA.Text = "-"
        Me.FOSErrorsPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FOSErrorsPortA.valrevexDisableBackColor = False
        Me.FOSErrorsPortA.valrevexDisableText = False
        Me.FOSErrorsPortA.valrevexDpName = "PortAFOSErrors"
        Me.FOSErrorsPortA.valrevexGrpIndex = 3
        '
        'BPViolationsPortA
        '
        Me.BPViolationsPortA.BackColor = System.Drawing.SystemColors.Control
        Me.BPViolationsPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BPViolationsPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPViolationsPortA.ForeColor = System.Drawing.Color.Black
        Me.BPViolationsPortA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.BPViolationsPortA.Location = New System.Drawing.Point(160, 159)
        Me.BPViolationsPortA.Name = "BPViolationsPortA"
        Me.BPViolationsPortA.Size = New System.Drawing.Size(128, 21)
        Me.BPViolationsPortA.TabIndex = 31
        Me.BPViolationsPortA.Text = "-"
        Me.BPViolationsPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BPViolationsPortA.valrevexDisableBackColor = False
        Me.BPViolationsPortA.valrevexDisableText = True
        Me.BPViolationsPortA.valrevexDpName = "PortABipolarViolations"
        Me.BPViolationsPortA.valrevexGrpIndex = 3
        '
        'BocinPortA
        '
        Me.BocinPortA.BackColor = System.Drawing.SystemColors.Control
        Me.BocinPortA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BocinPortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BocinPortA.ForeColor = System.Drawing.Color.Black
        Me.BocinPortA.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.BocinPortA.Location = New System.Drawing.Point(160, 111)
        Me.BocinPortA.Name = "BocinPortA"
        Me.BocinPortA.Size = New System.Drawing.Size(128, 21)
        Me.BocinPortA.TabIndex = 29
        Me.BocinPortA.Text = "-"
        Me.BocinPortA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BocinPortA.valrevexDisableBackColor = False
        Me.BocinPortA.valrevexDisableText = False
        Me.BocinPortA.valrevexDpName = "PortAInQL"
        Me.BocinPortA.valrevexGrpIndex = 3
        '
        'lblLBO
        '
        Me.lblLBO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLBO.Location = New System.Drawing.Point(7, 87)
        Me.lblLBO.Name = "lblLBO"
        Me.lblLBO.Size = New System.Drawing.Size(169, 21)
        Me.lblLBO.TabIndex = 3
        Me.lblLBO.Text = "LBO (ft)"
        Me.lblLBO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLBO.valrevexDpName = "PortALbo"
        Me.lblLBO.valrevexGrpIndex = 3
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
        Me.lblLineCodePort.valrevexDpName = "PortALineCode"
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
        Me.lblFrameFormatPort.valrevexDpName = "PortAFrameFormat"
        Me.lblFrameFormatPort.valrevexGrpIndex = 3
        '
        'lblFOSErrorsPort
        '
        Me.lblFOSErrorsPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFOSErrorsPort.Location = New System.Drawing.Point(8, 183)
        Me.lblFOSErrorsPort.Name = "lblFOSErrorsPort"
        Me.lblFOSErrorsPort.Size = New System.Drawing.Size(168, 21)
        Me.lblFOSErrorsPort.TabIndex = 70
        Me.lblFOSErrorsPort.Text = "FOS Errors"
        Me.lblFOSErrorsPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFOSErrorsPort.valrevexDpName = "FosErrors"
        Me.lblFOSErrorsPort.valrevexGrpIndex = 3
        '
        'lblBPViolationsPort
        '
        Me.lblBPViolationsPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBPViolationsPort.Location = New System.Drawing.Point(8, 159)
        Me.lblBPViolationsPort.Name = "lblBPViolationsPort"
        Me.lblBPViolationsPort.Size = New System.Drawing.Size(168, 21)
        Me.lblBPViolationsPort.TabIndex = 69
        Me.lblBPViolationsPort.Text = "Bipolar Violations"
        Me.lblBPViolationsPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBPViolationsPort.valrevexDpName = "PortABipolarViolations"
        Me.lblBPViolationsPort.valrevexGrpIndex = 3
        '
        'lblCViolationsPort
        '
        Me.lblCViolationsPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCViolationsPort.Location = New System.Drawing.Point(8, 135)
        Me.lblCViolationsPort.Name = "lblCViolationsPort"
        Me.lblCViolationsPort.Size = New System.Drawing.Size(168, 21)
        Me.lblCViolationsPort.TabIndex = 68
        Me.lblCViolationsPort.Text = "Code Violations"
        Me.lblCViolationsPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCViolationsPort.valrevexDpName = "PortACodeViolations"
        Me.lblCViolationsPort.valrevexGrpIndex = 3
        '
        'lblBOCinPort
        '
        Me.lblBOCinPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBOCinPort.Location = New System.Drawing.Point(8, 111)
        Me.lblBOCinPort.Name = "lblBOCinPort"
        Me.lblBOCinPort.Size = New System.Drawing.Size(168, 21)
        Me.lblBOCinPort.TabIndex = 71
        Me.lblBOCinPort.Text = "SSM-in"
        Me.lblBOCinPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBOCinPort.valrevexDpName = "PortAInQL"
        Me.lblBOCinPort.valrevexGrpIndex = 3
        '
        'lblStatusPort
        '
        Me.lblStatusPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusPort.Location = New System.Drawing.Point(8, 207)
        Me.lblStatusPort.Name = "lblStatusPort"
        Me.lblStatusPort.Size = New System.Drawing.Size(168, 21)
        Me.lblStatusPort.TabIndex = 72
        Me.lblStatusPort.Text = "Status"
        Me.lblStatusPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatusPort.valrevexDpName = "PortAStatus"
        Me.lblStatusPort.valrevexGrpIndex = 3
        '
        'JSync
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "JSync"
        Me.Size = New System.Drawing.Size(507, 445)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbClockSrcSetup.ResumeLayout(False)
        Me.grbShelfClockSupply.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbUnitSetup.ResumeLayout(False)
        Me.TabSyncOutputs.ResumeLayout(False)
        Me.grbOutputClockSupply.ResumeLayout(False)
        Me.grbIstSetup.ResumeLayout(False)
        Me.TabT1Interface.ResumeLayout(False)
        Me.grbT1Setup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


#End Region

End Class
