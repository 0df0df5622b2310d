Partial Public Class pTie
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabJvtStatus = New System.Windows.Forms.TabPage()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Priority7 = New valrevexComboBox()
        Me.Soy7 = New valrevexComboBox()
        Me.Force7 = New valrevexComboBox()
        Me.Priority6 = New valrevexComboBox()
        Me.Soy6 = New valrevexComboBox()
        Me.Force6 = New valrevexComboBox()
        Me.Priority5 = New valrevexComboBox()
        Me.Soy5 = New valrevexComboBox()
        Me.Force5 = New valrevexComboBox()
        Me.Soy4 = New valrevexComboBox()
        Me.Force4 = New valrevexComboBox()
        Me.lblPriority = New valrevexHeader()
        Me.Priority1 = New valrevexComboBox()
        Me.Soy1 = New valrevexComboBox()
        Me.Soy2 = New valrevexComboBox()
        Me.Soy3 = New valrevexComboBox()
        Me.Force1 = New valrevexComboBox()
        Me.Force2 = New valrevexComboBox()
        Me.Force3 = New valrevexComboBox()
        Me.Priority4 = New valrevexComboBox()
        Me.Priority3 = New valrevexComboBox()
        Me.Priority2 = New valrevexComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Slot7 = New valrevexComboBox()
        Me.XmtByte7 = New valrevexComboBox()
        Me.RcvByte7 = New valrevexLabel()
        Me.TU7 = New valrevexLabel()
        Me.Status7 = New valrevexLabel()
        Me.Output7 = New valrevexLabel()
        Me.Slot6 = New valrevexComboBox()
        Me.XmtByte6 = New valrevexComboBox()
        Me.RcvByte6 = New valrevexLabel()
        Me.TU6 = New valrevexLabel()
        Me.Status6 = New valrevexLabel()
        Me.Output6 = New valrevexLabel()
        Me.Slot5 = New valrevexComboBox()
        Me.XmtByte5 = New valrevexComboBox()
        Me.RcvByte5 = New valrevexLabel()
        Me.TU5 = New valrevexLabel()
        Me.Status5 = New valrevexLabel()
        Me.Output5 = New valrevexLabel()
        Me.Slot4 = New valrevexComboBox()
        Me.XmtByte4 = New valrevexComboBox()
        Me.RcvByte4 = New valrevexLabel()
        Me.lblRcvByte = New valrevexHeader()
        Me.lblTu = New valrevexHeader()
        Me.TU4 = New valrevexLabel()
        Me.Status4 = New valrevexLabel()
        Me.Output4 = New valrevexLabel()
        Me.Slot3 = New valrevexComboBox()
        Me.TU3 = New valrevexLabel()
        Me.Status3 = New valrevexLabel()
        Me.Output3 = New valrevexLabel()
        Me.RcvByte3 = New valrevexLabel()
        Me.Slot2 = New valrevexComboBox()
        Me.TU2 = New valrevexLabel()
        Me.Status2 = New valrevexLabel()
        Me.Output2 = New valrevexLabel()
        Me.RcvByte2 = New valrevexLabel()
        Me.Slot1 = New valrevexComboBox()
        Me.TU1 = New valrevexLabel()
        Me.Status1 = New valrevexLabel()
        Me.Output1 = New valrevexLabel()
        Me.RcvByte1 = New valrevexLabel()
        Me.lblStatus = New valrevexHeader()
        Me.lblOutput = New valrevexHeader()
        Me.lblXmtByte = New valrevexHeader()
        Me.XmtByte1 = New valrevexComboBox()
        Me.XmtByte2 = New valrevexComboBox()
        Me.XmtByte3 = New valrevexComboBox()
        Me.grbDS1 = New System.Windows.Forms.GroupBox()
        Me.lblUnitStatus = New valrevexHeader()
        Me.lblTemperature = New valrevexHeader()
        Me.ValrevexLabel1 = New valrevexLabel()
        Me.Temperature = New valrevexLabel()
        Me.TabTieStatus = New System.Windows.Forms.TabPage()
        Me.grbTieLocal = New System.Windows.Forms.GroupBox()
        Me.FarPort5 = New valrevexLabel()
        Me.FarPort7 = New valrevexLabel()
        Me.FarPort6 = New valrevexLabel()
        Me.FarPort4 = New valrevexLabel()
        Me.FarPort2 = New valrevexLabel()
        Me.FarPort1 = New valrevexLabel()
        Me.lblFarPort = New valrevexHeader()
        Me.FarTu5 = New valrevexLabel()
        Me.FarTu7 = New valrevexLabel()
        Me.FarTu6 = New valrevexLabel()
        Me.FarTu4 = New valrevexLabel()
        Me.FarTu3 = New valrevexLabel()
        Me.FarTu2 = New valrevexLabel()
        Me.FarTu1 = New valrevexLabel()
        Me.lblFarTu = New valrevexHeader()
        Me.FarTif7 = New valrevexLabel()
        Me.FarTif6 = New valrevexLabel()
        Me.FarTif5 = New valrevexLabel()
        Me.FarTif4 = New valrevexLabel()
        Me.FarTif2 = New valrevexLabel()
        Me.FarTif1 = New valrevexLabel()
        Me.lblFarTif = New valrevexHeader()
        Me.FarSpe7 = New valrevexLabel()
        Me.FarSpe6 = New valrevexLabel()
        Me.FarSpe5 = New valrevexLabel()
        Me.FarSpe4 = New valrevexLabel()
        Me.FarSpe3 = New valrevexLabel()
        Me.FarSpe2 = New valrevexLabel()
        Me.FarSpe1 = New valrevexLabel()
        Me.lblFarSpe = New valrevexHeader()
        Me.FarNode7 = New valrevexLabel()
        Me.FarNode6 = New valrevexLabel()
        Me.FarNode5 = New valrevexLabel()
        Me.FarNode4 = New valrevexLabel()
        Me.FarNode3 = New valrevexLabel()
        Me.FarNode2 = New valrevexLabel()
        Me.FarNode1 = New valrevexLabel()
        Me.lblFarNode = New valrevexHeader()
        Me.FarRing7 = New valrevexLabel()
        Me.FarRing6 = New valrevexLabel()
        Me.FarRing5 = New valrevexLabel()
        Me.FarRing4 = New valrevexLabel()
        Me.FarRing3 = New valrevexLabel()
        Me.FarRing2 = New valrevexLabel()
        Me.FarRing1 = New valrevexLabel()
        Me.lblFarRing = New valrevexHeader()
        Me.LocPort7 = New System.Windows.Forms.Label()
        Me.LocPort6 = New System.Windows.Forms.Label()
        Me.LocPort5 = New System.Windows.Forms.Label()
        Me.LocPort4 = New System.Windows.Forms.Label()
        Me.LocPort2 = New System.Windows.Forms.Label()
        Me.LocPort3 = New System.Windows.Forms.Label()
        Me.LocPort1 = New System.Windows.Forms.Label()
        Me.lblLport = New System.Windows.Forms.Label()
        Me.TieCable7 = New valrevexLabel()
        Me.TieCable6 = New valrevexLabel()
        Me.TieCable5 = New valrevexLabel()
        Me.TieCable4 = New valrevexLabel()
        Me.TieCable3 = New valrevexLabel()
        Me.TieCable2 = New valrevexLabel()
        Me.TieCable1 = New valrevexLabel()
        Me.lblTieCable = New valrevexHeader()
        Me.FarTif3 = New valrevexLabel()
        Me.FarPort3 = New valrevexLabel()
        Me.TabErrors = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Loopback7 = New valrevexComboBox()
        Me.Loopback6 = New valrevexComboBox()
        Me.Loopback5 = New valrevexComboBox()
        Me.Loopback4 = New valrevexComboBox()
        Me.Loopback1 = New valrevexComboBox()
        Me.Loopback2 = New valrevexComboBox()
        Me.Loopback3 = New valrevexComboBox()
        Me.lblLoopback = New valrevexHeader()
        Me.Status7a = New valrevexLabel()
        Me.Status6a = New valrevexLabel()
        Me.Status5a = New valrevexLabel()
        Me.Status4a = New valrevexLabel()
        Me.Status3a = New valrevexLabel()
        Me.Status2a = New valrevexLabel()
        Me.Status1a = New valrevexLabel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.rstBerAll = New valrevexCheckBox()
        Me.LocBer7 = New valrevexLabel()
        Me.LocBer6 = New valrevexLabel()
        Me.LocBer5 = New valrevexLabel()
        Me.LocBer4 = New valrevexLabel()
        Me.LocBer3 = New valrevexLabel()
        Me.LocBer2 = New valrevexLabel()
        Me.LocBer1 = New valrevexLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BerThresh7 = New valrevexComboBox()
        Me.TuB7 = New valrevexLabel()
        Me.FarCount7 = New valrevexLabel()
        Me.FarBer7 = New valrevexLabel()
        Me.BerThresh6 = New valrevexComboBox()
        Me.TuB6 = New valrevexLabel()
        Me.FarCount6 = New valrevexLabel()
        Me.FarBer6 = New valrevexLabel()
        Me.BerThresh5 = New valrevexComboBox()
        Me.TuB5 = New valrevexLabel()
        Me.FarCount5 = New valrevexLabel()
        Me.FarBer5 = New valrevexLabel()
        Me.BerThresh4 = New valrevexComboBox()
        Me.BerThresh3 = New valrevexComboBox()
        Me.BerThresh2 = New valrevexComboBox()
        Me.BerThresh1 = New valrevexComboBox()
        Me.lblTuB = New valrevexHeader()
        Me.TuB4 = New valrevexLabel()
        Me.FarCount4 = New valrevexLabel()
        Me.FarBer4 = New valrevexLabel()
        Me.TuB3 = New valrevexLabel()
        Me.FarCount3 = New valrevexLabel()
        Me.FarBer3 = New valrevexLabel()
        Me.TuB2 = New valrevexLabel()
        Me.FarCount2 = New valrevexLabel()
        Me.FarBer2 = New valrevexLabel()
        Me.TuB1 = New valrevexLabel()
        Me.lblStatusa = New valrevexHeader()
        Me.FarCount1 = New valrevexLabel()
        Me.FarBer1 = New valrevexLabel()
        Me.lblFarBer = New valrevexHeader()
        Me.lblLocBer = New valrevexHeader()
        Me.lblThresh = New valrevexHeader()
        Me.lblFarCount = New valrevexHeader()
        Me.LocCount7 = New valrevexLabel()
        Me.LocCount6 = New valrevexLabel()
        Me.LocCount5 = New valrevexLabel()
        Me.LocCount4 = New valrevexLabel()
        Me.LocCount3 = New valrevexLabel()
        Me.LocCount2 = New valrevexLabel()
        Me.LocCount1 = New valrevexLabel()
        Me.lblLocCount = New valrevexHeader()
        Me.TabJvtData = New System.Windows.Forms.TabPage()
        Me.grbJvtSel = New System.Windows.Forms.GroupBox()
        Me.Jvt7 = New System.Windows.Forms.RadioButton()
        Me.Jvt6 = New System.Windows.Forms.RadioButton()
        Me.Jvt5 = New System.Windows.Forms.RadioButton()
        Me.Jvt4 = New System.Windows.Forms.RadioButton()
        Me.Jvt3 = New System.Windows.Forms.RadioButton()
        Me.Jvt2 = New System.Windows.Forms.RadioButton()
        Me.Jvt1 = New System.Windows.Forms.RadioButton()
        Me.pnlLegend = New System.Windows.Forms.Panel()
        Me.lblV5 = New System.Windows.Forms.Label()
        Me.lblV2 = New System.Windows.Forms.Label()
        Me.lblV1 = New System.Windows.Forms.Label()
        Me.grbJvtData = New System.Windows.Forms.GroupBox()
        Me.jvtDataTable = New valrevexTtuData()
        Me.lblNoAssigned = New System.Windows.Forms.Label()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.grbDS1.SuspendLayout()
        Me.TabTieStatus.SuspendLayout()
        Me.grbTieLocal.SuspendLayout()
        Me.TabErrors.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbJvtSel.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(501, 24)
        Me.lblUnitName.Text = "TIE (86435-XX)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabTieStatus)
        Me.MainTabControl.Controls.Add(Me.TabErrors)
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
        Me.TabJvtStatus.Controls.Add(Me.GroupBox2)
        Me.TabJvtStatus.Controls.Add(Me.grbDS1)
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
        Me.grbLocation.Location = New System.Drawing.Point(3, 245)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(252, 43)
        Me.grbLocation.TabIndex = 92
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(172, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot.TabIndex = 97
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
        Me.lblShelf.Size = New System.Drawing.Size(32, 21)
        Me.lblShelf.TabIndex = 95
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
        Me.lblRack.Size = New System.Drawing.Size(32, 21)
        Me.lblRack.TabIndex = 93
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
        Me.Slot.Location = New System.Drawing.Point(204, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 98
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
        Me.Shelf.Location = New System.Drawing.Point(122, 16)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 96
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
        Me.Rack.Location = New System.Drawing.Point(40, 16)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 94
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Priority7)
        Me.GroupBox2.Controls.Add(Me.Soy7)
        Me.GroupBox2.Controls.Add(Me.Force7)
        Me.GroupBox2.Controls.Add(Me.Priority6)
        Me.GroupBox2.Controls.Add(Me.Soy6)
        Me.GroupBox2.Controls.Add(Me.Force6)
        Me.GroupBox2.Controls.Add(Me.Priority5)
        Me.GroupBox2.Controls.Add(Me.Soy5)
        Me.GroupBox2.Controls.Add(Me.Force5)
        Me.GroupBox2.Controls.Add(Me.Soy4)
        Me.GroupBox2.Controls.Add(Me.Force4)
        Me.GroupBox2.Controls.Add(Me.lblPriority)
        Me.GroupBox2.Controls.Add(Me.Priority1)
        Me.GroupBox2.Controls.Add(Me.Soy1)
        Me.GroupBox2.Controls.Add(Me.Soy2)
        Me.GroupBox2.Controls.Add(Me.Soy3)
        Me.GroupBox2.Controls.Add(Me.Force1)
        Me.GroupBox2.Controls.Add(Me.Force2)
        Me.GroupBox2.Controls.Add(Me.Force3)
        Me.GroupBox2.Controls.Add(Me.Priority4)
        Me.GroupBox2.Controls.Add(Me.Priority3)
        Me.GroupBox2.Controls.Add(Me.Priority2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Slot7)
        Me.GroupBox2.Controls.Add(Me.XmtByte7)
        Me.GroupBox2.Controls.Add(Me.RcvByte7)
        Me.GroupBox2.Controls.Add(Me.TU7)
        Me.GroupBox2.Controls.Add(Me.Status7)
        Me.GroupBox2.Controls.Add(Me.Output7)
        Me.GroupBox2.Controls.Add(Me.Slot6)
        Me.GroupBox2.Controls.Add(Me.XmtByte6)
        Me.GroupBox2.Controls.Add(Me.RcvByte6)
        Me.GroupBox2.Controls.Add(Me.TU6)
        Me.GroupBox2.Controls.Add(Me.Status6)
        Me.GroupBox2.Controls.Add(Me.Output6)
        Me.GroupBox2.Controls.Add(Me.Slot5)
        Me.GroupBox2.Controls.Add(Me.XmtByte5)
        Me.GroupBox2.Controls.Add(Me.RcvByte5)
        Me.GroupBox2.Controls.Add(Me.TU5)
        Me.GroupBox2.Controls.Add(Me.Status5)
        Me.GroupBox2.Controls.Add(Me.Output5)
        Me.GroupBox2.Controls.Add(Me.Slot4)
        Me.GroupBox2.Controls.Add(Me.XmtByte4)
        Me.GroupBox2.Controls.Add(Me.RcvByte4)
        Me.GroupBox2.Controls.Add(Me.lblRcvByte)
        Me.GroupBox2.Controls.Add(Me.lblTu)
        Me.GroupBox2.Controls.Add(Me.TU4)
        Me.GroupBox2.Controls.Add(Me.Status4)
        Me.GroupBox2.Controls.Add(Me.Output4)
        Me.GroupBox2.Controls.Add(Me.Slot3)
        Me.GroupBox2.Controls.Add(Me.TU3)
        Me.GroupBox2.Controls.Add(Me.Status3)
        Me.GroupBox2.Controls.Add(Me.Output3)
        Me.GroupBox2.Controls.Add(Me.RcvByte3)
        Me.GroupBox2.Controls.Add(Me.Slot2)
        Me.GroupBox2.Controls.Add(Me.TU2)
        Me.GroupBox2.Controls.Add(Me.Status2)
        Me.GroupBox2.Controls.Add(Me.Output2)
        Me.GroupBox2.Controls.Add(Me.RcvByte2)
        Me.GroupBox2.Controls.Add(Me.Slot1)
        Me.GroupBox2.Controls.Add(Me.TU1)
        Me.GroupBox2.Controls.Add(Me.Status1)
        Me.GroupBox2.Controls.Add(Me.Output1)
        Me.GroupBox2.Controls.Add(Me.RcvByte1)
        Me.GroupBox2.Controls.Add(Me.lblStatus)
        Me.GroupBox2.Controls.Add(Me.lblOutput)
        Me.GroupBox2.Controls.Add(Me.lblXmtByte)
        Me.GroupBox2.Controls.Add(Me.XmtByte1)
        Me.GroupBox2.Controls.Add(Me.XmtByte2)
        Me.GroupBox2.Controls.Add(Me.XmtByte3)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(486, 202)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Setup"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(35, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 26)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "TIFport Slot #"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label58.Location = New System.Drawing.Point(282, 15)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(54, 26)
        Me.Label58.TabIndex = 10
        Me.Label58.Text = "Switch on RDI"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label28.Location = New System.Drawing.Point(6, 15)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 26)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Tie Port"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(337, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 26)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Force Off-line"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Priority7
        '
        Me.Priority7.BackColor = System.Drawing.SystemColors.Window
        Me.Priority7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority7.ForeColor = System.Drawing.Color.Black
        Me.Priority7.FormatToType = valrevexComboBox.FormatType.None
        Me.Priority7.ItemHeight = 13
        Me.Priority7.Location = New System.Drawing.Point(227, 171)
        Me.Priority7.MaxDropDownItems = 15
        Me.Priority7.Name = "Priority7"
        Me.Priority7.Size = New System.Drawing.Size(54, 21)
        Me.Priority7.TabIndex = 80
        Me.Priority7.ValuesToDiscard = Nothing
        Me.Priority7.ValuesToKeep = Nothing
        Me.Priority7.valrevexDisableText = False
        Me.Priority7.valrevexDpAdditionalValue = ""
        Me.Priority7.valrevexDpArrayIndex = 6
        Me.Priority7.valrevexDpMax = 0
        Me.Priority7.valrevexDpMin = 0
        Me.Priority7.valrevexDpName = "JvtPriority"
        Me.Priority7.valrevexGrpIndex = 1
        '
        'Soy7
        '
        Me.Soy7.BackColor = System.Drawing.SystemColors.Window
        Me.Soy7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy7.ForeColor = System.Drawing.Color.Black
        Me.Soy7.FormatToType = valrevexComboBox.FormatType.None
        Me.Soy7.ItemHeight = 13
        Me.Soy7.Location = New System.Drawing.Point(282, 171)
        Me.Soy7.MaxDropDownItems = 15
        Me.Soy7.Name = "Soy7"
        Me.Soy7.Size = New System.Drawing.Size(54, 21)
        Me.Soy7.TabIndex = 81
        Me.Soy7.ValuesToDiscard = Nothing
        Me.Soy7.ValuesToKeep = Nothing
        Me.Soy7.valrevexDisableText = False
        Me.Soy7.valrevexDpAdditionalValue = ""
        Me.Soy7.valrevexDpArrayIndex = 6
        Me.Soy7.valrevexDpMax = 0
        Me.Soy7.valrevexDpMin = 0
        Me.Soy7.valrevexDpName = "JvtSOY"
        Me.Soy7.valrevexGrpIndex = 1
        '
        'Force7
        '
        Me.Force7.BackColor = System.Drawing.SystemColors.Window
        Me.Force7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force7.ForeColor = System.Drawing.Color.Black
        Me.Force7.FormatToType = valrevexComboBox.FormatType.None
        Me.Force7.ItemHeight = 13
        Me.Force7.Location = New System.Drawing.Point(337, 171)
        Me.Force7.MaxDropDownItems = 15
        Me.Force7.Name = "Force7"
        Me.Force7.Size = New System.Drawing.Size(54, 21)
        Me.Force7.TabIndex = 82
        Me.Force7.ValuesToDiscard = Nothing
        Me.Force7.ValuesToKeep = Nothing
        Me.Force7.valrevexDisableText = False
        Me.Force7.valrevexDpAdditionalValue = "-"
        Me.Force7.valrevexDpArrayIndex = 6
        Me.Force7.valrevexDpMax = 0
        Me.Force7.valrevexDpMin = 0
        Me.Force7.valrevexDpName = "JvtForce"
        Me.Force7.valrevexGrpIndex = 1
        '
        'Priority6
        '
        Me.Priority6.BackColor = System.Drawing.SystemColors.Window
        Me.Priority6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority6.ForeColor = System.Drawing.Color.Black
        Me.Priority6.FormatToType = valrevexComboBox.FormatType.None
        Me.Priority6.ItemHeight = 13
        Me.Priority6.Location = New System.Drawing.Point(227, 150)
        Me.Priority6.MaxDropDownItems = 15
        Me.Priority6.Name = "Priority6"
        Me.Priority6.Size = New System.Drawing.Size(54, 21)
        Me.Priority6.TabIndex = 70
        Me.Priority6.ValuesToDiscard = Nothing
        Me.Priority6.ValuesToKeep = Nothing
        Me.Priority6.valrevexDisableText = False
        Me.Priority6.valrevexDpAdditionalValue = ""
        Me.Priority6.valrevexDpArrayIndex = 5
        Me.Priority6.valrevexDpMax = 0
        Me.Priority6.valrevexDpMin = 0
        Me.Priority6.valrevexDpName = "JvtPriority"
        Me.Priority6.valrevexGrpIndex = 1
        '
        'Soy6
        '
        Me.Soy6.BackColor = System.Drawing.SystemColors.Window
        Me.Soy6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy6.ForeColor = System.Drawing.Color.Black
        Me.Soy6.FormatToType = valrevexComboBox.FormatType.None
        Me.Soy6.ItemHeight = 13
        Me.Soy6.Location = New System.Drawing.Point(282, 150)
        Me.Soy6.MaxDropDownItems = 15
        Me.Soy6.Name = "Soy6"
        Me.Soy6.Size = New System.Drawing.Size(54, 21)
        Me.Soy6.TabIndex = 71
        Me.Soy6.ValuesToDiscard = Nothing
        Me.Soy6.ValuesToKeep = Nothing
        Me.Soy6.valrevexDisableText = False
        Me.Soy6.valrevexDpAdditionalValue = ""
        Me.Soy6.valrevexDpArrayIndex = 5
        Me.Soy6.valrevexDpMax = 0
        Me.Soy6.valrevexDpMin = 0
        Me.Soy6.valrevexDpName = "JvtSOY"
        Me.Soy6.valrevexGrpIndex = 1
        '
        'Force6
        '
        Me.Force6.BackColor = System.Drawing.SystemColors.Window
        Me.Force6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force6.ForeColor = System.Drawing.Color.Black
        Me.Force6.FormatToType = valrevexComboBox.FormatType.None
        Me.Force6.ItemHeight = 13
        Me.Force6.Location = New System.Drawing.Point(337, 150)
        Me.Force6.MaxDropDownItems = 15
        Me.Force6.Name = "Force6"
        Me.Force6.Size = New System.Drawing.Size(54, 21)
        Me.Force6.TabIndex = 72
        Me.Force6.ValuesToDiscard = Nothing
        Me.Force6.ValuesToKeep = Nothing
        Me.Force6.valrevexDisableText = False
        Me.Force6.valrevexDpAdditionalValue = "-"
        Me.Force6.valrevexDpArrayIndex = 5
        Me.Force6.valrevexDpMax = 0
        Me.Force6.valrevexDpMin = 0
        Me.Force6.valrevexDpName = "JvtForce"
        Me.Force6.valrevexGrpIndex = 1
        '
        'Priority5
        '
        Me.Priority5.BackColor = System.Drawing.SystemColors.Window
        Me.Priority5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority5.ForeColor = System.Drawing.Color.Black
        Me.Priority5.FormatToType = valrevexComboBox.FormatType.None
        Me.Priority5.ItemHeight = 13
        Me.Priority5.Location = New System.Drawing.Point(227, 129)
        Me.Priority5.MaxDropDownItems = 15
        Me.Priority5.Name = "Priority5"
        Me.Priority5.Size = New System.Drawing.Size(54, 21)
        Me.Priority5.TabIndex = 60
        Me.Priority5.ValuesToDiscard = Nothing
        Me.Priority5.ValuesToKeep = Nothing
        Me.Priority5.valrevexDisableText = False
        Me.Priority5.valrevexDpAdditionalValue = ""
        Me.Priority5.valrevexDpArrayIndex = 4
        Me.Priority5.valrevexDpMax = 0
        Me.Priority5.valrevexDpMin = 0
        Me.Priority5.valrevexDpName = "JvtPriority"
        Me.Priority5.valrevexGrpIndex = 1
        '
        'Soy5
        '
        Me.Soy5.BackColor = System.Drawing.SystemColors.Window
        Me.Soy5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy5.ForeColor = System.Drawing.Color.Black
        Me.Soy5.FormatToType = valrevexComboBox.FormatType.None
        Me.Soy5.ItemHeight = 13
        Me.Soy5.Location = New System.Drawing.Point(282, 129)
        Me.Soy5.MaxDropDownItems = 15
        Me.Soy5.Name = "Soy5"
        Me.Soy5.Size = New System.Drawing.Size(54, 21)
        Me.Soy5.TabIndex = 61
        Me.Soy5.ValuesToDiscard = Nothing
        Me.Soy5.ValuesToKeep = Nothing
        Me.Soy5.valrevexDisableText = False
        Me.Soy5.valrevexDpAdditionalValue = ""
        Me.Soy5.valrevexDpArrayIndex = 4
        Me.Soy5.valrevexDpMax = 0
        Me.Soy5.valrevexDpMin = 0
        Me.Soy5.valrevexDpName = "JvtSOY"
        Me.Soy5.valrevexGrpIndex = 1
        '
        'Force5
        '
        Me.Force5.BackColor = System.Drawing.SystemColors.Window
        Me.Force5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force5.ForeColor = System.Drawing.Color.Black
        Me.Force5.FormatToType = valrevexComboBox.FormatType.None
        Me.Force5.ItemHeight = 13
        Me.Force5.Location = New System.Drawing.Point(337, 129)
        Me.Force5.MaxDropDownItems = 15
        Me.Force5.Name = "Force5"
        Me.Force5.Size = New System.Drawing.Size(54, 21)
        Me.Force5.TabIndex = 62
        Me.Force5.ValuesToDiscard = Nothing
        Me.Force5.ValuesToKeep = Nothing
        Me.Force5.valrevexDisableText = False
        Me.Force5.valrevexDpAdditionalValue = "-"
        Me.Force5.valrevexDpArrayIndex = 4
        Me.Force5.valrevexDpMax = 0
        Me.Force5.valrevexDpMin = 0
        Me.Force5.valrevexDpName = "JvtForce"
        Me.Force5.valrevexGrpIndex = 1
        '
        'Soy4
        '
        Me.Soy4.BackColor = System.Drawing.SystemColors.Window
        Me.Soy4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy4.ForeColor = System.Drawing.Color.Black
        Me.Soy4.FormatToType = valrevexComboBox.FormatType.None
        Me.Soy4.ItemHeight = 13
        Me.Soy4.Location = New System.Drawing.Point(282, 108)
        Me.Soy4.MaxDropDownItems = 15
        Me.Soy4.Name = "Soy4"
        Me.Soy4.Size = New System.Drawing.Size(54, 21)
        Me.Soy4.TabIndex = 51
        Me.Soy4.ValuesToDiscard = Nothing
        Me.Soy4.ValuesToKeep = Nothing
        Me.Soy4.valrevexDisableText = False
        Me.Soy4.valrevexDpAdditionalValue = ""
        Me.Soy4.valrevexDpArrayIndex = 3
        Me.Soy4.valrevexDpMax = 0
        Me.Soy4.valrevexDpMin = 0
        Me.Soy4.valrevexDpName = "JvtSOY"
        Me.Soy4.valrevexGrpIndex = 1
        '
        'Force4
        '
        Me.Force4.BackColor = System.Drawing.SystemColors.Window
        Me.Force4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force4.ForeColor = System.Drawing.Color.Black
        Me.Force4.FormatToType = valrevexComboBox.FormatType.None
        Me.Force4.ItemHeight = 13
        Me.Force4.Location = New System.Drawing.Point(337, 108)
        Me.Force4.MaxDropDownItems = 15
        Me.Force4.Name = "Force4"
        Me.Force4.Size = New System.Drawing.Size(54, 21)
        Me.Force4.TabIndex = 52
        Me.Force4.ValuesToDiscard = Nothing
        Me.Force4.ValuesToKeep = Nothing
        Me.Force4.valrevexDisableText = False
        Me.Force4.valrevexDpAdditionalValue = "-"
        Me.Force4.valrevexDpArrayIndex = 3
        Me.Force4.valrevexDpMax = 0
        Me.Force4.valrevexDpMin = 0
        Me.Force4.valrevexDpName = "JvtForce"
        Me.Force4.valrevexGrpIndex = 1
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(227, 26)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(54, 15)
        Me.lblPriority.TabIndex = 9
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPriority.valrevexDpName = "JvtPriority"
        Me.lblPriority.valrevexGrpIndex = 1
        '
        'Priority1
        '
        Me.Priority1.BackColor = System.Drawing.SystemColors.Window
        Me.Priority1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority1.ForeColor = System.Drawing.Color.Black
        Me.Priority1.FormatToType = valrevexComboBox.FormatType.None
        Me.Priority1.ItemHeight = 13
        Me.Priority1.Location = New System.Drawing.Point(227, 45)
        Me.Priority1.MaxDropDownItems = 15
        Me.Priority1.Name = "Priority1"
        Me.Priority1.Size = New System.Drawing.Size(54, 21)
        Me.Priority1.TabIndex = 20
        Me.Priority1.ValuesToDiscard = Nothing
        Me.Priority1.ValuesToKeep = Nothing
        Me.Priority1.valrevexDisableText = False
        Me.Priority1.valrevexDpAdditionalValue = ""
        Me.Priority1.valrevexDpMax = 0
        Me.Priority1.valrevexDpMin = 0
        Me.Priority1.valrevexDpName = "JvtPriority"
        Me.Priority1.valrevexGrpIndex = 1
        '
        'Soy1
        '
        Me.Soy1.BackColor = System.Drawing.SystemColors.Window
        Me.Soy1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy1.ForeColor = System.Drawing.Color.Black
        Me.Soy1.FormatToType = valrevexComboBox.FormatType.None
        Me.Soy1.ItemHeight = 13
        Me.Soy1.Location = New System.Drawing.Point(282, 45)
        Me.Soy1.MaxDropDownItems = 15
        Me.Soy1.Name = "Soy1"
        Me.Soy1.Size = New System.Drawing.Size(54, 21)
        Me.Soy1.TabIndex = 21
        Me.Soy1.ValuesToDiscard = Nothing
        Me.Soy1.ValuesToKeep = Nothing
        Me.Soy1.valrevexDisableText = False
        Me.Soy1.valrevexDpAdditionalValue = ""
        Me.Soy1.valrevexDpMax = 0
        Me.Soy1.valrevexDpMin = 0
        Me.Soy1.valrevexDpName = "JvtSOY"
        Me.Soy1.valrevexGrpIndex = 1
        '
        'Soy2
        '
        Me.Soy2.BackColor = System.Drawing.SystemColors.Window
        Me.Soy2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy2.ForeColor = System.Drawing.Color.Black
        Me.Soy2.FormatToType = valrevexComboBox.FormatType.None
        Me.Soy2.ItemHeight = 13
        Me.Soy2.Location = New System.Drawing.Point(282, 66)
        Me.Soy2.MaxDropDownItems = 15
        Me.Soy2.Name = "Soy2"
        Me.Soy2.Size = New System.Drawing.Size(54, 21)
        Me.Soy2.TabIndex = 31
        Me.Soy2.ValuesToDiscard = Nothing
        Me.Soy2.ValuesToKeep = Nothing
        Me.Soy2.valrevexDisableText = False
        Me.Soy2.valrevexDpAdditionalValue = ""
        Me.Soy2.valrevexDpArrayIndex = 1
        Me.Soy2.valrevexDpMax = 0
        Me.Soy2.valrevexDpMin = 0
        Me.Soy2.valrevexDpName = "JvtSOY"
        Me.Soy2.valrevexGrpIndex = 1
        '
        'Soy3
        '
        Me.Soy3.BackColor = System.Drawing.SystemColors.Window
        Me.Soy3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy3.ForeColor = System.Drawing.Color.Black
        Me.Soy3.FormatToType = valrevexComboBox.FormatType.None
        Me.Soy3.ItemHeight = 13
        Me.Soy3.Location = New System.Drawing.Point(282, 87)
        Me.Soy3.MaxDropDownItems = 15
        Me.Soy3.Name = "Soy3"
        Me.Soy3.Size = New System.Drawing.Size(54, 21)
        Me.Soy3.TabIndex = 41
        Me.Soy3.ValuesToDiscard = Nothing
        Me.Soy3.ValuesToKeep = Nothing
        Me.Soy3.valrevexDisableText = False
        Me.Soy3.valrevexDpAdditionalValue = ""
        Me.Soy3.valrevexDpArrayIndex = 2
        Me.Soy3.valrevexDpMax = 0
        Me.Soy3.valrevexDpMin = 0
        Me.Soy3.valrevexDpName = "JvtSOY"
        Me.Soy3.valrevexGrpIndex = 1
        '
        'Force1
        '
        Me.Force1.BackColor = System.Drawing.SystemColors.Window
        Me.Force1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force1.ForeColor = System.Drawing.Color.Black
        Me.Force1.FormatToType = valrevexComboBox.FormatType.None
        Me.Force1.ItemHeight = 13
        Me.Force1.Location = New System.Drawing.Point(337, 45)
        Me.Force1.MaxDropDownItems = 15
        Me.Force1.Name = "Force1"
        Me.Force1.Size = New System.Drawing.Size(54, 21)
        Me.Force1.TabIndex = 22
        Me.Force1.ValuesToDiscard = Nothing
        Me.Force1.ValuesToKeep = Nothing
        Me.Force1.valrevexDisableText = False
        Me.Force1.valrevexDpAdditionalValue = "-"
        Me.Force1.valrevexDpMax = 0
        Me.Force1.valrevexDpMin = 0
        Me.Force1.valrevexDpName = "JvtForce"
        Me.Force1.valrevexGrpIndex = 1
        '
        'Force2
        '
        Me.Force2.BackColor = System.Drawing.SystemColors.Window
        Me.Force2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force2.ForeColor = System.Drawing.Color.Black
        Me.Force2.FormatToType = valrevexComboBox.FormatType.None
        Me.Force2.ItemHeight = 13
        Me.Force2.Location = New System.Drawing.Point(337, 66)
        Me.Force2.MaxDropDownItems = 15
        Me.Force2.Name = "Force2"
        Me.Force2.Size = New System.Drawing.Size(54, 21)
        Me.Force2.TabIndex = 32
        Me.Force2.ValuesToDiscard = Nothing
        Me.Force2.ValuesToKeep = Nothing
        Me.Force2.valrevexDisableText = False
        Me.Force2.valrevexDpAdditionalValue = "-"
        Me.Force2.valrevexDpArrayIndex = 1
        Me.Force2.valrevexDpMax = 0
        Me.Force2.valrevexDpMin = 0
        Me.Force2.valrevexDpName = "JvtForce"
        Me.Force2.valrevexGrpIndex = 1
        '
        'Force3
        '
        Me.Force3.BackColor = System.Drawing.SystemColors.Window
        Me.Force3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force3.ForeColor = System.Drawing.Color.Black
        Me.Force3.FormatToType = valrevexComboBox.FormatType.None
        Me.Force3.ItemHeight = 13
        Me.Force3.Location = New System.Drawing.Point(337, 87)
        Me.Force3.MaxDropDownItems = 15
        Me.Force3.Name = "Force3"
        Me.Force3.Size = New System.Drawing.Size(54, 21)
        Me.Force3.TabIndex = 42
        Me.Force3.ValuesToDiscard = Nothing
        Me.Force3.ValuesToKeep = Nothing
        Me.Force3.valrevexDisableText = False
        Me.Force3.valrevexDpAdditionalValue = "-"
        Me.Force3.valrevexDpArrayIndex = 2
        Me.Force3.valrevexDpMax = 0
        Me.Force3.valrevexDpMin = 0
        Me.Force3.valrevexDpName = "JvtForce"
        Me.Force3.valrevexGrpIndex = 1
        '
        'Priority4
        '
        Me.Priority4.BackColor = System.Drawing.SystemColors.Window
        Me.Priority4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority4.ForeColor = System.Drawing.Color.Black
        Me.Priority4.FormatToType = valrevexComboBox.FormatType.None
        Me.Priority4.ItemHeight = 13
        Me.Priority4.Location = New System.Drawing.Point(227, 108)
        Me.Priority4.MaxDropDownItems = 15
        Me.Priority4.Name = "Priority4"
        Me.Priority4.Size = New System.Drawing.Size(54, 21)
        Me.Priority4.TabIndex = 50
        Me.Priority4.ValuesToDiscard = Nothing
        Me.Priority4.ValuesToKeep = Nothing
        Me.Priority4.valrevexDisableText = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
