Partial Class JifE1
    Inherits ValrevexControls.UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabJvtStatus = New System.Windows.Forms.TabPage()
        Me.grbDS1 = New System.Windows.Forms.GroupBox()
        Me.lblUnitStatus = New ValrevexControls.valrevexHeader()
        Me.lblPaddleboard = New ValrevexControls.valrevexHeader()
        Me.lblTemperature = New ValrevexControls.valrevexHeader()
        Me.Temperature = New ValrevexControls.valrevexLabel()
        Me.UnitStatus = New ValrevexControls.valrevexLabel()
        Me.Paddleboard = New ValrevexControls.valrevexLabel()
        Me.ValidSlots = New ValrevexControls.valrevexComboBox()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.lblSlot = New ValrevexControls.valrevexHeader()
        Me.lblShelf = New ValrevexControls.valrevexHeader()
        Me.lblRack = New ValrevexControls.valrevexHeader()
        Me.Slot = New ValrevexControls.valrevexSpinBoxInt()
        Me.Shelf = New ValrevexControls.valrevexSpinBoxInt()
        Me.Rack = New ValrevexControls.valrevexSpinBoxInt()
        Me.grbJvtS = New System.Windows.Forms.GroupBox()
        Me.SlotQ = New ValrevexControls.valrevexComboBox()
        Me.SlotR = New ValrevexControls.valrevexComboBox()
        Me.SlotS = New ValrevexControls.valrevexComboBox()
        Me.Vvt7 = New ValrevexControls.valrevexLabel()
        Me.Vvt6 = New ValrevexControls.valrevexLabel()
        Me.Vvt5 = New ValrevexControls.valrevexLabel()
        Me.Vvt4 = New ValrevexControls.valrevexLabel()
        Me.Vvt3 = New ValrevexControls.valrevexLabel()
        Me.Vvt2 = New ValrevexControls.valrevexLabel()
        Me.Vvt1 = New ValrevexControls.valrevexLabel()
        Me.VtsQ = New System.Windows.Forms.Label()
        Me.VtsR = New System.Windows.Forms.Label()
        Me.VtsS = New System.Windows.Forms.Label()
        Me.lblVts = New ValrevexControls.valrevexHeader()
        Me.Vts7 = New ValrevexControls.valrevexLabel()
        Me.Vts6 = New ValrevexControls.valrevexLabel()
        Me.Vts5 = New ValrevexControls.valrevexLabel()
        Me.Vts4 = New ValrevexControls.valrevexLabel()
        Me.Vts3 = New ValrevexControls.valrevexLabel()
        Me.Vts2 = New ValrevexControls.valrevexLabel()
        Me.Vts1 = New ValrevexControls.valrevexLabel()
        Me.StatusQ = New System.Windows.Forms.Label()
        Me.StatusR = New System.Windows.Forms.Label()
        Me.StatusS = New System.Windows.Forms.Label()
        Me.lblSoy = New ValrevexControls.valrevexHeader()
        Me.lblForce = New ValrevexControls.valrevexHeader()
        Me.OutputQ = New ValrevexControls.valrevexLabel()
        Me.lblJvtQ = New System.Windows.Forms.Label()
        Me.OutputR = New ValrevexControls.valrevexLabel()
        Me.lblJvtR = New System.Windows.Forms.Label()
        Me.lblJvtSlot = New ValrevexControls.valrevexHeader()
        Me.OutputS = New ValrevexControls.valrevexLabel()
        Me.lblThreshold = New ValrevexControls.valrevexHeader()
        Me.lblStatus = New ValrevexControls.valrevexHeader()
        Me.lblOutput = New ValrevexControls.valrevexHeader()
        Me.lblJvtS = New System.Windows.Forms.Label()
        Me.lblPriority = New ValrevexControls.valrevexHeader()
        Me.SoyS = New ValrevexControls.valrevexComboBox()
        Me.SoyR = New ValrevexControls.valrevexComboBox()
        Me.SoyQ = New ValrevexControls.valrevexComboBox()
        Me.ForceQ = New ValrevexControls.valrevexComboBox()
        Me.ForceR = New ValrevexControls.valrevexComboBox()
        Me.ForceS = New ValrevexControls.valrevexComboBox()
        Me.ThreshQ = New ValrevexControls.valrevexComboBox()
        Me.ThreshR = New ValrevexControls.valrevexComboBox()
        Me.ThreshS = New ValrevexControls.valrevexComboBox()
        Me.PriorityQ = New ValrevexControls.valrevexComboBox()
        Me.PriorityR = New ValrevexControls.valrevexComboBox()
        Me.PriorityS = New ValrevexControls.valrevexComboBox()
        Me.TabE1Status = New System.Windows.Forms.TabPage()
        Me.E1Tests = New System.Windows.Forms.GroupBox()
        Me.lblE1Force = New ValrevexControls.valrevexHeader()
        Me.E1ForceQ = New ValrevexControls.valrevexComboBox()
        Me.E1ForceR = New ValrevexControls.valrevexComboBox()
        Me.E1ForceS = New ValrevexControls.valrevexComboBox()
        Me.OpModeQ = New ValrevexControls.valrevexComboBox()
        Me.OpModeR = New ValrevexControls.valrevexComboBox()
        Me.OpModeS = New ValrevexControls.valrevexComboBox()
        Me.lblOpMode = New ValrevexControls.valrevexHeader()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.E1Monitor = New System.Windows.Forms.GroupBox()
        Me.jsq = New ValrevexControls.valrevexComboBox()
        Me.jsr = New ValrevexControls.valrevexComboBox()
        Me.jss = New ValrevexControls.valrevexComboBox()
        Me.ClrBpvQ = New ValrevexControls.valrevexCheckBox()
        Me.clrBpvR = New ValrevexControls.valrevexCheckBox()
        Me.clrBpvAll = New ValrevexControls.valrevexCheckBox()
        Me.clrBpvS = New ValrevexControls.valrevexCheckBox()
        Me.BpvQ = New ValrevexControls.valrevexLabel()
        Me.E1StatusQ = New ValrevexControls.valrevexLabel()
        Me.BpvR = New ValrevexControls.valrevexLabel()
        Me.BpvS = New ValrevexControls.valrevexLabel()
        Me.E1StatusR = New ValrevexControls.valrevexLabel()
        Me.E1StatusS = New ValrevexControls.valrevexLabel()
        Me.lblBpvCount = New ValrevexControls.valrevexHeader()
        Me.lblE1Status = New ValrevexControls.valrevexHeader()
        Me.lblE1AlmEnable = New ValrevexControls.valrevexHeader()
        Me.E1AlmEnableS = New ValrevexControls.valrevexComboBox()
        Me.E1AlmEnableR = New ValrevexControls.valrevexComboBox()
        Me.E1AlmEnableQ = New ValrevexControls.valrevexComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.E1Fofs = New System.Windows.Forms.GroupBox()
        Me.FarFofsQ = New ValrevexControls.valrevexLabel()
        Me.FarFofsR = New ValrevexControls.valrevexLabel()
        Me.FarFofsS = New ValrevexControls.valrevexLabel()
        Me.lblFarFoFs = New ValrevexControls.valrevexHeader()
        Me.FofsQ = New ValrevexControls.valrevexLabel()
        Me.FofsR = New ValrevexControls.valrevexLabel()
        Me.lblOfs = New ValrevexControls.valrevexHeader()
        Me.FofsS = New ValrevexControls.valrevexLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grbE1 = New System.Windows.Forms.GroupBox()
        Me.lblE1Q = New System.Windows.Forms.Label()
        Me.lblE1R = New System.Windows.Forms.Label()
        Me.lblLineCode = New ValrevexControls.valrevexHeader()
        Me.lblE1S = New System.Windows.Forms.Label()
        Me.LineCodeS = New ValrevexControls.valrevexComboBox()
        Me.LineCodeR = New ValrevexControls.valrevexComboBox()
        Me.LineCodeQ = New ValrevexControls.valrevexComboBox()
        Me.TabSlot = New System.Windows.Forms.TabPage()
        Me.grbSlotData = New System.Windows.Forms.GroupBox()
        Me.ValrevexCheckBox1 = New ValrevexControls.valrevexCheckBox()
        Me.FarCount7 = New ValrevexControls.valrevexLabel()
        Me.FarCount6 = New ValrevexControls.valrevexLabel()
        Me.FarCount5 = New ValrevexControls.valrevexLabel()
        Me.FarCount4 = New ValrevexControls.valrevexLabel()
        Me.FarBer7 = New ValrevexControls.valrevexLabel()
        Me.FarBer6 = New ValrevexControls.valrevexLabel()
        Me.FarBer5 = New ValrevexControls.valrevexLabel()
        Me.FarBer4 = New ValrevexControls.valrevexLabel()
        Me.lblFarCount = New ValrevexControls.valrevexHeader()
        Me.LocCount7 = New ValrevexControls.valrevexLabel()
        Me.LocCount6 = New ValrevexControls.valrevexLabel()
        Me.LocCount5 = New ValrevexControls.valrevexLabel()
        Me.LocCount4 = New ValrevexControls.valrevexLabel()
        Me.LocBer7 = New ValrevexControls.valrevexLabel()
        Me.LocBer6 = New ValrevexControls.valrevexLabel()
        Me.LocBer5 = New ValrevexControls.valrevexLabel()
        Me.LocBer4 = New ValrevexControls.valrevexLabel()
        Me.lblLCount = New ValrevexControls.valrevexHeader()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RcvByte7 = New ValrevexControls.valrevexLabel()
        Me.RcvByte6 = New ValrevexControls.valrevexLabel()
        Me.RcvByte5 = New ValrevexControls.valrevexLabel()
        Me.RcvByte4 = New ValrevexControls.valrevexLabel()
        Me.RcvByte3 = New ValrevexControls.valrevexLabel()
        Me.RcvByte2 = New ValrevexControls.valrevexLabel()
        Me.RcvByte1 = New ValrevexControls.valrevexLabel()
        Me.XmtByte7 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte6 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte5 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte4 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte3 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte2 = New ValrevexControls.valrevexEnableCombo()
        Me.XmtByte1 = New ValrevexControls.valrevexEnableCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VtStatus7 = New ValrevexControls.valrevexLabel()
        Me.VtStatus6 = New ValrevexControls.valrevexLabel()
        Me.VtStatus5 = New ValrevexControls.valrevexLabel()
        Me.VtStatus4 = New ValrevexControls.valrevexLabel()
        Me.VtStatus3 = New ValrevexControls.valrevexLabel()
        Me.VtStatus2 = New ValrevexControls.valrevexLabel()
        Me.VtStatus1 = New ValrevexControls.valrevexLabel()
        Me.Vt7 = New ValrevexControls.valrevexLabel()
        Me.Vt6 = New ValrevexControls.valrevexLabel()
        Me.Vt5 = New ValrevexControls.valrevexLabel()
        Me.Vt4 = New ValrevexControls.valrevexLabel()
        Me.Vt3 = New ValrevexControls.valrevexLabel()
        Me.Vt2 = New ValrevexControls.valrevexLabel()
        Me.Vt1 = New ValrevexControls.valrevexLabel()
        Me.lblSLot7 = New System.Windows.Forms.Label()
        Me.lblSlot6 = New System.Windows.Forms.Label()
        Me.lblSLot5 = New System.Windows.Forms.Label()
        Me.lblSlot4 = New System.Windows.Forms.Label()
        Me.lblSlot3 = New System.Windows.Forms.Label()
        Me.lblSlot2 = New System.Windows.Forms.Label()
        Me.FarCount3 = New ValrevexControls.valrevexLabel()
        Me.FarBer3 = New ValrevexControls.valrevexLabel()
        Me.FarCount2 = New ValrevexControls.valrevexLabel()
        Me.FarBer2 = New ValrevexControls.valrevexLabel()
        Me.FarCount1 = New ValrevexControls.valrevexLabel()
        Me.FarBer1 = New ValrevexControls.valrevexLabel()
        Me.lblFarBer = New ValrevexControls.valrevexHeader()
        Me.lblRcvByte = New ValrevexControls.valrevexHeader()
        Me.lblVt = New ValrevexControls.valrevexHeader()
        Me.LocCount3 = New ValrevexControls.valrevexLabel()
        Me.LocBer3 = New ValrevexControls.valrevexLabel()
        Me.LocCount2 = New ValrevexControls.valrevexLabel()
        Me.LocBer2 = New ValrevexControls.valrevexLabel()
        Me.lblSlot1 = New System.Windows.Forms.Label()
        Me.LocCount1 = New ValrevexControls.valrevexLabel()
        Me.LocBer1 = New ValrevexControls.valrevexLabel()
        Me.lblLBer = New ValrevexControls.valrevexHeader()
        Me.lblStatusa = New ValrevexControls.valrevexHeader()
        Me.lblXmtByte = New ValrevexControls.valrevexHeader()
        Me.lblSlotX = New System.Windows.Forms.Label()
        Me.TabJvtData = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.jvq = New ValrevexControls.valrevexComboBox()
        Me.jvr = New ValrevexControls.valrevexComboBox()
        Me.jvs = New ValrevexControls.valrevexComboBox()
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
        Me.jvtData1 = New ValrevexControls.valrevexJvtData()
        Me.JvtData7 = New ValrevexControls.valrevexJvtData()
        Me.JvtData6 = New ValrevexControls.valrevexJvtData()
        Me.JvtData5 = New ValrevexControls.valrevexJvtData()
        Me.JvtData4 = New ValrevexControls.valrevexJvtData()
        Me.JvtData3 = New ValrevexControls.valrevexJvtData()
        Me.JvtData2 = New ValrevexControls.valrevexJvtData()
        Me.lblNoAssigned = New System.Windows.Forms.Label()
        Me.UnitTemperature = New ValrevexControls.valrevexLabel()
        Me.lblUnitTemperature = New ValrevexControls.valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbDS1.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbJvtS.SuspendLayout()
        Me.TabE1Status.SuspendLayout()
        Me.E1Tests.SuspendLayout()
        Me.E1Monitor.SuspendLayout()
        Me.E1Fofs.SuspendLayout()
        Me.grbE1.SuspendLayout()
        Me.TabSlot.SuspendLayout()
        Me.grbSlotData.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbJvtSel.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.SuspendLayout()
        'lblUnitName
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(501, 24)
        Me.lblUnitName.Text = "JIF-E1 (86439-01)"
        'lblHelp
        Me.lblHelp.Location = New System.Drawing.Point(0, 422)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        'MainTabControl
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabE1Status)
        Me.MainTabControl.Controls.Add(Me.TabSlot)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(501, 396)
        Me.MainTabControl.TabIndex = 16
        Me.MainTabControl.Visible = False
        'TabJvtStatus
        Me.TabJvtStatus.Controls.Add(Me.grbDS1)
        Me.TabJvtStatus.Controls.Add(Me.grbLocation)
        Me.TabJvtStatus.Controls.Add(Me.grbJvtS)
        Me.TabJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtStatus.Name = "TabJvtStatus"
        Me.TabJvtStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtStatus.TabIndex = 0
        Me.TabJvtStatus.Text = "Main"
        Me.TabJvtStatus.ToolTipText = "Main Unit Information"
        'grbDS1
        Me.grbDS1.Controls.Add(Me.lblUnitStatus)
        Me.grbDS1.Controls.Add(Me.lblPaddleboard)
        Me.grbDS1.Controls.Add(Me.lblTemperature)
        Me.grbDS1.Controls.Add(Me.Temperature)
        Me.grbDS1.Controls.Add(Me.UnitStatus)
        Me.grbDS1.Controls.Add(Me.Paddleboard)
        Me.grbDS1.Controls.Add(Me.ValidSlots)
        Me.grbDS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDS1.Location = New System.Drawing.Point(264, 212)
        Me.grbDS1.Name = "grbDS1"
        Me.grbDS1.Size = New System.Drawing.Size(225, 83)
        Me.grbDS1.TabIndex = 75
        Me.grbDS1.TabStop = False
        Me.grbDS1.Text = "Unit"
        'lblUnitStatus
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(78, 21)
        Me.lblUnitStatus.TabIndex = 646
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        'lblPaddleboard
        Me.lblPaddleboard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleboard.Location = New System.Drawing.Point(8, 35)
        Me.lblPaddleboard.Name = "lblPaddleboard"
        Me.lblPaddleboard.Size = New System.Drawing.Size(78, 21)
        Me.lblPaddleboard.TabIndex = 328
        Me.lblPaddleboard.Text = "Paddleboard"
        Me.lblPaddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaddleboard.valrevexDpName = "Paddleboard"
        Me.lblPaddleboard.valrevexGrpIndex = 1
        'lblTemperature
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 56)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(78, 21)
        Me.lblTemperature.TabIndex = 237
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
        'Temperature
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Temperature.Location = New System.Drawing.Point(95, 56)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(122, 21)
        Me.Temperature.TabIndex = 234
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        'UnitStatus
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(95, 15)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(122, 20)
        Me.UnitStatus.TabIndex = 647
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        'Paddleboard
        Me.Paddleboard.BackColor = System.Drawing.SystemColors.Control
        Me.Paddleboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Paddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paddleboard.ForeColor = System.Drawing.Color.Black
        Me.Paddleboard.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Paddleboard.Location = New System.Drawing.Point(95, 35)
        Me.Paddleboard.Name = "Paddleboard"
        Me.Paddleboard.Size = New System.Drawing.Size(122, 21)
        Me.Paddleboard.TabIndex = 330
        Me.Paddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Paddleboard.valrevexDisableBackColor = False
        Me.Paddleboard.valrevexDisableText = False
        Me.Paddleboard.valrevexDpName = "Paddleboard"
        Me.Paddleboard.valrevexGrpIndex = 1
        'ValidSlots
        Me.ValidSlots.BackColor = System.Drawing.SystemColors.Window
        Me.ValidSlots.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValidSlots.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidSlots.ForeColor = System.Drawing.Color.Black
        Me.ValidSlots.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValidSlots.ItemHeight = 13
        Me.ValidSlots.Location = New System.Drawing.Point(112, 24)
        Me.ValidSlots.MaxDropDownItems = 15
        Me.ValidSlots.Name = "ValidSlots"
        Me.ValidSlots.Size = New System.Drawing.Size(40, 21)
        Me.ValidSlots.TabIndex = 661
        Me.ValidSlots.valrevexDisableText = False
        Me.ValidSlots.valrevexDpAdditionalValue = ""
        Me.ValidSlots.valrevexDpMax = 7
        Me.ValidSlots.valrevexDpMin = 1
        Me.ValidSlots.valrevexDpName = "ValidSelections"
        Me.ValidSlots.valrevexGrpIndex = 1
        Me.ValidSlots.Visible = False
        'grbLocation
        Me.grbLocation.Controls.Add(Me.lblSlot)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Controls.Add(Me.Slot)
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLocation.Location = New System.Drawing.Point(3, 252)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(256, 43)
        Me.grbLocation.TabIndex = 76
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        'lblSlot
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(172, 16)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(36, 21)
        Me.lblSlot.TabIndex = 246
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        'lblShelf
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(90, 16)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(36, 21)
        Me.lblShelf.TabIndex = 245
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        'lblRack
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(8, 16)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(36, 21)
        Me.lblRack.TabIndex = 244
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        'Slot
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(208, 16)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 243
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        'Shelf
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(126, 16)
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
        'Rack
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(44, 16)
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
        'grbJvtS
        Me.grbJvtS.Controls.Add(Me.SlotQ)
        Me.grbJvtS.Controls.Add(Me.SlotR)
        Me.grbJvtS.Controls.Add(Me.SlotS)
        Me.grbJvtS.Controls.Add(Me.Vvt7)
        Me.grbJvtS.Controls.Add(Me.Vvt6)
        Me.grbJvtS.Controls.Add(Me.Vvt5)
        Me.grbJvtS.Controls.Add(Me.Vvt4)
        Me.grbJvtS.Controls.Add(Me.Vvt3)
        Me.grbJvtS.Controls.Add(Me.Vvt2)
        Me.grbJvtS.Controls.Add(Me.Vvt1)
        Me.grbJvtS.Controls.Add(Me.VtsQ)
        Me.grbJvtS.Controls.Add(Me.VtsR)
        Me.grbJvtS.Controls.Add(Me.VtsS)
        Me.grbJvtS.Controls.Add(Me.lblVts)
        Me.grbJvtS.Controls.Add(Me.Vts7)
        Me.grbJvtS.Controls.Add(Me.Vts6)
        Me.grbJvtS.Controls.Add(Me.Vts5)
        Me.grbJvtS.Controls.Add(Me.Vts4)
        Me.grbJvtS.Controls.Add(Me.Vts3)
        Me.grbJvtS.Controls.Add(Me.Vts2)
        Me.grbJvtS.Controls.Add(Me.Vts1)
        Me.grbJvtS.Controls.Add(Me.StatusQ)
        Me.grbJvtS.Controls.Add(Me.StatusR)
        Me.grbJvtS.Controls.Add(Me.StatusS)
        Me.grbJvtS.Controls.Add(Me.lblSoy)
        Me.grbJvtS.Controls.Add(Me.lblForce)
        Me.grbJvtS.Controls.Add(Me.OutputQ)
        Me.grbJvtS.Controls.Add(Me.lblJvtQ)
        Me.grbJvtS.Controls.Add(Me.OutputR)
        Me.grbJvtS.Controls.Add(Me.lblJvtR)
        Me.grbJvtS.Controls.Add(Me.lblJvtSlot)
        Me.grbJvtS.Controls.Add(Me.OutputS)
        Me.grbJvtS.Controls.Add(Me.lblThreshold)
        Me.grbJvtS.Controls.Add(Me.lblStatus)
        Me.grbJvtS.Controls.Add(Me.lblOutput)
        Me.grbJvtS.Controls.Add(Me.lblJvtS)
        Me.grbJvtS.Controls.Add(Me.lblPriority)
        Me.grbJvtS.Controls.Add(Me.SoyS)
        Me.grbJvtS.Controls.Add(Me.SoyR)
        Me.grbJvtS.Controls.Add(Me.SoyQ)
        Me.grbJvtS.Controls.Add(Me.ForceQ)
        Me.grbJvtS.Controls.Add(Me.ForceR)
        Me.grbJvtS.Controls.Add(Me.ForceS)
        Me.grbJvtS.Controls.Add(Me.ThreshQ)
        Me.grbJvtS.Controls.Add(Me.ThreshR)
        Me.grbJvtS.Controls.Add(Me.ThreshS)
        Me.grbJvtS.Controls.Add(Me.PriorityQ)
        Me.grbJvtS.Controls.Add(Me.PriorityR)
        Me.grbJvtS.Controls.Add(Me.PriorityS)
        Me.grbJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtS.Location = New System.Drawing.Point(3, 5)
        Me.grbJvtS.Name = "grbJvtS"
        Me.grbJvtS.Size = New System.Drawing.Size(486, 202)
        Me.grbJvtS.TabIndex = 73
        Me.grbJvtS.TabStop = False
        Me.grbJvtS.Text = "Setup"
        'SlotQ
        Me.SlotQ.BackColor = System.Drawing.SystemColors.Window
        Me.SlotQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotQ.ForeColor = System.Drawing.Color.Black
        Me.SlotQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SlotQ.ItemHeight = 13
        Me.SlotQ.Location = New System.Drawing.Point(356, 88)
        Me.SlotQ.MaxDropDownItems = 15
        Me.SlotQ.Name = "SlotQ"
        Me.SlotQ.Size = New System.Drawing.Size(94, 21)
        Me.SlotQ.TabIndex = 662
        Me.SlotQ.valrevexDisableText = False
        Me.SlotQ.valrevexDpAdditionalValue = ""
        Me.SlotQ.valrevexDpArrayIndex = 2
        Me.SlotQ.valrevexDpMax = 7
        Me.SlotQ.valrevexDpMin = 1
        Me.SlotQ.valrevexDpName = "E1Selected"
        Me.SlotQ.valrevexGrpIndex = 1
        'SlotR
        Me.SlotR.BackColor = System.Drawing.SystemColors.Window
        Me.SlotR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotR.ForeColor = System.Drawing.Color.Black
        Me.SlotR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SlotR.ItemHeight = 13
        Me.SlotR.Location = New System.Drawing.Point(235, 88)
        Me.SlotR.MaxDropDownItems = 15
        Me.SlotR.Name = "SlotR"
        Me.SlotR.Size = New System.Drawing.Size(94, 21)
        Me.SlotR.TabIndex = 661
        Me.SlotR.valrevexDisableText = False
        Me.SlotR.valrevexDpAdditionalValue = ""
        Me.SlotR.valrevexDpArrayIndex = 1
        Me.SlotR.valrevexDpMax = 7
        Me.SlotR.valrevexDpMin = 1
        Me.SlotR.valrevexDpName = "E1Selected"
        Me.SlotR.valrevexGrpIndex = 1
        'SlotS
        Me.SlotS.BackColor = System.Drawing.SystemColors.Window
        Me.SlotS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotS.ForeColor = System.Drawing.Color.Black
        Me.SlotS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SlotS.ItemHeight = 13
        Me.SlotS.Location = New System.Drawing.Point(114, 88)
        Me.SlotS.MaxDropDownItems = 15
        Me.SlotS.Name = "SlotS"
        Me.SlotS.Size = New System.Drawing.Size(94, 21)
        Me.SlotS.TabIndex = 660
        Me.SlotS.valrevexDisableText = False
        Me.SlotS.valrevexDpAdditionalValue = ""
        Me.SlotS.valrevexDpMax = 7
        Me.SlotS.valrevexDpMin = 1
        Me.SlotS.valrevexDpName = "E1Selected"
        Me.SlotS.valrevexGrpIndex = 1
        'Vvt7
        Me.Vvt7.BackColor = System.Drawing.SystemColors.Control
        Me.Vvt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vvt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vvt7.ForeColor = System.Drawing.Color.Black
        Me.Vvt7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vvt7.Location = New System.Drawing.Point(472, 128)
        Me.Vvt7.Name = "Vvt7"
        Me.Vvt7.Size = New System.Drawing.Size(12, 12)
        Me.Vvt7.TabIndex = 659
        Me.Vvt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vvt7.valrevexDisableBackColor = False
        Me.Vvt7.valrevexDisableText = False
        Me.Vvt7.valrevexDpArrayIndex = 6
        Me.Vvt7.valrevexDpName = "SlotVt"
        Me.Vvt7.valrevexGrpIndex = 1
        Me.Vvt7.Visible = False
        'Vvt6
        Me.Vvt6.BackColor = System.Drawing.SystemColors.Control
        Me.Vvt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vvt6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vvt6.ForeColor = System.Drawing.Color.Black
        Me.Vvt6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vvt6.Location = New System.Drawing.Point(472, 112)
        Me.Vvt6.Name = "Vvt6"
        Me.Vvt6.Size = New System.Drawing.Size(12, 12)
        Me.Vvt6.TabIndex = 658
        Me.Vvt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vvt6.valrevexDisableBackColor = False
        Me.Vvt6.valrevexDisableText = False
        Me.Vvt6.valrevexDpArrayIndex = 5
        Me.Vvt6.valrevexDpName = "SlotVt"
        Me.Vvt6.valrevexGrpIndex = 1
        Me.Vvt6.Visible = False
        'Vvt5
        Me.Vvt5.BackColor = System.Drawing.SystemColors.Control
        Me.Vvt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vvt5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vvt5.ForeColor = System.Drawing.Color.Black
        Me.Vvt5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vvt5.Location = New System.Drawing.Point(472, 96)
        Me.Vvt5.Name = "Vvt5"
        Me.Vvt5.Size = New System.Drawing.Size(12, 12)
        Me.Vvt5.TabIndex = 657
        Me.Vvt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vvt5.valrevexDisableBackColor = False
        Me.Vvt5.valrevexDisableText = False
        Me.Vvt5.valrevexDpArrayIndex = 4
        Me.Vvt5.valrevexDpName = "SlotVt"
        Me.Vvt5.valrevexGrpIndex = 1
        Me.Vvt5.Visible = False
        'Vvt4
        Me.Vvt4.BackColor = System.Drawing.SystemColors.Control
        Me.Vvt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vvt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vvt4.ForeColor = System.Drawing.Color.Black
        Me.Vvt4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vvt4.Location = New System.Drawing.Point(456, 144)
        Me.Vvt4.Name = "Vvt4"
        Me.Vvt4.Size = New System.Drawing.Size(12, 12)
        Me.Vvt4.TabIndex = 656
        Me.Vvt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vvt4.valrevexDisableBackColor = False
        Me.Vvt4.valrevexDisableText = False
        Me.Vvt4.valrevexDpArrayIndex = 3
        Me.Vvt4.valrevexDpName = "SlotVt"
        Me.Vvt4.valrevexGrpIndex = 1
        Me.Vvt4.Visible = False
        'Vvt3
        Me.Vvt3.BackColor = System.Drawing.SystemColors.Control
        Me.Vvt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vvt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vvt3.ForeColor = System.Drawing.Color.Black
        Me.Vvt3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vvt3.Location = New System.Drawing.Point(456, 128)
        Me.Vvt3.Name = "Vvt3"
        Me.Vvt3.Size = New System.Drawing.Size(12, 12)
        Me.Vvt3.TabIndex = 655
        Me.Vvt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vvt3.valrevexDisableBackColor = False
        Me.Vvt3.valrevexDisableText = False
        Me.Vvt3.valrevexDpArrayIndex = 2
        Me.Vvt3.valrevexDpName = "SlotVt"
        Me.Vvt3.valrevexGrpIndex = 1
        Me.Vvt3.Visible = False
        'Vvt2
        Me.Vvt2.BackColor = System.Drawing.SystemColors.Control
        Me.Vvt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vvt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vvt2.ForeColor = System.Drawing.Color.Black
        Me.Vvt2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vvt2.Location = New System.Drawing.Point(456, 112)
        Me.Vvt2.Name = "Vvt2"
        Me.Vvt2.Size = New System.Drawing.Size(12, 12)
        Me.Vvt2.TabIndex = 654
        Me.Vvt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vvt2.valrevexDisableBackColor = False
        Me.Vvt2.valrevexDisableText = False
        Me.Vvt2.valrevexDpArrayIndex = 1
        Me.Vvt2.valrevexDpName = "SlotVt"
        Me.Vvt2.valrevexGrpIndex = 1
        Me.Vvt2.Visible = False
        'Vvt1
        Me.Vvt1.BackColor = System.Drawing.SystemColors.Control
        Me.Vvt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vvt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vvt1.ForeColor = System.Drawing.Color.Black
        Me.Vvt1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vvt1.Location = New System.Drawing.Point(456, 96)
        Me.Vvt1.Name = "Vvt1"
        Me.Vvt1.Size = New System.Drawing.Size(12, 12)
        Me.Vvt1.TabIndex = 653
        Me.Vvt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vvt1.valrevexDisableBackColor = False
        Me.Vvt1.valrevexDisableText = False
        Me.Vvt1.valrevexDpName = "SlotVt"
        Me.Vvt1.valrevexGrpIndex = 1
        Me.Vvt1.Visible = False
        'VtsQ
        Me.VtsQ.BackColor = System.Drawing.SystemColors.Control
        Me.VtsQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtsQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.VtsQ.Location = New System.Drawing.Point(356, 67)
        Me.VtsQ.Name = "VtsQ"
        Me.VtsQ.Size = New System.Drawing.Size(94, 21)
        Me.VtsQ.TabIndex = 652
        Me.VtsQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'VtsR
        Me.VtsR.BackColor = System.Drawing.SystemColors.Control
        Me.VtsR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtsR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.VtsR.Location = New System.Drawing.Point(235, 67)
        Me.VtsR.Name = "VtsR"
        Me.VtsR.Size = New System.Drawing.Size(94, 21)
        Me.VtsR.TabIndex = 651
        Me.VtsR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'VtsS
        Me.VtsS.BackColor = System.Drawing.SystemColors.Control
        Me.VtsS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtsS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.VtsS.Location = New System.Drawing.Point(114, 67)
        Me.VtsS.Name = "VtsS"
        Me.VtsS.Size = New System.Drawing.Size(94, 21)
        Me.VtsS.TabIndex = 650
        Me.VtsS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblVts
        Me.lblVts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVts.Location = New System.Drawing.Point(6, 67)
        Me.lblVts.Name = "lblVts"
        Me.lblVts.Size = New System.Drawing.Size(90, 21)
        Me.lblVts.TabIndex = 649
        Me.lblVts.Text = "VT#s"
        Me.lblVts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVts.valrevexDpName = "SlotVt"
        Me.lblVts.valrevexGrpIndex = 1
        'Vts7
        Me.Vts7.BackColor = System.Drawing.SystemColors.Control
        Me.Vts7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vts7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vts7.ForeColor = System.Drawing.Color.Black
        Me.Vts7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vts7.Location = New System.Drawing.Point(472, 56)
        Me.Vts7.Name = "Vts7"
        Me.Vts7.Size = New System.Drawing.Size(12, 12)
        Me.Vts7.TabIndex = 648
        Me.Vts7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vts7.valrevexDisableBackColor = False
        Me.Vts7.valrevexDisableText = False
        Me.Vts7.valrevexDpArrayIndex = 6
        Me.Vts7.valrevexDpName = "JvtStatus"
        Me.Vts7.valrevexGrpIndex = 1
        Me.Vts7.Visible = False
        'Vts6
        Me.Vts6.BackColor = System.Drawing.SystemColors.Control
        Me.Vts6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vts6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vts6.ForeColor = System.Drawing.Color.Black
        Me.Vts6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vts6.Location = New System.Drawing.Point(472, 40)
        Me.Vts6.Name = "Vts6"
        Me.Vts6.Size = New System.Drawing.Size(12, 12)
        Me.Vts6.TabIndex = 647
        Me.Vts6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vts6.valrevexDisableBackColor = False
        Me.Vts6.valrevexDisableText = False
        Me.Vts6.valrevexDpArrayIndex = 5
        Me.Vts6.valrevexDpName = "JvtStatus"
        Me.Vts6.valrevexGrpIndex = 1
        Me.Vts6.Visible = False
        'Vts5
        Me.Vts5.BackColor = System.Drawing.SystemColors.Control
        Me.Vts5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vts5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vts5.ForeColor = System.Drawing.Color.Black
        Me.Vts5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vts5.Location = New System.Drawing.Point(472, 24)
        Me.Vts5.Name = "Vts5"
        Me.Vts5.Size = New System.Drawing.Size(12, 12)
        Me.Vts5.TabIndex = 646
        Me.Vts5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vts5.valrevexDisableBackColor = False
        Me.Vts5.valrevexDisableText = False
        Me.Vts5.valrevexDpArrayIndex = 4
        Me.Vts5.valrevexDpName = "JvtStatus"
        Me.Vts5.valrevexGrpIndex = 1
        Me.Vts5.Visible = False
        'Vts4
        Me.Vts4.BackColor = System.Drawing.SystemColors.Control
        Me.Vts4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vts4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vts4.ForeColor = System.Drawing.Color.Black
        Me.Vts4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vts4.Location = New System.Drawing.Point(456, 72)
        Me.Vts4.Name = "Vts4"
        Me.Vts4.Size = New System.Drawing.Size(12, 12)
        Me.Vts4.TabIndex = 645
        Me.Vts4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vts4.valrevexDisableBackColor = False
        Me.Vts4.valrevexDisableText = False
        Me.Vts4.valrevexDpArrayIndex = 3
        Me.Vts4.valrevexDpName = "JvtStatus"
        Me.Vts4.valrevexGrpIndex = 1
        Me.Vts4.Visible = False
        'Vts3
        Me.Vts3.BackColor = System.Drawing.SystemColors.Control
        Me.Vts3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vts3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vts3.ForeColor = System.Drawing.Color.Black
        Me.Vts3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vts3.Location = New System.Drawing.Point(456, 56)
        Me.Vts3.Name = "Vts3"
        Me.Vts3.Size = New System.Drawing.Size(12, 12)
        Me.Vts3.TabIndex = 644
        Me.Vts3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vts3.valrevexDisableBackColor = False
        Me.Vts3.valrevexDisableText = False
        Me.Vts3.valrevexDpArrayIndex = 2
        Me.Vts3.valrevexDpName = "JvtStatus"
        Me.Vts3.valrevexGrpIndex = 1
        Me.Vts3.Visible = False
        'Vts2
        Me.Vts2.BackColor = System.Drawing.SystemColors.Control
        Me.Vts2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vts2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vts2.ForeColor = System.Drawing.Color.Black
        Me.Vts2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vts2.Location = New System.Drawing.Point(456, 40)
        Me.Vts2.Name = "Vts2"
        Me.Vts2.Size = New System.Drawing.Size(12, 12)
        Me.Vts2.TabIndex = 643
        Me.Vts2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vts2.valrevexDisableBackColor = False
        Me.Vts2.valrevexDisableText = False
        Me.Vts2.valrevexDpArrayIndex = 1
        Me.Vts2.valrevexDpName = "JvtStatus"
        Me.Vts2.valrevexGrpIndex = 1
        Me.Vts2.Visible = False
        'Vts1
        Me.Vts1.BackColor = System.Drawing.SystemColors.Control
        Me.Vts1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vts1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vts1.ForeColor = System.Drawing.Color.Black
        Me.Vts1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vts1.Location = New System.Drawing.Point(456, 24)
        Me.Vts1.Name = "Vts1"
        Me.Vts1.Size = New System.Drawing.Size(12, 12)
        Me.Vts1.TabIndex = 642
        Me.Vts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vts1.valrevexDisableBackColor = False
        Me.Vts1.valrevexDisableText = False
        Me.Vts1.valrevexDpName = "JvtStatus"
        Me.Vts1.valrevexGrpIndex = 1
        Me.Vts1.Visible = False
        'StatusQ
        Me.StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
