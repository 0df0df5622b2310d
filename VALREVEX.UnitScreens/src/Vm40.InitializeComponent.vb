Imports System.Collections.Generic
Imports System.Windows.Forms
Imports VALREVEX.valrevexDefs
Imports VALREVEX.VALREVEXObjects.CONTROLNAMES
Partial Class VM40
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblUsageMode = New System.Windows.Forms.Label()
        Me.cmUsage = New System.Windows.Forms.ContextMenu()
        Me.cmUsageMbs = New System.Windows.Forms.MenuItem()
        Me.cmUsagePer = New System.Windows.Forms.MenuItem()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PortSpeRight = New valrevexControls.valrevexCheckBox()
        Me.PortSpeLeft = New valrevexControls.valrevexCheckBox()
        Me.Rtestout = New valrevexControls.valrevexComboBox()
        Me.Ltestout = New valrevexControls.valrevexComboBox()
        Me.Rtype = New valrevexControls.valrevexLabel()
        Me.Rnode = New valrevexControls.valrevexLabel()
        Me.Rring = New valrevexControls.valrevexLabel()
        Me.Rtestin = New valrevexControls.valrevexLabel()
        Me.Rber = New valrevexControls.valrevexLabel()
        Me.Rcnt = New valrevexControls.valrevexLabel()
        Me.Rstat = New valrevexControls.valrevexLabel()
        Me.Rvna = New valrevexControls.valrevexLabel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Ltype = New valrevexControls.valrevexLabel()
        Me.Lnode = New valrevexControls.valrevexLabel()
        Me.Lring = New valrevexControls.valrevexLabel()
        Me.Ltestin = New valrevexControls.valrevexLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lber = New valrevexControls.valrevexLabel()
        Me.Lcnt = New valrevexControls.valrevexLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lstat = New valrevexControls.valrevexLabel()
        Me.Lvna = New valrevexControls.valrevexLabel()
        Me.SpeUsageInMbs1 = New valrevexControls.valrevexLabel()
        Me.SpeUsageInMbs2 = New valrevexControls.valrevexLabel()
        Me.SpeUsageOutMbs2 = New valrevexControls.valrevexLabel()
        Me.SpeUsageOutMbs1 = New valrevexControls.valrevexLabel()
        Me.SpeUsageOut2 = New valrevexControls.valrevexLabel()
        Me.SpeUsageOut1 = New valrevexControls.valrevexLabel()
        Me.SpeUsageIn1 = New valrevexControls.valrevexLabel()
        Me.SpeUsageIn2 = New valrevexControls.valrevexLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PortVp2 = New valrevexControls.valrevexCheckBox()
        Me.PortVp3 = New valrevexControls.valrevexCheckBox()
        Me.PortVp4 = New valrevexControls.valrevexCheckBox()
        Me.PortVp1 = New valrevexControls.valrevexCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Vp4pb = New valrevexControls.valrevexLabel()
        Me.Vp3pb = New valrevexControls.valrevexLabel()
        Me.Vp2pb = New valrevexControls.valrevexLabel()
        Me.Vp1pb = New valrevexControls.valrevexLabel()
        Me.Vp4unit = New valrevexControls.valrevexLabel()
        Me.VpUsageOut4 = New valrevexControls.valrevexLabel()
        Me.VpUsageIn4 = New valrevexControls.valrevexLabel()
        Me.Vp4ber = New valrevexControls.valrevexLabel()
        Me.Vp4cnt = New valrevexControls.valrevexLabel()
        Me.Vp4stat = New valrevexControls.valrevexLabel()
        Me.Vp4vna = New valrevexControls.valrevexLabel()
        Me.Vp3unit = New valrevexControls.valrevexLabel()
        Me.VpUsageOut3 = New valrevexControls.valrevexLabel()
        Me.VpUsageIn3 = New valrevexControls.valrevexLabel()
        Me.Vp3ber = New valrevexControls.valrevexLabel()
        Me.Vp3cnt = New valrevexControls.valrevexLabel()
        Me.Vp3stat = New valrevexControls.valrevexLabel()
        Me.Vp3vna = New valrevexControls.valrevexLabel()
        Me.Vp2unit = New valrevexControls.valrevexLabel()
        Me.VpUsageOut2 = New valrevexControls.valrevexLabel()
        Me.VpUsageIn2 = New valrevexControls.valrevexLabel()
        Me.Vp2ber = New valrevexControls.valrevexLabel()
        Me.Vp2cnt = New valrevexControls.valrevexLabel()
        Me.Vp2stat = New valrevexControls.valrevexLabel()
        Me.Vp2vna = New valrevexControls.valrevexLabel()
        Me.Vp1unit = New valrevexControls.valrevexLabel()
        Me.VpUsageOut1 = New valrevexControls.valrevexLabel()
        Me.Vp1ber = New valrevexControls.valrevexLabel()
        Me.Vp1cnt = New valrevexControls.valrevexLabel()
        Me.Vp1stat = New valrevexControls.valrevexLabel()
        Me.Vp1vna = New valrevexControls.valrevexLabel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.VpUsageIn1 = New valrevexControls.valrevexLabel()
        Me.VpUsageOutMbs4 = New valrevexControls.valrevexLabel()
        Me.VpUsageOutMbs3 = New valrevexControls.valrevexLabel()
        Me.VpUsageOutMbs2 = New valrevexControls.valrevexLabel()
        Me.VpUsageOutMbs1 = New valrevexControls.valrevexLabel()
        Me.VpUsageInMbs4 = New valrevexControls.valrevexLabel()
        Me.VpUsageInMbs3 = New valrevexControls.valrevexLabel()
        Me.VpUsageInMbs2 = New valrevexControls.valrevexLabel()
        Me.VpUsageInMbs1 = New valrevexControls.valrevexLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RingHealth = New valrevexControls.valrevexLabel()
        Me.lblRingHealth = New valrevexControls.valrevexHeader()
        Me.TotalVideoIO = New valrevexControls.valrevexLabel()
        Me.TotalVMapper = New valrevexControls.valrevexLabel()
        Me.lblTotalVMapper = New valrevexControls.valrevexHeader()
        Me.lblTotalVideoIO = New valrevexControls.valrevexHeader()
        Me.Remote2 = New valrevexControls.valrevexLabel()
        Me.Remote1 = New valrevexControls.valrevexLabel()
        Me.lblRemote2 = New valrevexControls.valrevexHeader()
        Me.lblRemote1 = New valrevexControls.valrevexHeader()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.UnitStatus = New valrevexControls.valrevexLabel()
        Me.UnitTemperature = New valrevexControls.valrevexLabel()
        Me.ValrevexLabel3 = New valrevexControls.valrevexLabel()
        Me.lblUnitStatus = New valrevexControls.valrevexHeader()
        Me.lblUnitTemperature = New valrevexControls.valrevexHeader()
        Me.ValrevexHeader3 = New valrevexControls.valrevexHeader()
        Me.grbSetup = New System.Windows.Forms.GroupBox()
        Me.SyncMode = New valrevexControls.valrevexComboBox()
        Me.lblSyncMode = New valrevexControls.valrevexHeader()
        Me.VNA = New valrevexControls.valrevexSpinBoxText()
        Me.ValrevexComboBox1 = New valrevexControls.valrevexComboBox()
        Me.ValrevexHeader4 = New valrevexControls.valrevexHeader()
        Me.ValrevexComboBox7 = New valrevexControls.valrevexComboBox()
        Me.FrameMode = New valrevexControls.valrevexComboBox()
        Me.lblFrameMode = New valrevexControls.valrevexHeader()
        Me.Vm40Type = New valrevexControls.valrevexComboBox()
        Me.lblVm40Type = New valrevexControls.valrevexHeader()
        Me.ValrevexHeader15 = New valrevexControls.valrevexHeader()
        Me.lblVNA = New valrevexControls.valrevexHeader()
        Me.ValrevexCheckBox3 = New valrevexControls.valrevexCheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grbAddress.SuspendLayout()
        Me.grbSetup.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(554, 24)
        Me.lblUnitName.Text = "VMapper40 (86410-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 458)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(550, 60)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblUsageMode)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.PortSpeRight)
        Me.GroupBox1.Controls.Add(Me.PortSpeLeft)
        Me.GroupBox1.Controls.Add(Me.Rtestout)
        Me.GroupBox1.Controls.Add(Me.Ltestout)
        Me.GroupBox1.Controls.Add(Me.Rtype)
        Me.GroupBox1.Controls.Add(Me.Rnode)
        Me.GroupBox1.Controls.Add(Me.Rring)
        Me.GroupBox1.Controls.Add(Me.Rtestin)
        Me.GroupBox1.Controls.Add(Me.Rber)
        Me.GroupBox1.Controls.Add(Me.Rcnt)
        Me.GroupBox1.Controls.Add(Me.Rstat)
        Me.GroupBox1.Controls.Add(Me.Rvna)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Ltype)
        Me.GroupBox1.Controls.Add(Me.Lnode)
        Me.GroupBox1.Controls.Add(Me.Lring)
        Me.GroupBox1.Controls.Add(Me.Ltestin)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Lber)
        Me.GroupBox1.Controls.Add(Me.Lcnt)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Lstat)
        Me.GroupBox1.Controls.Add(Me.Lvna)
        Me.GroupBox1.Controls.Add(Me.SpeUsageInMbs1)
        Me.GroupBox1.Controls.Add(Me.SpeUsageInMbs2)
        Me.GroupBox1.Controls.Add(Me.SpeUsageOutMbs2)
        Me.GroupBox1.Controls.Add(Me.SpeUsageOutMbs1)
        Me.GroupBox1.Controls.Add(Me.SpeUsageOut2)
        Me.GroupBox1.Controls.Add(Me.SpeUsageOut1)
        Me.GroupBox1.Controls.Add(Me.SpeUsageIn1)
        Me.GroupBox1.Controls.Add(Me.SpeUsageIn2)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(550, 87)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Line Ports"
        '
        'lblUsageMode
        '
        Me.lblUsageMode.ContextMenu = Me.cmUsage
        Me.lblUsageMode.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsageMode.Location = New System.Drawing.Point(261, 11)
        Me.lblUsageMode.Name = "lblUsageMode"
        Me.lblUsageMode.Size = New System.Drawing.Size(108, 12)
        Me.lblUsageMode.TabIndex = 7
        Me.lblUsageMode.Text = "Usage (%)"
        Me.lblUsageMode.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmUsage
        '
        Me.cmUsage.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmUsageMbs, Me.cmUsagePer})
        '
        'cmUsageMbs
        '
        Me.cmUsageMbs.Index = 0
        Me.cmUsageMbs.Text = "Show Usage as Mb/s"
        '
        'cmUsagePer
        '
        Me.cmUsagePer.Index = 1
        Me.cmUsagePer.Text = "Show Usage as %"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(401, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 12)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Rcv"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortSpeRight
        '
        Me.PortSpeRight.BackColor = System.Drawing.SystemColors.Window
        Me.PortSpeRight.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortSpeRight.Checked = True
        Me.PortSpeRight.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PortSpeRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSpeRight.ForeColor = System.Drawing.Color.Black
        Me.PortSpeRight.Location = New System.Drawing.Point(6, 59)
        Me.PortSpeRight.Name = "PortSpeRight"
        Me.PortSpeRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortSpeRight.Size = New System.Drawing.Size(49, 21)
        Me.PortSpeRight.TabIndex = 33
        Me.PortSpeRight.Text = " R"
        Me.PortSpeRight.valrevexDisableBackColor = False
        Me.PortSpeRight.valrevexDisableText = False
        Me.PortSpeRight.valrevexDpName = "Enable PortSpeRight"
        Me.PortSpeRight.valrevexGrpIndex = 1
        '
        'PortSpeLeft
        '
        Me.PortSpeLeft.BackColor = System.Drawing.SystemColors.Window
        Me.PortSpeLeft.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortSpeLeft.Checked = True
        Me.PortSpeLeft.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PortSpeLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSpeLeft.ForeColor = System.Drawing.Color.Black
        Me.PortSpeLeft.Location = New System.Drawing.Point(6, 37)
        Me.PortSpeLeft.Name = "PortSpeLeft"
        Me.PortSpeLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortSpeLeft.Size = New System.Drawing.Size(49, 21)
        Me.PortSpeLeft.TabIndex = 21
        Me.PortSpeLeft.Text = " L"
        Me.PortSpeLeft.valrevexDisableBackColor = False
        Me.PortSpeLeft.valrevexDisableText = False
        Me.PortSpeLeft.valrevexDpName = "Enable PortSpeLeft"
        Me.PortSpeLeft.valrevexGrpIndex = 1
        '
        'Rtestout
        '
        Me.Rtestout.BackColor = System.Drawing.SystemColors.Window
        Me.Rtestout.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rtestout.ForeColor = System.Drawing.Color.Black
        Me.Rtestout.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        Me.Rtestout.ItemHeight = 13
        Me.Rtestout.Location = New System.Drawing.Point(353, 59)
        Me.Rtestout.MaxDropDownItems = 19
        Me.Rtestout.Name = "Rtestout"
        Me.Rtestout.Size = New System.Drawing.Size(45, 21)
        Me.Rtestout.TabIndex = 40
        Me.Rtestout.valrevexDisableText = False
        Me.Rtestout.valrevexDpAdditionalValue = ""
        Me.Rtestout.valrevexDpMax = 0
        Me.Rtestout.valrevexDpMin = 0
        Me.Rtestout.valrevexDpName = "H4ByteXmtRight"
        Me.Rtestout.valrevexGrpIndex = 1
        '
        'Ltestout
        '
        Me.Ltestout.BackColor = System.Drawing.SystemColors.Window
        Me.Ltestout.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ltestout.ForeColor = System.Drawing.Color.Black
        Me.Ltestout.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        Me.Ltestout.ItemHeight = 13
        Me.Ltestout.Location = New System.Drawing.Point(353, 37)
        Me.Ltestout.MaxDropDownItems = 19
        Me.Ltestout.Name = "Ltestout"
        Me.Ltestout.Size = New System.Drawing.Size(45, 21)
        Me.Ltestout.TabIndex = 28
        Me.Ltestout.valrevexDisableText = False
        Me.Ltestout.valrevexDpAdditionalValue = ""
        Me.Ltestout.valrevexDpMax = 0
        Me.Ltestout.valrevexDpMin = 0
        Me.Ltestout.valrevexDpName = "H4ByteXmtLeft"
        Me.Ltestout.valrevexGrpIndex = 1
        '
        'Rtype
        '
        Me.Rtype.BackColor = System.Drawing.SystemColors.Control
        Me.Rtype.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rtype.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rtype.ForeColor = System.Drawing.Color.Black
        Me.Rtype.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Rtype.Location = New System.Drawing.Point(504, 59)
        Me.Rtype.Name = "Rtype"
        Me.Rtype.Size = New System.Drawing.Size(40, 21)
        Me.Rtype.TabIndex = 44
        Me.Rtype.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rtype.valrevexDisableBackColor = False
        Me.Rtype.valrevexDisableText = False
        Me.Rtype.valrevexDpName = "SpeSourceRight"
        Me.Rtype.valrevexGrpIndex = 1
        '
        'Rnode
        '
        Me.Rnode.BackColor = System.Drawing.SystemColors.Control
        Me.Rnode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rnode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rnode.ForeColor = System.Drawing.Color.Black
        Me.Rnode.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Rnode.Location = New System.Drawing.Point(470, 59)
        Me.Rnode.Name = "Rnode"
        Me.Rnode.Size = New System.Drawing.Size(32, 21)
        Me.Rnode.TabIndex = 43
        Me.Rnode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rnode.valrevexDisableBackColor = False
        Me.Rnode.valrevexDisableText = False
        Me.Rnode.valrevexDpName = "NodeRight"
        Me.Rnode.valrevexGrpIndex = 1
        '
        'Rring
        '
        Me.Rring.BackColor = System.Drawing.SystemColors.Control
        Me.Rring.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rring.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rring.ForeColor = System.Drawing.Color.Black
        Me.Rring.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Rring.Location = New System.Drawing.Point(437, 59)
        Me.Rring.Name = "Rring"
        Me.Rring.Size = New System.Drawing.Size(32, 21)
        Me.Rring.TabIndex = 42
        Me.Rring.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rring.valrevexDisableBackColor = False
        Me.Rring.valrevexDisableText = False
        Me.Rring.valrevexDpName = "RingRight"
        Me.Rring.valrevexGrpIndex = 1
        '
        'Rtestin
        '
        Me.Rtestin.BackColor = System.Drawing.SystemColors.Control
        Me.Rtestin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rtestin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rtestin.ForeColor = System.Drawing.Color.Black
        Me.Rtestin.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Rtestin.Location = New System.Drawing.Point(401, 59)
        Me.Rtestin.Name = "Rtestin"
        Me.Rtestin.Size = New System.Drawing.Size(32, 21)
        Me.Rtestin.TabIndex = 41
        Me.Rtestin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rtestin.valrevexDisableBackColor = False
        Me.Rtestin.valrevexDisableText = False
        Me.Rtestin.valrevexDpName = "H4ByteRcvRight"
        Me.Rtestin.valrevexGrpIndex = 1
        '
        'Rber
        '
        Me.Rber.BackColor = System.Drawing.SystemColors.Control
        Me.Rber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rber.ForeColor = System.Drawing.Color.Black
        Me.Rber.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Rber.Location = New System.Drawing.Point(168, 59)
        Me.Rber.Name = "Rber"
        Me.Rber.Size = New System.Drawing.Size(58, 21)
        Me.Rber.TabIndex = 36
        Me.Rber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rber.valrevexDisableBackColor = False
        Me.Rber.valrevexDisableText = False
        Me.Rber.valrevexDpName = "B3BerRight"
        Me.Rber.valrevexGrpIndex = 1
        '
        'Rcnt
        '
        Me.Rcnt.BackColor = System.Drawing.SystemColors.Control
        Me.Rcnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rcnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rcnt.ForeColor = System.Drawing.Color.Black
        Me.Rcnt.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Rcnt.Location = New System.Drawing.Point(228, 59)
        Me.Rcnt.Name = "Rcnt"
        Me.Rcnt.Size = New System.Drawing.Size(42, 21)
        Me.Rcnt.TabIndex = 37
        Me.Rcnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rcnt.valrevexDisableBackColor = False
        Me.Rcnt.valrevexDisableText = False
        Me.Rcnt.valrevexDpName = "B3CountRight"
        Me.Rcnt.valrevexGrpIndex = 1
        '
        'Rstat
        '
        Me.Rstat.BackColor = System.Drawing.SystemColors.Control
        Me.Rstat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rstat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rstat.ForeColor = System.Drawing.Color.Black
        Me.Rstat.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Rstat.Location = New System.Drawing.Point(100, 59)
        Me.Rstat.Name = "Rstat"
        Me.Rstat.Size = New System.Drawing.Size(66, 21)
        Me.Rstat.TabIndex = 35
        Me.Rstat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rstat.valrevexDisableBackColor = False
        Me.Rstat.valrevexDisableText = False
        Me.Rstat.valrevexDpName = "StatusRight"
        Me.Rstat.valrevexGrpIndex = 1
        '
        'Rvna
        '
        Me.Rvna.BackColor = System.Drawing.SystemColors.Control
        Me.Rvna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rvna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rvna.ForeColor = System.Drawing.Color.Black
        Me.Rvna.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Rvna.Location = New System.Drawing.Point(58, 59)
        Me.Rvna.Name = "Rvna"
        Me.Rvna.Size = New System.Drawing.Size(40, 21)
        Me.Rvna.TabIndex = 34
        Me.Rvna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rvna.valrevexDisableBackColor = False
        Me.Rvna.valrevexDisableText = False
        Me.Rvna.valrevexDpName = "VnaRight"
        Me.Rvna.valrevexGrpIndex = 1
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(504, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 12)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Type"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(468, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 12)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Node"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(435, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 12)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Ring"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(464, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 10)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Source"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(373, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 10)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Test"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(353, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 12)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Xmt"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(311, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 12)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Out"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(273, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 12)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "In"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ltype
        '
        Me.Ltype.BackColor = System.Drawing.SystemColors.Control
        Me.Ltype.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ltype.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ltype.ForeColor = System.Drawing.Color.Black
        Me.Ltype.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Ltype.Location = New System.Drawing.Point(504, 37)
        Me.Ltype.Name = "Ltype"
        Me.Ltype.Size = New System.Drawing.Size(40, 21)
        Me.Ltype.TabIndex = 32
        Me.Ltype.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ltype.valrevexDisableBackColor = False
        Me.Ltype.valrevexDisableText = False
        Me.Ltype.valrevexDpName = "SpeSourceLeft"
        Me.Ltype.valrevexGrpIndex = 1
        '
        'Lnode
        '
        Me.Lnode.BackColor = System.Drawing.SystemColors.Control
        Me.Lnode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lnode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lnode.ForeColor = System.Drawing.Color.Black
        Me.Lnode.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Lnode.Location = New System.Drawing.Point(470, 37)
        Me.Lnode.Name = "Lnode"
        Me.Lnode.Size = New System.Drawing.Size(32, 21)
        Me.Lnode.TabIndex = 31
        Me.Lnode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lnode.valrevexDisableBackColor = False
        Me.Lnode.valrevexDisableText = False
        Me.Lnode.valrevexDpName = "NodeLeft"
        Me.Lnode.valrevexGrpIndex = 1
        '
        'Lring
        '
        Me.Lring.BackColor = System.Drawing.SystemColors.Control
        Me.Lring.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lring.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lring.ForeColor = System.Drawing.Color.Black
        Me.Lring.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Lring.Location = New System.Drawing.Point(437, 37)
        Me.Lring.Name = "Lring"
        Me.Lring.Size = New System.Drawing.Size(32, 21)
        Me.Lring.TabIndex = 30
        Me.Lring.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lring.valrevexDisableBackColor = False
        Me.Lring.valrevexDisableText = False
        Me.Lring.valrevexDpName = "RingLeft"
        Me.Lring.valrevexGrpIndex = 1
        '
        'Ltestin
        '
        Me.Ltestin.BackColor = System.Drawing.SystemColors.Control
        Me.Ltestin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ltestin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ltestin.ForeColor = System.Drawing.Color.Black
        Me.Ltestin.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Ltestin.Location = New System.Drawing.Point(401, 37)
        Me.Ltestin.Name = "Ltestin"
        Me.Ltestin.Size = New System.Drawing.Size(32, 21)
        Me.Ltestin.TabIndex = 29
        Me.Ltestin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ltestin.valrevexDisableBackColor = False
        Me.Ltestin.valrevexDisableText = False
        Me.Ltestin.valrevexDpName = "H4ByteRcvLeft"
        Me.Ltestin.valrevexGrpIndex = 1
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(228, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "CV"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(168, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "BER"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lber
        '
        Me.Lber.BackColor = System.Drawing.SystemColors.Control
        Me.Lber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lber.ForeColor = System.Drawing.Color.Black
        Me.Lber.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Lber.Location = New System.Drawing.Point(168, 37)
        Me.Lber.Name = "Lber"
        Me.Lber.Size = New System.Drawing.Size(58, 21)
        Me.Lber.TabIndex = 24
        Me.Lber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lber.valrevexDisableBackColor = False
        Me.Lber.valrevexDisableText = False
        Me.Lber.valrevexDpName = "B3BerLeft"
        Me.Lber.valrevexGrpIndex = 1
        '
        'Lcnt
        '
        Me.Lcnt.BackColor = System.Drawing.SystemColors.Control
        Me.Lcnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lcnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lcnt.ForeColor = System.Drawing.Color.Black
        Me.Lcnt.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Lcnt.Location = New System.Drawing.Point(228, 37)
        Me.Lcnt.Name = "Lcnt"
        Me.Lcnt.Size = New System.Drawing.Size(42, 21)
        Me.Lcnt.TabIndex = 25
        Me.Lcnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lcnt.valrevexDisableBackColor = False
        Me.Lcnt.valrevexDisableText = False
        Me.Lcnt.valrevexDpName = "B3CountLeft"
        Me.Lcnt.valrevexGrpIndex = 1
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(100, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 12)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Status"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(58, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "VNA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lstat
        '
        Me.Lstat.BackColor = System.Drawing.SystemColors.Control
        Me.Lstat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lstat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lstat.ForeColor = System.Drawing.Color.Black
        Me.Lstat.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Lstat.Location = New System.Drawing.Point(100, 37)
        Me.Lstat.Name = "Lstat"
        Me.Lstat.Size = New System.Drawing.Size(66, 21)
        Me.Lstat.TabIndex = 23
        Me.Lstat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lstat.valrevexDisableBackColor = False
        Me.Lstat.valrevexDisableText = False
        Me.Lstat.valrevexDpName = "StatusLeft"
        Me.Lstat.valrevexGrpIndex = 1
        '
        'Lvna
        '
        Me.Lvna.BackColor = System.Drawing.SystemColors.Control
        Me.Lvna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lvna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lvna.ForeColor = System.Drawing.Color.Black
        Me.Lvna.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Lvna.Location = New System.Drawing.Point(58, 37)
        Me.Lvna.Name = "Lvna"
        Me.Lvna.Size = New System.Drawing.Size(40, 21)
        Me.Lvna.TabIndex = 22
        Me.Lvna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lvna.valrevexDisableBackColor = False
        Me.Lvna.valrevexDisableText = False
        Me.Lvna.valrevexDpName = "VnaLeft"
        Me.Lvna.valrevexGrpIndex = 1
        '
        'SpeUsageInMbs1
        '
        Me.SpeUsageInMbs1.BackColor = System.Drawing.SystemColors.Control
        Me.SpeUsageInMbs1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SpeUsageInMbs1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeUsageInMbs1.ForeColor = System.Drawing.Color.Black
        Me.SpeUsageInMbs1.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.SpeUsageInMbs1.Location = New System.Drawing.Point(273, 37)
        Me.SpeUsageInMbs1.Name = "SpeUsageInMbs1"
        Me.SpeUsageInMbs1.Size = New System.Drawing.Size(38, 21)
        Me.SpeUsageInMbs1.TabIndex = 6
        Me.SpeUsageInMbs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeUsageInMbs1.valrevexDisableBackColor = False
        Me.SpeUsageInMbs1.valrevexDisableText = False
        Me.SpeUsageInMbs1.valrevexDpName = "SpeUsageInMbs"
        Me.SpeUsageInMbs1.valrevexGrpIndex = 1
        Me.SpeUsageInMbs1.Visible = False
        '
        'SpeUsageInMbs2
        '
        Me.SpeUsageInMbs2.BackColor = System.Drawing.SystemColors.Control
        Me.SpeUsageInMbs2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SpeUsageInMbs2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeUsageInMbs2.ForeColor = System.Drawing.Color.Black
        Me.SpeUsageInMbs2.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.SpeUsageInMbs2.Location = New System.Drawing.Point(273, 59)
        Me.SpeUsageInMbs2.Name = "SpeUsageInMbs2"
        Me.SpeUsageInMbs2.Size = New System.Drawing.Size(38, 21)
        Me.SpeUsageInMbs2.TabIndex = 38
        Me.SpeUsageInMbs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeUsageInMbs2.valrevexDisableBackColor = False
        Me.SpeUsageInMbs2.valrevexDisableText = False
        Me.SpeUsageInMbs2.valrevexDpArrayIndex = 1
        Me.SpeUsageInMbs2.valrevexDpName = "SpeUsageInMbs"
        Me.SpeUsageInMbs2.valrevexGrpIndex = 1
        Me.SpeUsageInMbs2.Visible = False
        '
        'SpeUsageOutMbs2
        '
        Me.SpeUsageOutMbs2.BackColor = System.Drawing.SystemColors.Control
        Me.SpeUsageOutMbs2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SpeUsageOutMbs2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeUsageOutMbs2.ForeColor = System.Drawing.Color.Black
        Me.SpeUsageOutMbs2.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.SpeUsageOutMbs2.Location = New System.Drawing.Point(311, 59)
        Me.SpeUsageOutMbs2.Name = "SpeUsageOutMbs2"
        Me.SpeUsageOutMbs2.Size = New System.Drawing.Size(38, 21)
        Me.SpeUsageOutMbs2.TabIndex = 39
        Me.SpeUsageOutMbs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeUsageOutMbs2.valrevexDisableBackColor = False
        Me.SpeUsageOutMbs2.valrevexDisableText = False
        Me.SpeUsageOutMbs2.valrevexDpArrayIndex = 1
        Me.SpeUsageOutMbs2.valrevexDpName = "SpeUsageOutMbs"
        Me.SpeUsageOutMbs2.valrevexGrpIndex = 1
        Me.SpeUsageOutMbs2.Visible = False
        '
        'SpeUsageOutMbs1
        '
        Me.SpeUsageOutMbs1.BackColor = System.Drawing.SystemColors.Control
        Me.SpeUsageOutMbs1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SpeUsageOutMbs1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeUsageOutMbs1.ForeColor = System.Drawing.Color.Black
        Me.SpeUsageOutMbs1.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.SpeUsageOutMbs1.Location = New System.Drawing.Point(311, 37)
        Me.SpeUsageOutMbs1.Name = "SpeUsageOutMbs1"
        Me.SpeUsageOutMbs1.Size = New System.Drawing.Size(38, 21)
        Me.SpeUsageOutMbs1.TabIndex = 27
        Me.SpeUsageOutMbs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeUsageOutMbs1.valrevexDisableBackColor = False
        Me.SpeUsageOutMbs1.valrevexDisableText = False
        Me.SpeUsageOutMbs1.valrevexDpName = "SpeUsageOutMbs"
        Me.SpeUsageOutMbs1.valrevexGrpIndex = 1
        Me.SpeUsageOutMbs1.Visible = False
        '
        'SpeUsageOut2
        '
        Me.SpeUsageOut2.BackColor = System.Drawing.SystemColors.Control
        Me.SpeUsageOut2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SpeUsageOut2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeUsageOut2.ForeColor = System.Drawing.Color.Black
        Me.SpeUsageOut2.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.SpeUsageOut2.Location = New System.Drawing.Point(311, 59)
        Me.SpeUsageOut2.Name = "SpeUsageOut2"
        Me.SpeUsageOut2.Size = New System.Drawing.Size(38, 21)
        Me.SpeUsageOut2.TabIndex = 521
        Me.SpeUsageOut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeUsageOut2.valrevexDisableBackColor = False
        Me.SpeUsageOut2.valrevexDisableText = False
        Me.SpeUsageOut2.valrevexDpArrayIndex = 1
        Me.SpeUsageOut2.valrevexDpName = "SpeUsageOut"
        Me.SpeUsageOut2.valrevexGrpIndex = 1
        '
        'SpeUsageOut1
        '
        Me.SpeUsageOut1.BackColor = System.Drawing.SystemColors.Control
        Me.SpeUsageOut1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SpeUsageOut1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeUsageOut1.ForeColor = System.Drawing.Color.Black
        Me.SpeUsageOut1.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.SpeUsageOut1.Location = New System.Drawing.Point(311, 37)
        Me.SpeUsageOut1.Name = "SpeUsageOut1"
        Me.SpeUsageOut1.Size = New System.Drawing.Size(38, 21)
        Me.SpeUsageOut1.TabIndex = 490
        Me.SpeUsageOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeUsageOut1.valrevexDisableBackColor = False
        Me.SpeUsageOut1.valrevexDisableText = False
        Me.SpeUsageOut1.valrevexDpName = "SpeUsageOut"
        Me.SpeUsageOut1.valrevexGrpIndex = 1
        '
        'SpeUsageIn1
        '
        Me.SpeUsageIn1.BackColor = System.Drawing.SystemColors.Control
        Me.SpeUsageIn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SpeUsageIn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeUsageIn1.ForeColor = System.Drawing.Color.Black
        Me.SpeUsageIn1.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.SpeUsageIn1.Location = New System.Drawing.Point(273, 37)
        Me.SpeUsageIn1.Name = "SpeUsageIn1"
        Me.SpeUsageIn1.Size = New System.Drawing.Size(38, 21)
        Me.SpeUsageIn1.TabIndex = 489
        Me.SpeUsageIn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeUsageIn1.valrevexDisableBackColor = False
        Me.SpeUsageIn1.valrevexDisableText = False
        Me.SpeUsageIn1.valrevexDpName = "SpeUsageIn"
        Me.SpeUsageIn1.valrevexGrpIndex = 1
        '
        'SpeUsageIn2
        '
        Me.SpeUsageIn2.BackColor = System.Drawing.SystemColors.Control
        Me.SpeUsageIn2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SpeUsageIn2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeUsageIn2.ForeColor = System.Drawing.Color.Black
        Me.SpeUsageIn2.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.SpeUsageIn2.Location = New System.Drawing.Point(273, 59)
        Me.SpeUsageIn2.Name = "SpeUsageIn2"
        Me.SpeUsageIn2.Size = New System.Drawing.Size(38, 21)
        Me.SpeUsageIn2.TabIndex = 520
        Me.SpeUsageIn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeUsageIn2.valrevexDisableBackColor = False
        Me.SpeUsageIn2.valrevexDisableText = False
        Me.SpeUsageIn2.valrevexDpArrayIndex = 1
        Me.SpeUsageIn2.valrevexDpName = "SpeUsageIn"
        Me.SpeUsageIn2.valrevexGrpIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PortVp2)
        Me.GroupBox2.Controls.Add(Me.PortVp3)
        Me.GroupBox2.Controls.Add(Me.PortVp4)
        Me.GroupBox2.Controls.Add(Me.PortVp1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Vp4pb)
        Me.GroupBox2.Controls.Add(Me.Vp3pb)
        Me.GroupBox2.Controls.Add(Me.Vp2pb)
        Me.GroupBox2.Controls.Add(Me.Vp1pb)
        Me.GroupBox2.Controls.Add(Me.Vp4unit)
        Me.GroupBox2.Controls.Add(Me.VpUsageOut4)
        Me.GroupBox2.Controls.Add(Me.VpUsageIn4)
        Me.GroupBox2.Controls.Add(Me.Vp4ber)
        Me.GroupBox2.Controls.Add(Me.Vp4cnt)
        Me.GroupBox2.Controls.Add(Me.Vp4stat)
        Me.GroupBox2.Controls.Add(Me.Vp4vna)
        Me.GroupBox2.Controls.Add(Me.Vp3unit)
        Me.GroupBox2.Controls.Add(Me.VpUsageOut3)
        Me.GroupBox2.Controls.Add(Me.VpUsageIn3)
        Me.GroupBox2.Controls.Add(Me.Vp3ber)
        Me.GroupBox2.Controls.Add(Me.Vp3cnt)
        Me.GroupBox2.Controls.Add(Me.Vp3stat)
        Me.GroupBox2.Controls.Add(Me.Vp3vna)
        Me.GroupBox2.Controls.Add(Me.Vp2unit)
        Me.GroupBox2.Controls.Add(Me.VpUsageOut2)
        Me.GroupBox2.Controls.Add(Me.VpUsageIn2)
        Me.GroupBox2.Controls.Add(Me.Vp2ber)
        Me.GroupBox2.Controls.Add(Me.Vp2cnt)
        Me.GroupBox2.Controls.Add(Me.Vp2stat)
        Me.GroupBox2.Controls.Add(Me.Vp2vna)
        Me.GroupBox2.Controls.Add(Me.Vp1unit)
        Me.GroupBox2.Controls.Add(Me.VpUsageOut1)
        Me.GroupBox2.Controls.Add(Me.Vp1ber)
        Me.GroupBox2.Controls.Add(Me.Vp1cnt)
        Me.GroupBox2.Controls.Add(Me.Vp1stat)
        Me.GroupBox2.Controls.Add(Me.Vp1vna)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.VpUsageIn1)
        Me.GroupBox2.Controls.Add(Me.VpUsageOutMbs4)
        Me.GroupBox2.Controls.Add(Me.VpUsageOutMbs3)
        Me.GroupBox2.Controls.Add(Me.VpUsageOutMbs2)
        Me.GroupBox2.Controls.Add(Me.VpUsageOutMbs1)
        Me.GroupBox2.Controls.Add(Me.VpUsageInMbs4)
        Me.GroupBox2.Controls.Add(Me.VpUsageInMbs3)
        Me.GroupBox2.Controls.Add(Me.VpUsageInMbs2)
        Me.GroupBox2.Controls.Add(Me.VpUsageInMbs1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 110)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(550, 118)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Vports"
        '
        'PortVp2
        '
        Me.PortVp2.BackColor = System.Drawing.SystemColors.Window
        Me.PortVp2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortVp2.Checked = True
        Me.PortVp2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PortVp2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortVp2.ForeColor = System.Drawing.Color.Black
        Me.PortVp2.Location = New System.Drawing.Point(15, 47)
        Me.PortVp2.Name = "PortVp2"
        Me.PortVp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortVp2.Size = New System.Drawing.Size(40, 21)
        Me.PortVp2.TabIndex = 62
        Me.PortVp2.Text = "  2"
        Me.PortVp2.valrevexDisableBackColor = False
        Me.PortVp2.valrevexDisableText = False
        Me.PortVp2.valrevexDpArrayIndex = 1
        Me.PortVp2.valrevexDpName = "Enable PortVp"
        Me.PortVp2.valrevexGrpIndex = 1
        '
        'PortVp3
        '
        Me.PortVp3.BackColor = System.Drawing.SystemColors.Window
        Me.PortVp3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortVp3.Checked = True
        Me.PortVp3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PortVp3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortVp3.ForeColor = System.Drawing.Color.Black
        Me.PortVp3.Location = New System.Drawing.Point(15, 69)
        Me.PortVp3.Name = "PortVp3"
        Me.PortVp3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortVp3.Size = New System.Drawing.Size(40, 21)
        Me.PortVp3.TabIndex = 71
        Me.PortVp3.Text = "  3"
        Me.PortVp3.valrevexDisableBackColor = False
        Me.PortVp3.valrevexDisableText = False
        Me.PortVp3.valrevexDpArrayIndex = 2
        Me.PortVp3.valrevexDpName = "Enable PortVp"
        Me.PortVp3.valrevexGrpIndex = 1
        '
        'PortVp4
        '
        Me.PortVp4.BackColor = System.Drawing.SystemColors.Window
        Me.PortVp4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortVp4.Checked = True
        Me.PortVp4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PortVp4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortVp4.ForeColor = System.Drawing.Color.Black
        Me.PortVp4.Location = New System.Drawing.Point(15, 91)
        Me.PortVp4.Name = "PortVp4"
        Me.PortVp4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortVp4.Size = New System.Drawing.Size(40, 21)
        Me.PortVp4.TabIndex = 80
        Me.PortVp4.Text = "  4"
        Me.PortVp4.valrevexDisableBackColor = False
        Me.PortVp4.valrevexDisableText = False
        Me.PortVp4.valrevexDpArrayIndex = 3
        Me.PortVp4.valrevexDpName = "Enable PortVp"
        Me.PortVp4.valrevexGrpIndex = 1
        '
        'PortVp1
        '
        Me.PortVp1.BackColor = System.Drawing.SystemColors.Window
        Me.PortVp1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortVp1.Checked = True
        Me.PortVp1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PortVp1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortVp1.ForeColor = System.Drawing.Color.Black
        Me.PortVp1.Location = New System.Drawing.Point(15, 25)
        Me.PortVp1.Name = "PortVp1"
        Me.PortVp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortVp1.Size = New System.Drawing.Size(40, 21)
        Me.PortVp1.TabIndex = 53
        Me.PortVp1.Text = "  1"
        Me.PortVp1.valrevexDisableBackColor = False
        Me.PortVp1.valrevexDisableText = False
        Me.PortVp1.valrevexDpName = "Enable PortVp"
        Me.PortVp1.valrevexGrpIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(443, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 10)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Paddleboard"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vp4pb
        '
        Me.Vp4pb.BackColor = System.Drawing.SystemColors.Control
        Me.Vp4pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp4pb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp4pb.ForeColor = System.Drawing.Color.Black
        Me.Vp4pb.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp4pb.Location = New System.Drawing.Point(443, 91)
        Me.Vp4pb.Name = "Vp4pb"
        Me.Vp4pb.Size = New System.Drawing.Size(100, 21)
        Me.Vp4pb.TabIndex = 88
        Me.Vp4pb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp4pb.valrevexDisableBackColor = False
        Me.Vp4pb.valrevexDisableText = False
        Me.Vp4pb.valrevexDpName = "Vport4PaddleBoard"
        Me.Vp4pb.valrevexGrpIndex = 1
        '
        'Vp3pb
        '
        Me.Vp3pb.BackColor = System.Drawing.SystemColors.Control
        Me.Vp3pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp3pb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp3pb.ForeColor = System.Drawing.Color.Black
        Me.Vp3pb.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp3pb.Location = New System.Drawing.Point(443, 69)
        Me.Vp3pb.Name = "Vp3pb"
        Me.Vp3pb.Size = New System.Drawing.Size(100, 21)
        Me.Vp3pb.TabIndex = 79
        Me.Vp3pb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp3pb.valrevexDisableBackColor = False
        Me.Vp3pb.valrevexDisableText = False
        Me.Vp3pb.valrevexDpName = "Vport3PaddleBoard"
        Me.Vp3pb.valrevexGrpIndex = 1
        '
        'Vp2pb
        '
        Me.Vp2pb.BackColor = System.Drawing.SystemColors.Control
        Me.Vp2pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp2pb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp2pb.ForeColor = System.Drawing.Color.Black
        Me.Vp2pb.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp2pb.Location = New System.Drawing.Point(443, 47)
        Me.Vp2pb.Name = "Vp2pb"
        Me.Vp2pb.Size = New System.Drawing.Size(100, 21)
        Me.Vp2pb.TabIndex = 70
        Me.Vp2pb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp2pb.valrevexDisableBackColor = False
        Me.Vp2pb.valrevexDisableText = False
        Me.Vp2pb.valrevexDpName = "Vport2PaddleBoard"
        Me.Vp2pb.valrevexGrpIndex = 1
        '
        'Vp1pb
        '
        Me.Vp1pb.BackColor = System.Drawing.SystemColors.Control
        Me.Vp1pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp1pb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp1pb.ForeColor = System.Drawing.Color.Black
        Me.Vp1pb.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp1pb.Location = New System.Drawing.Point(443, 25)
        Me.Vp1pb.Name = "Vp1pb"
        Me.Vp1pb.Size = New System.Drawing.Size(100, 21)
        Me.Vp1pb.TabIndex = 61
        Me.Vp1pb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp1pb.valrevexDisableBackColor = False
        Me.Vp1pb.valrevexDisableText = False
        Me.Vp1pb.valrevexDpName = "Vport1PaddleBoard"
        Me.Vp1pb.valrevexGrpIndex = 1
        '
        'Vp4unit
        '
        Me.Vp4unit.BackColor = System.Drawing.SystemColors.Control
        Me.Vp4unit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp4unit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp4unit.ForeColor = System.Drawing.Color.Black
        Me.Vp4unit.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp4unit.Location = New System.Drawing.Point(351, 91)
        Me.Vp4unit.Name = "Vp4unit"
        Me.Vp4unit.Size = New System.Drawing.Size(90, 21)
        Me.Vp4unit.TabIndex = 87
        Me.Vp4unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp4unit.valrevexDisableBackColor = False
        Me.Vp4unit.valrevexDisableText = False
        Me.Vp4unit.valrevexDpArrayIndex = 3
        Me.Vp4unit.valrevexDpName = "VpUnitId"
        Me.Vp4unit.valrevexGrpIndex = 1
        '
        'VpUsageOut4
        '
        Me.VpUsageOut4.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageOut4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageOut4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageOut4.ForeColor = System.Drawing.Color.Black
        Me.VpUsageOut4.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageOut4.Location = New System.Drawing.Point(310, 91)
        Me.VpUsageOut4.Name = "VpUsageOut4"
        Me.VpUsageOut4.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageOut4.TabIndex = 86
        Me.VpUsageOut4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageOut4.valrevexDisableBackColor = False
        Me.VpUsageOut4.valrevexDisableText = False
        Me.VpUsageOut4.valrevexDpArrayIndex = 3
        Me.VpUsageOut4.valrevexDpName = "VpUsageOut"
        Me.VpUsageOut4.valrevexGrpIndex = 1
        '
        'VpUsageIn4
        '
        Me.VpUsageIn4.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageIn4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageIn4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageIn4.ForeColor = System.Drawing.Color.Black
        Me.VpUsageIn4.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageIn4.Location = New System.Drawing.Point(272, 91)
        Me.VpUsageIn4.Name = "VpUsageIn4"
        Me.VpUsageIn4.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageIn4.TabIndex = 85
        Me.VpUsageIn4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageIn4.valrevexDisableBackColor = False
        Me.VpUsageIn4.valrevexDisableText = False
        Me.VpUsageIn4.valrevexDpArrayIndex = 3
        Me.VpUsageIn4.valrevexDpName = "VpUsageIn"
        Me.VpUsageIn4.valrevexGrpIndex = 1
        '
        'Vp4ber
        '
        Me.Vp4ber.BackColor = System.Drawing.SystemColors.Control
        Me.Vp4ber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp4ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp4ber.ForeColor = System.Drawing.Color.Black
        Me.Vp4ber.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp4ber.Location = New System.Drawing.Point(168, 91)
        Me.Vp4ber.Name = "Vp4ber"
        Me.Vp4ber.Size = New System.Drawing.Size(58, 21)
        Me.Vp4ber.TabIndex = 83
        Me.Vp4ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp4ber.valrevexDisableBackColor = False
        Me.Vp4ber.valrevexDisableText = False
        Me.Vp4ber.valrevexDpArrayIndex = 3
        Me.Vp4ber.valrevexDpName = "VpBer"
        Me.Vp4ber.valrevexGrpIndex = 1
        '
        'Vp4cnt
        '
        Me.Vp4cnt.BackColor = System.Drawing.SystemColors.Control
        Me.Vp4cnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp4cnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp4cnt.ForeColor = System.Drawing.Color.Black
        Me.Vp4cnt.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp4cnt.Location = New System.Drawing.Point(228, 91)
        Me.Vp4cnt.Name = "Vp4cnt"
        Me.Vp4cnt.Size = New System.Drawing.Size(42, 21)
        Me.Vp4cnt.TabIndex = 84
        Me.Vp4cnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp4cnt.valrevexDisableBackColor = False
        Me.Vp4cnt.valrevexDisableText = False
        Me.Vp4cnt.valrevexDpArrayIndex = 3
        Me.Vp4cnt.valrevexDpName = "VpBerCount"
        Me.Vp4cnt.valrevexGrpIndex = 1
        '
        'Vp4stat
        '
        Me.Vp4stat.BackColor = System.Drawing.SystemColors.Control
        Me.Vp4stat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp4stat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp4stat.ForeColor = System.Drawing.Color.Black
        Me.Vp4stat.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp4stat.Location = New System.Drawing.Point(100, 91)
        Me.Vp4stat.Name = "Vp4stat"
        Me.Vp4stat.Size = New System.Drawing.Size(66, 21)
        Me.Vp4stat.TabIndex = 82
        Me.Vp4stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp4stat.valrevexDisableBackColor = False
        Me.Vp4stat.valrevexDisableText = False
        Me.Vp4stat.valrevexDpArrayIndex = 3
        Me.Vp4stat.valrevexDpName = "VpStatus"
        Me.Vp4stat.valrevexGrpIndex = 1
        '
        'Vp4vna
        '
        Me.Vp4vna.BackColor = System.Drawing.SystemColors.Control
        Me.Vp4vna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp4vna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp4vna.ForeColor = System.Drawing.Color.Black
        Me.Vp4vna.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp4vna.Location = New System.Drawing.Point(58, 91)
        Me.Vp4vna.Name = "Vp4vna"
        Me.Vp4vna.Size = New System.Drawing.Size(40, 21)
        Me.Vp4vna.TabIndex = 81
        Me.Vp4vna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp4vna.valrevexDisableBackColor = False
        Me.Vp4vna.valrevexDisableText = False
        Me.Vp4vna.valrevexDpArrayIndex = 3
        Me.Vp4vna.valrevexDpName = "VpVna"
        Me.Vp4vna.valrevexGrpIndex = 1
        '
        'Vp3unit
        '
        Me.Vp3unit.BackColor = System.Drawing.SystemColors.Control
        Me.Vp3unit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp3unit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp3unit.ForeColor = System.Drawing.Color.Black
        Me.Vp3unit.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp3unit.Location = New System.Drawing.Point(351, 69)
        Me.Vp3unit.Name = "Vp3unit"
        Me.Vp3unit.Size = New System.Drawing.Size(90, 21)
        Me.Vp3unit.TabIndex = 78
        Me.Vp3unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp3unit.valrevexDisableBackColor = False
        Me.Vp3unit.valrevexDisableText = False
        Me.Vp3unit.valrevexDpArrayIndex = 2
        Me.Vp3unit.valrevexDpName = "VpUnitId"
        Me.Vp3unit.valrevexGrpIndex = 1
        '
        'VpUsageOut3
        '
        Me.VpUsageOut3.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageOut3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageOut3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageOut3.ForeColor = System.Drawing.Color.Black
        Me.VpUsageOut3.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageOut3.Location = New System.Drawing.Point(310, 69)
        Me.VpUsageOut3.Name = "VpUsageOut3"
        Me.VpUsageOut3.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageOut3.TabIndex = 77
        Me.VpUsageOut3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageOut3.valrevexDisableBackColor = False
        Me.VpUsageOut3.valrevexDisableText = False
        Me.VpUsageOut3.valrevexDpArrayIndex = 2
        Me.VpUsageOut3.valrevexDpName = "VpUsageOut"
        Me.VpUsageOut3.valrevexGrpIndex = 1
        '
        'VpUsageIn3
        '
        Me.VpUsageIn3.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageIn3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageIn3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageIn3.ForeColor = System.Drawing.Color.Black
        Me.VpUsageIn3.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageIn3.Location = New System.Drawing.Point(272, 69)
        Me.VpUsageIn3.Name = "VpUsageIn3"
        Me.VpUsageIn3.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageIn3.TabIndex = 76
        Me.VpUsageIn3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageIn3.valrevexDisableBackColor = False
        Me.VpUsageIn3.valrevexDisableText = False
        Me.VpUsageIn3.valrevexDpArrayIndex = 2
        Me.VpUsageIn3.valrevexDpName = "VpUsageIn"
        Me.VpUsageIn3.valrevexGrpIndex = 1
        '
        'Vp3ber
        '
        Me.Vp3ber.BackColor = System.Drawing.SystemColors.Control
        Me.Vp3ber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp3ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp3ber.ForeColor = System.Drawing.Color.Black
        Me.Vp3ber.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp3ber.Location = New System.Drawing.Point(168, 69)
        Me.Vp3ber.Name = "Vp3ber"
        Me.Vp3ber.Size = New System.Drawing.Size(58, 21)
        Me.Vp3ber.TabIndex = 74
        Me.Vp3ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp3ber.valrevexDisableBackColor = False
        Me.Vp3ber.valrevexDisableText = False
        Me.Vp3ber.valrevexDpArrayIndex = 2
        Me.Vp3ber.valrevexDpName = "VpBer"
        Me.Vp3ber.valrevexGrpIndex = 1
        '
        'Vp3cnt
        '
        Me.Vp3cnt.BackColor = System.Drawing.SystemColors.Control
        Me.Vp3cnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp3cnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp3cnt.ForeColor = System.Drawing.Color.Black
        Me.Vp3cnt.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp3cnt.Location = New System.Drawing.Point(228, 69)
        Me.Vp3cnt.Name = "Vp3cnt"
        Me.Vp3cnt.Size = New System.Drawing.Size(42, 21)
        Me.Vp3cnt.TabIndex = 75
        Me.Vp3cnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp3cnt.valrevexDisableBackColor = False
        Me.Vp3cnt.valrevexDisableText = False
        Me.Vp3cnt.valrevexDpArrayIndex = 2
        Me.Vp3cnt.valrevexDpName = "VpBerCount"
        Me.Vp3cnt.valrevexGrpIndex = 1
        '
        'Vp3stat
        '
        Me.Vp3stat.BackColor = System.Drawing.SystemColors.Control
        Me.Vp3stat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp3stat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp3stat.ForeColor = System.Drawing.Color.Black
        Me.Vp3stat.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp3stat.Location = New System.Drawing.Point(100, 69)
        Me.Vp3stat.Name = "Vp3stat"
        Me.Vp3stat.Size = New System.Drawing.Size(66, 21)
        Me.Vp3stat.TabIndex = 73
        Me.Vp3stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp3stat.valrevexDisableBackColor = False
        Me.Vp3stat.valrevexDisableText = False
        Me.Vp3stat.valrevexDpArrayIndex = 2
        Me.Vp3stat.valrevexDpName = "VpStatus"
        Me.Vp3stat.valrevexGrpIndex = 1
        '
        'Vp3vna
        '
        Me.Vp3vna.BackColor = System.Drawing.SystemColors.Control
        Me.Vp3vna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp3vna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp3vna.ForeColor = System.Drawing.Color.Black
        Me.Vp3vna.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp3vna.Location = New System.Drawing.Point(58, 69)
        Me.Vp3vna.Name = "Vp3vna"
        Me.Vp3vna.Size = New System.Drawing.Size(40, 21)
        Me.Vp3vna.TabIndex = 72
        Me.Vp3vna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp3vna.valrevexDisableBackColor = False
        Me.Vp3vna.valrevexDisableText = False
        Me.Vp3vna.valrevexDpArrayIndex = 2
        Me.Vp3vna.valrevexDpName = "VpVna"
        Me.Vp3vna.valrevexGrpIndex = 1
        '
        'Vp2unit
        '
        Me.Vp2unit.BackColor = System.Drawing.SystemColors.Control
        Me.Vp2unit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp2unit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp2unit.ForeColor = System.Drawing.Color.Black
        Me.Vp2unit.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp2unit.Location = New System.Drawing.Point(351, 47)
        Me.Vp2unit.Name = "Vp2unit"
        Me.Vp2unit.Size = New System.Drawing.Size(90, 21)
        Me.Vp2unit.TabIndex = 69
        Me.Vp2unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp2unit.valrevexDisableBackColor = False
        Me.Vp2unit.valrevexDisableText = False
        Me.Vp2unit.valrevexDpArrayIndex = 1
        Me.Vp2unit.valrevexDpName = "VpUnitId"
        Me.Vp2unit.valrevexGrpIndex = 1
        '
        'VpUsageOut2
        '
        Me.VpUsageOut2.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageOut2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageOut2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageOut2.ForeColor = System.Drawing.Color.Black
        Me.VpUsageOut2.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageOut2.Location = New System.Drawing.Point(310, 47)
        Me.VpUsageOut2.Name = "VpUsageOut2"
        Me.VpUsageOut2.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageOut2.TabIndex = 68
        Me.VpUsageOut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageOut2.valrevexDisableBackColor = False
        Me.VpUsageOut2.valrevexDisableText = False
        Me.VpUsageOut2.valrevexDpArrayIndex = 1
        Me.VpUsageOut2.valrevexDpName = "VpUsageOut"
        Me.VpUsageOut2.valrevexGrpIndex = 1
        '
        'VpUsageIn2
        '
        Me.VpUsageIn2.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageIn2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageIn2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageIn2.ForeColor = System.Drawing.Color.Black
        Me.VpUsageIn2.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageIn2.Location = New System.Drawing.Point(272, 47)
        Me.VpUsageIn2.Name = "VpUsageIn2"
        Me.VpUsageIn2.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageIn2.TabIndex = 67
        Me.VpUsageIn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageIn2.valrevexDisableBackColor = False
        Me.VpUsageIn2.valrevexDisableText = False
        Me.VpUsageIn2.valrevexDpArrayIndex = 1
        Me.VpUsageIn2.valrevexDpName = "VpUsageIn"
        Me.VpUsageIn2.valrevexGrpIndex = 1
        '
        'Vp2ber
        '
        Me.Vp2ber.BackColor = System.Drawing.SystemColors.Control
        Me.Vp2ber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp2ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp2ber.ForeColor = System.Drawing.Color.Black
        Me.Vp2ber.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp2ber.Location = New System.Drawing.Point(168, 47)
        Me.Vp2ber.Name = "Vp2ber"
        Me.Vp2ber.Size = New System.Drawing.Size(58, 21)
        Me.Vp2ber.TabIndex = 65
        Me.Vp2ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp2ber.valrevexDisableBackColor = False
        Me.Vp2ber.valrevexDisableText = False
        Me.Vp2ber.valrevexDpArrayIndex = 1
        Me.Vp2ber.valrevexDpName = "VpBer"
        Me.Vp2ber.valrevexGrpIndex = 1
        '
        'Vp2cnt
        '
        Me.Vp2cnt.BackColor = System.Drawing.SystemColors.Control
        Me.Vp2cnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp2cnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp2cnt.ForeColor = System.Drawing.Color.Black
        Me.Vp2cnt.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp2cnt.Location = New System.Drawing.Point(228, 47)
        Me.Vp2cnt.Name = "Vp2cnt"
        Me.Vp2cnt.Size = New System.Drawing.Size(42, 21)
        Me.Vp2cnt.TabIndex = 66
        Me.Vp2cnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp2cnt.valrevexDisableBackColor = False
        Me.Vp2cnt.valrevexDisableText = False
        Me.Vp2cnt.valrevexDpArrayIndex = 1
        Me.Vp2cnt.valrevexDpName = "VpBerCount"
        Me.Vp2cnt.valrevexGrpIndex = 1
        '
        'Vp2stat
        '
        Me.Vp2stat.BackColor = System.Drawing.SystemColors.Control
        Me.Vp2stat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp2stat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp2stat.ForeColor = System.Drawing.Color.Black
        Me.Vp2stat.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp2stat.Location = New System.Drawing.Point(100, 47)
        Me.Vp2stat.Name = "Vp2stat"
        Me.Vp2stat.Size = New System.Drawing.Size(66, 21)
        Me.Vp2stat.TabIndex = 64
        Me.Vp2stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp2stat.valrevexDisableBackColor = False
        Me.Vp2stat.valrevexDisableText = False
        Me.Vp2stat.valrevexDpArrayIndex = 1
        Me.Vp2stat.valrevexDpName = "VpStatus"
        Me.Vp2stat.valrevexGrpIndex = 1
        '
        'Vp2vna
        '
        Me.Vp2vna.BackColor = System.Drawing.SystemColors.Control
        Me.Vp2vna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp2vna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp2vna.ForeColor = System.Drawing.Color.Black
        Me.Vp2vna.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp2vna.Location = New System.Drawing.Point(58, 47)
        Me.Vp2vna.Name = "Vp2vna"
        Me.Vp2vna.Size = New System.Drawing.Size(40, 21)
        Me.Vp2vna.TabIndex = 63
        Me.Vp2vna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp2vna.valrevexDisableBackColor = False
        Me.Vp2vna.valrevexDisableText = False
        Me.Vp2vna.valrevexDpArrayIndex = 1
        Me.Vp2vna.valrevexDpName = "VpVna"
        Me.Vp2vna.valrevexGrpIndex = 1
        '
        'Vp1unit
        '
        Me.Vp1unit.BackColor = System.Drawing.SystemColors.Control
        Me.Vp1unit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp1unit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp1unit.ForeColor = System.Drawing.Color.Black
        Me.Vp1unit.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp1unit.Location = New System.Drawing.Point(351, 25)
        Me.Vp1unit.Name = "Vp1unit"
        Me.Vp1unit.Size = New System.Drawing.Size(90, 21)
        Me.Vp1unit.TabIndex = 60
        Me.Vp1unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp1unit.valrevexDisableBackColor = False
        Me.Vp1unit.valrevexDisableText = False
        Me.Vp1unit.valrevexDpName = "VpUnitId"
        Me.Vp1unit.valrevexGrpIndex = 1
        '
        'VpUsageOut1
        '
        Me.VpUsageOut1.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageOut1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageOut1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageOut1.ForeColor = System.Drawing.Color.Black
        Me.VpUsageOut1.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageOut1.Location = New System.Drawing.Point(310, 25)
        Me.VpUsageOut1.Name = "VpUsageOut1"
        Me.VpUsageOut1.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageOut1.TabIndex = 59
        Me.VpUsageOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageOut1.valrevexDisableBackColor = False
        Me.VpUsageOut1.valrevexDisableText = False
        Me.VpUsageOut1.valrevexDpName = "VpUsageOut"
        Me.VpUsageOut1.valrevexGrpIndex = 1
        '
        'Vp1ber
        '
        Me.Vp1ber.BackColor = System.Drawing.SystemColors.Control
        Me.Vp1ber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp1ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp1ber.ForeColor = System.Drawing.Color.Black
        Me.Vp1ber.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp1ber.Location = New System.Drawing.Point(168, 25)
        Me.Vp1ber.Name = "Vp1ber"
        Me.Vp1ber.Size = New System.Drawing.Size(58, 21)
        Me.Vp1ber.TabIndex = 56
        Me.Vp1ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp1ber.valrevexDisableBackColor = False
        Me.Vp1ber.valrevexDisableText = False
        Me.Vp1ber.valrevexDpName = "VpBer"
        Me.Vp1ber.valrevexGrpIndex = 1
        '
        'Vp1cnt
        '
        Me.Vp1cnt.BackColor = System.Drawing.SystemColors.Control
        Me.Vp1cnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp1cnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp1cnt.ForeColor = System.Drawing.Color.Black
        Me.Vp1cnt.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp1cnt.Location = New System.Drawing.Point(228, 25)
        Me.Vp1cnt.Name = "Vp1cnt"
        Me.Vp1cnt.Size = New System.Drawing.Size(42, 21)
        Me.Vp1cnt.TabIndex = 57
        Me.Vp1cnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp1cnt.valrevexDisableBackColor = False
        Me.Vp1cnt.valrevexDisableText = False
        Me.Vp1cnt.valrevexDpName = "VpBerCount"
        Me.Vp1cnt.valrevexGrpIndex = 1
        '
        'Vp1stat
        '
        Me.Vp1stat.BackColor = System.Drawing.SystemColors.Control
        Me.Vp1stat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp1stat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp1stat.ForeColor = System.Drawing.Color.Black
        Me.Vp1stat.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp1stat.Location = New System.Drawing.Point(100, 25)
        Me.Vp1stat.Name = "Vp1stat"
        Me.Vp1stat.Size = New System.Drawing.Size(66, 21)
        Me.Vp1stat.TabIndex = 55
        Me.Vp1stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp1stat.valrevexDisableBackColor = False
        Me.Vp1stat.valrevexDisableText = False
        Me.Vp1stat.valrevexDpName = "VpStatus"
        Me.Vp1stat.valrevexGrpIndex = 1
        '
        'Vp1vna
        '
        Me.Vp1vna.BackColor = System.Drawing.SystemColors.Control
        Me.Vp1vna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vp1vna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vp1vna.ForeColor = System.Drawing.Color.Black
        Me.Vp1vna.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Vp1vna.Location = New System.Drawing.Point(58, 25)
        Me.Vp1vna.Name = "Vp1vna"
        Me.Vp1vna.Size = New System.Drawing.Size(40, 21)
        Me.Vp1vna.TabIndex = 54
        Me.Vp1vna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vp1vna.valrevexDisableBackColor = False
        Me.Vp1vna.valrevexDisableText = False
        Me.Vp1vna.valrevexDpName = "VpVna"
        Me.Vp1vna.valrevexGrpIndex = 1
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(351, 13)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 10)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = "Unit"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(310, 13)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 10)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "Out"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(272, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 10)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "In"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(228, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 10)
        Me.Label28.TabIndex = 48
        Me.Label28.Text = "CV"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(168, 13)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 10)
        Me.Label29.TabIndex = 47
        Me.Label29.Text = "BER"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(100, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 10)
        Me.Label30.TabIndex = 46
        Me.Label30.Text = "Status"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(57, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(42, 10)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "VNA"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VpUsageIn1
        '
        Me.VpUsageIn1.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageIn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageIn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageIn1.ForeColor = System.Drawing.Color.Black
        Me.VpUsageIn1.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageIn1.Location = New System.Drawing.Point(272, 25)
        Me.VpUsageIn1.Name = "VpUsageIn1"
        Me.VpUsageIn1.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageIn1.TabIndex = 58
        Me.VpUsageIn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageIn1.valrevexDisableBackColor = False
        Me.VpUsageIn1.valrevexDisableText = False
        Me.VpUsageIn1.valrevexDpName = "VpUsageIn"
        Me.VpUsageIn1.valrevexGrpIndex = 1
        '
        'VpUsageOutMbs4
        '
        Me.VpUsageOutMbs4.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageOutMbs4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageOutMbs4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageOutMbs4.ForeColor = System.Drawing.Color.Black
        Me.VpUsageOutMbs4.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageOutMbs4.Location = New System.Drawing.Point(310, 91)
        Me.VpUsageOutMbs4.Name = "VpUsageOutMbs4"
        Me.VpUsageOutMbs4.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageOutMbs4.TabIndex = 602
        Me.VpUsageOutMbs4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageOutMbs4.valrevexDisableBackColor = False
        Me.VpUsageOutMbs4.valrevexDisableText = False
        Me.VpUsageOutMbs4.valrevexDpArrayIndex = 3
        Me.VpUsageOutMbs4.valrevexDpName = "VpUsageOutMbs"
        Me.VpUsageOutMbs4.valrevexGrpIndex = 1
        '
        'VpUsageOutMbs3
        '
        Me.VpUsageOutMbs3.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageOutMbs3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageOutMbs3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageOutMbs3.ForeColor = System.Drawing.Color.Black
        Me.VpUsageOutMbs3.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageOutMbs3.Location = New System.Drawing.Point(310, 69)
        Me.VpUsageOutMbs3.Name = "VpUsageOutMbs3"
        Me.VpUsageOutMbs3.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageOutMbs3.TabIndex = 601
        Me.VpUsageOutMbs3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageOutMbs3.valrevexDisableBackColor = False
        Me.VpUsageOutMbs3.valrevexDisableText = False
        Me.VpUsageOutMbs3.valrevexDpArrayIndex = 2
        Me.VpUsageOutMbs3.valrevexDpName = "VpUsageOutMbs"
        Me.VpUsageOutMbs3.valrevexGrpIndex = 1
        '
        'VpUsageOutMbs2
        '
        Me.VpUsageOutMbs2.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageOutMbs2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageOutMbs2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageOutMbs2.ForeColor = System.Drawing.Color.Black
        Me.VpUsageOutMbs2.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageOutMbs2.Location = New System.Drawing.Point(310, 47)
        Me.VpUsageOutMbs2.Name = "VpUsageOutMbs2"
        Me.VpUsageOutMbs2.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageOutMbs2.TabIndex = 600
        Me.VpUsageOutMbs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageOutMbs2.valrevexDisableBackColor = False
        Me.VpUsageOutMbs2.valrevexDisableText = False
        Me.VpUsageOutMbs2.valrevexDpArrayIndex = 1
        Me.VpUsageOutMbs2.valrevexDpName = "VpUsageOutMbs"
        Me.VpUsageOutMbs2.valrevexGrpIndex = 1
        '
        'VpUsageOutMbs1
        '
        Me.VpUsageOutMbs1.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageOutMbs1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageOutMbs1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageOutMbs1.ForeColor = System.Drawing.Color.Black
        Me.VpUsageOutMbs1.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageOutMbs1.Location = New System.Drawing.Point(310, 25)
        Me.VpUsageOutMbs1.Name = "VpUsageOutMbs1"
        Me.VpUsageOutMbs1.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageOutMbs1.TabIndex = 599
        Me.VpUsageOutMbs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageOutMbs1.valrevexDisableBackColor = False
        Me.VpUsageOutMbs1.valrevexDisableText = False
        Me.VpUsageOutMbs1.valrevexDpName = "VpUsageOutMbs"
        Me.VpUsageOutMbs1.valrevexGrpIndex = 1
        '
        'VpUsageInMbs4
        '
        Me.VpUsageInMbs4.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageInMbs4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageInMbs4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageInMbs4.ForeColor = System.Drawing.Color.Black
        Me.VpUsageInMbs4.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageInMbs4.Location = New System.Drawing.Point(272, 91)
        Me.VpUsageInMbs4.Name = "VpUsageInMbs4"
        Me.VpUsageInMbs4.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageInMbs4.TabIndex = 598
        Me.VpUsageInMbs4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageInMbs4.valrevexDisableBackColor = False
        Me.VpUsageInMbs4.valrevexDisableText = False
        Me.VpUsageInMbs4.valrevexDpArrayIndex = 3
        Me.VpUsageInMbs4.valrevexDpName = "VpUsageInMbs"
        Me.VpUsageInMbs4.valrevexGrpIndex = 1
        '
        'VpUsageInMbs3
        '
        Me.VpUsageInMbs3.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageInMbs3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageInMbs3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageInMbs3.ForeColor = System.Drawing.Color.Black
        Me.VpUsageInMbs3.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageInMbs3.Location = New System.Drawing.Point(272, 69)
        Me.VpUsageInMbs3.Name = "VpUsageInMbs3"
        Me.VpUsageInMbs3.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageInMbs3.TabIndex = 597
        Me.VpUsageInMbs3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageInMbs3.valrevexDisableBackColor = False
        Me.VpUsageInMbs3.valrevexDisableText = False
        Me.VpUsageInMbs3.valrevexDpArrayIndex = 2
        Me.VpUsageInMbs3.valrevexDpName = "VpUsageInMbs"
        Me.VpUsageInMbs3.valrevexGrpIndex = 1
        '
        'VpUsageInMbs2
        '
        Me.VpUsageInMbs2.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageInMbs2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageInMbs2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageInMbs2.ForeColor = System.Drawing.Color.Black
        Me.VpUsageInMbs2.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageInMbs2.Location = New System.Drawing.Point(272, 47)
        Me.VpUsageInMbs2.Name = "VpUsageInMbs2"
        Me.VpUsageInMbs2.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageInMbs2.TabIndex = 596
        Me.VpUsageInMbs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageInMbs2.valrevexDisableBackColor = False
        Me.VpUsageInMbs2.valrevexDisableText = False
        Me.VpUsageInMbs2.valrevexDpArrayIndex = 1
        Me.VpUsageInMbs2.valrevexDpName = "VpUsageInMbs"
        Me.VpUsageInMbs2.valrevexGrpIndex = 1
        '
        'VpUsageInMbs1
        '
        Me.VpUsageInMbs1.BackColor = System.Drawing.SystemColors.Control
        Me.VpUsageInMbs1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VpUsageInMbs1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VpUsageInMbs1.ForeColor = System.Drawing.Color.Black
        Me.VpUsageInMbs1.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.VpUsageInMbs1.Location = New System.Drawing.Point(272, 25)
        Me.VpUsageInMbs1.Name = "VpUsageInMbs1"
        Me.VpUsageInMbs1.Size = New System.Drawing.Size(38, 21)
        Me.VpUsageInMbs1.TabIndex = 595
        Me.VpUsageInMbs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VpUsageInMbs1.valrevexDisableBackColor = False
        Me.VpUsageInMbs1.valrevexDisableText = False
        Me.VpUsageInMbs1.valrevexDpName = "VpUsageInMbs"
        Me.VpUsageInMbs1.valrevexGrpIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RingHealth)
        Me.GroupBox3.Controls.Add(Me.lblRingHealth)
        Me.GroupBox3.Controls.Add(Me.TotalVideoIO)
        Me.GroupBox3.Controls.Add(Me.TotalVMapper)
        Me.GroupBox3.Controls.Add(Me.lblTotalVMapper)
        Me.GroupBox3.Controls.Add(Me.lblTotalVideoIO)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(253, 232)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(297, 89)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Video Network Monitor"
        '
        'RingHealth
        '
        Me.RingHealth.BackColor = System.Drawing.SystemColors.Control
        Me.RingHealth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RingHealth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingHealth.ForeColor = System.Drawing.Color.Black
        Me.RingHealth.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.RingHealth.Location = New System.Drawing.Point(154, 61)
        Me.RingHealth.Name = "RingHealth"
        Me.RingHealth.Size = New System.Drawing.Size(137, 21)
        Me.RingHealth.TabIndex = 95
        Me.RingHealth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RingHealth.valrevexDisableBackColor = False
        Me.RingHealth.valrevexDisableText = False
        Me.RingHealth.valrevexDpName = "RingHealth"
        Me.RingHealth.valrevexGrpIndex = 1
        '
        'lblRingHealth
        '
        Me.lblRingHealth.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRingHealth.Location = New System.Drawing.Point(8, 61)
        Me.lblRingHealth.Name = "lblRingHealth"
        Me.lblRingHealth.Size = New System.Drawing.Size(160, 21)
        Me.lblRingHealth.TabIndex = 94
        Me.lblRingHealth.Text = "Ring Health"
        Me.lblRingHealth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRingHealth.valrevexDpName = "RingHealth"
        Me.lblRingHealth.valrevexGrpIndex = 1
        '
        'TotalVideoIO
        '
        Me.TotalVideoIO.BackColor = System.Drawing.SystemColors.Control
        Me.TotalVideoIO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalVideoIO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalVideoIO.ForeColor = System.Drawing.Color.Black
        Me.TotalVideoIO.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.TotalVideoIO.Location = New System.Drawing.Point(154, 39)
        Me.TotalVideoIO.Name = "TotalVideoIO"
        Me.TotalVideoIO.Size = New System.Drawing.Size(137, 21)
        Me.TotalVideoIO.TabIndex = 93
        Me.TotalVideoIO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalVideoIO.valrevexDisableBackColor = False
        Me.TotalVideoIO.valrevexDisableText = False
        Me.TotalVideoIO.valrevexDpName = "TotalVideoIO"
        Me.TotalVideoIO.valrevexGrpIndex = 1
        '
        'TotalVMapper
        '
        Me.TotalVMapper.BackColor = System.Drawing.SystemColors.Control
        Me.TotalVMapper.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalVMapper.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalVMapper.ForeColor = System.Drawing.Color.Black
        Me.TotalVMapper.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.TotalVMapper.Location = New System.Drawing.Point(154, 17)
        Me.TotalVMapper.Name = "TotalVMapper"
        Me.TotalVMapper.Size = New System.Drawing.Size(137, 21)
        Me.TotalVMapper.TabIndex = 91
        Me.TotalVMapper.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalVMapper.valrevexDisableBackColor = False
        Me.TotalVMapper.valrevexDisableText = False
        Me.TotalVMapper.valrevexDpName = "TotalVMapper"
        Me.TotalVMapper.valrevexGrpIndex = 1
        '
        'lblTotalVMapper
        '
        Me.lblTotalVMapper.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalVMapper.Location = New System.Drawing.Point(8, 17)
        Me.lblTotalVMapper.Name = "lblTotalVMapper"
        Me.lblTotalVMapper.Size = New System.Drawing.Size(160, 21)
        Me.lblTotalVMapper.TabIndex = 90
        Me.lblTotalVMapper.Text = "Total VMapper Units"
        Me.lblTotalVMapper.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTotalVMapper.valrevexDpName = "TotalVMapper"
        Me.lblTotalVMapper.valrevexGrpIndex = 1
        '
        'lblTotalVideoIO
        '
        Me.lblTotalVideoIO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalVideoIO.Location = New System.Drawing.Point(8, 39)
        Me.lblTotalVideoIO.Name = "lblTotalVideoIO"
        Me.lblTotalVideoIO.Size = New System.Drawing.Size(160, 21)
        Me.lblTotalVideoIO.TabIndex = 92
        Me.lblTotalVideoIO.Text = "Total Video I/O Units"
        Me.lblTotalVideoIO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTotalVideoIO.valrevexDpName = "TotalVideoIO"
        Me.lblTotalVideoIO.valrevexGrpIndex = 1
        '
        'Remote2
        '
        Me.Remote2.BackColor = System.Drawing.SystemColors.Control
        Me.Remote2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Remote2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remote2.ForeColor = System.Drawing.Color.Black
        Me.Remote2.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Remote2.Location = New System.Drawing.Point(154, 60)
        Me.Remote2.Name = "Remote2"
        Me.Remote2.Size = New System.Drawing.Size(138, 21)
        Me.Remote2.TabIndex = 113
        Me.Remote2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Remote2.valrevexDisableBackColor = False
        Me.Remote2.valrevexDisableText = False
        Me.Remote2.valrevexDpName = "RemoteVideo2"
        Me.Remote2.valrevexGrpIndex = 1
        '
        'Remote1
        '
        Me.Remote1.BackColor = System.Drawing.SystemColors.Control
        Me.Remote1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Remote1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remote1.ForeColor = System.Drawing.Color.Black
        Me.Remote1.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Remote1.Location = New System.Drawing.Point(154, 38)
        Me.Remote1.Name = "Remote1"
        Me.Remote1.Size = New System.Drawing.Size(138, 21)
        Me.Remote1.TabIndex = 111
        Me.Remote1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Remote1.valrevexDisableBackColor = False
        Me.Remote1.valrevexDisableText = False
        Me.Remote1.valrevexDpName = "RemoteVideo1"
        Me.Remote1.valrevexGrpIndex = 1
        '
        'lblRemote2
        '
        Me.lblRemote2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemote2.Location = New System.Drawing.Point(8, 60)
        Me.lblRemote2.Name = "lblRemote2"
        Me.lblRemote2.Size = New System.Drawing.Size(152, 21)
        Me.lblRemote2.TabIndex = 112
        Me.lblRemote2.Text = "Vport-F Type (slot J3)"
        Me.lblRemote2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRemote2.valrevexDpName = "RemoteVideo2"
        Me.lblRemote2.valrevexGrpIndex = 1
        '
        'lblRemote1
        '
        Me.lblRemote1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemote1.Location = New System.Drawing.Point(8, 38)
        Me.lblRemote1.Name = "lblRemote1"
        Me.lblRemote1.Size = New System.Drawing.Size(152, 21)
        Me.lblRemote1.TabIndex = 110
        Me.lblRemote1.Text = "Vport-F Type (slot J2)"
        Me.lblRemote1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRemote1.valrevexDpName = "RemoteVideo1"
        Me.lblRemote1.valrevexGrpIndex = 1
        '
        'grbAddress
        '
        Me.grbAddress.Controls.Add(Me.UnitStatus)
        Me.grbAddress.Controls.Add(Me.UnitTemperature)
        Me.grbAddress.Controls.Add(Me.ValrevexLabel3)
        Me.grbAddress.Controls.Add(Me.Remote1)
        Me.grbAddress.Controls.Add(Me.Remote2)
        Me.grbAddress.Controls.Add(Me.lblUnitStatus)
        Me.grbAddress.Controls.Add(Me.lblUnitTemperature)
        Me.grbAddress.Controls.Add(Me.ValrevexHeader3)
        Me.grbAddress.Controls.Add(Me.lblRemote2)
        Me.grbAddress.Controls.Add(Me.lblRemote1)
        Me.grbAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbAddress.Location = New System.Drawing.Point(253, 326)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(297, 131)
        Me.grbAddress.TabIndex = 6
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(154, 16)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(138, 21)
        Me.UnitStatus.TabIndex = 109
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(154, 104)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(138, 21)
        Me.UnitTemperature.TabIndex = 117
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'ValrevexLabel3
        '
        Me.ValrevexLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel3.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel3.Location = New System.Drawing.Point(154, 82)
        Me.ValrevexLabel3.Name = "ValrevexLabel3"
        Me.ValrevexLabel3.Size = New System.Drawing.Size(138, 21)
        Me.ValrevexLabel3.TabIndex = 115
        Me.ValrevexLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel3.valrevexDisableBackColor = False
        Me.ValrevexLabel3.valrevexDisableText = False
        Me.ValrevexLabel3.valrevexDpName = "PllVoltage"
        Me.ValrevexLabel3.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 16)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(152, 21)
        Me.lblUnitStatus.TabIndex = 108
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 104)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(152, 21)
        Me.lblUnitTemperature.TabIndex = 116
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'ValrevexHeader3
        '
        Me.ValrevexHeader3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader3.Location = New System.Drawing.Point(8, 82)
        Me.ValrevexHeader3.Name = "ValrevexHeader3"
        Me.ValrevexHeader3.Size = New System.Drawing.Size(152, 21)
        Me.ValrevexHeader3.TabIndex = 114
        Me.ValrevexHeader3.Text = "PLL Voltage"
        Me.ValrevexHeader3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader3.valrevexDpName = "PllVoltage"
        Me.ValrevexHeader3.valrevexGrpIndex = 1
        '
        'grbSetup
        '
        Me.grbSetup.Controls.Add(Me.SyncMode)
        Me.grbSetup.Controls.Add(Me.lblSyncMode)
        Me.grbSetup.Controls.Add(Me.VNA)
        Me.grbSetup.Controls.Add(Me.ValrevexComboBox1)
        Me.grbSetup.Controls.Add(Me.ValrevexHeader4)
        Me.grbSetup.Controls.Add(Me.ValrevexComboBox7)
        Me.grbSetup.Controls.Add(Me.FrameMode)
        Me.grbSetup.Controls.Add(Me.lblFrameMode)
        Me.grbSetup.Controls.Add(Me.Vm40Type)
        Me.grbSetup.Controls.Add(Me.lblVm40Type)
        Me.grbSetup.Controls.Add(Me.ValrevexHeader15)
        Me.grbSetup.Controls.Add(Me.lblVNA)
        Me.grbSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSetup.Location = New System.Drawing.Point(0, 301)
        Me.grbSetup.Name = "grbSetup"
        Me.grbSetup.Size = New System.Drawing.Size(248, 156)
        Me.grbSetup.TabIndex = 5
        Me.grbSetup.TabStop = False
        Me.grbSetup.Text = " Setup"
        '
        'SyncMode
        '
        Me.SyncMode.BackColor = System.Drawing.SystemColors.Window
        Me.SyncMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncMode.ForeColor = System.Drawing.Color.Black
        Me.SyncMode.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        Me.SyncMode.ItemHeight = 13
        Me.SyncMode.Location = New System.Drawing.Point(143, 62)
        Me.SyncMode.MaxDropDownItems = 15
        Me.SyncMode.Name = "SyncMode"
        Me.SyncMode.Size = New System.Drawing.Size(100, 21)
        Me.SyncMode.TabIndex = 101
        Me.SyncMode.valrevexDisableText = False
        Me.SyncMode.valrevexDpAdditionalValue = "0"
        Me.SyncMode.valrevexDpMax = 0
        Me.SyncMode.valrevexDpMin = 0
        Me.SyncMode.valrevexDpName = "SyncMode"
        Me.SyncMode.valrevexGrpIndex = 1
        '
        'lblSyncMode
        '
        Me.lblSyncMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncMode.Location = New System.Drawing.Point(8, 61)
        Me.lblSyncMode.Name = "lblSyncMode"
        Me.lblSyncMode.Size = New System.Drawing.Size(137, 21)
        Me.lblSyncMode.TabIndex = 100
        Me.lblSyncMode.Text = "Sync Mode"
        Me.lblSyncMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncMode.valrevexDpName = "SyncMode"
        Me.lblSyncMode.valrevexGrpIndex = 1
        '
        'VNA
        '
        Me.VNA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VNA.Location = New System.Drawing.Point(143, 18)
        Me.VNA.Name = "VNA"
        Me.VNA.Size = New System.Drawing.Size(100, 21)
        Me.VNA.TabIndex = 97
        Me.VNA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VNA.valrevexDpName = "VNA"
        Me.VNA.valrevexGrpIndex = 1
        '
        'ValrevexComboBox1
        '
        Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox1.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox1.ItemHeight = 13
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(143, 106)
        Me.ValrevexComboBox1.MaxDropDownItems = 15
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(100, 21)
        Me.ValrevexComboBox1.TabIndex = 105
        Me.ValrevexComboBox1.valrevexDisableText = False
        Me.ValrevexComboBox1.valrevexDpAdditionalValue = "0"
        Me.ValrevexComboBox1.valrevexDpMax = 0
        Me.ValrevexComboBox1.valrevexDpMin = 0
        Me.ValrevexComboBox1.valrevexDpName = "Cascaded"
        Me.ValrevexComboBox1.valrevexGrpIndex = 1
        '
        'ValrevexHeader4
        '
        Me.ValrevexHeader4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader4.Location = New System.Drawing.Point(8, 105)
        Me.ValrevexHeader4.Name = "ValrevexHeader4"
        Me.ValrevexHeader4.Size = New System.Drawing.Size(137, 21)
        Me.ValrevexHeader4.TabIndex = 104
        Me.ValrevexHeader4.Text = "Cascaded VMapper-40s"
        Me.ValrevexHeader4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader4.valrevexDpName = "Cascaded"
        Me.ValrevexHeader4.valrevexGrpIndex = 1
        '
        'ValrevexComboBox7
        '
        Me.ValrevexComboBox7.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox7.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox7.ItemHeight = 13
        Me.ValrevexComboBox7.Location = New System.Drawing.Point(143, 128)
        Me.ValrevexComboBox7.MaxDropDownItems = 15
        Me.ValrevexComboBox7.Name = "ValrevexComboBox7"
        Me.ValrevexComboBox7.Size = New System.Drawing.Size(100, 21)
        Me.ValrevexComboBox7.TabIndex = 107
        Me.ValrevexComboBox7.valrevexDisableText = False
        Me.ValrevexComboBox7.valrevexDpAdditionalValue = "0"
        Me.ValrevexComboBox7.valrevexDpMax = 0
        Me.ValrevexComboBox7.valrevexDpMin = 0
        Me.ValrevexComboBox7.valrevexDpName = "B3BerThreshold"
        Me.ValrevexComboBox7.valrevexGrpIndex = 1
        '
        'FrameMode
        '
        Me.FrameMode.BackColor = System.Drawing.SystemColors.Window
        Me.FrameMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameMode.ForeColor = System.Drawing.Color.Black
        Me.FrameMode.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        Me.FrameMode.ItemHeight = 13
        Me.FrameMode.Location = New System.Drawing.Point(143, 84)
        Me.FrameMode.MaxDropDownItems = 15
        Me.FrameMode.Name = "FrameMode"
        Me.FrameMode.Size = New System.Drawing.Size(100, 21)
        Me.FrameMode.TabIndex = 103
        Me.FrameMode.valrevexDisableText = False
        Me.FrameMode.valrevexDpAdditionalValue = "0"
        Me.FrameMode.valrevexDpMax = 0
        Me.FrameMode.valrevexDpMin = 0
        Me.FrameMode.valrevexDpName = "FrameMode"
        Me.FrameMode.valrevexGrpIndex = 1
        '
        'lblFrameMode
        '
        Me.lblFrameMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrameMode.Location = New System.Drawing.Point(8, 83)
        Me.lblFrameMode.Name = "lblFrameMode"
        Me.lblFrameMode.Size = New System.Drawing.Size(137, 21)
        Me.lblFrameMode.TabIndex = 102
        Me.lblFrameMode.Text = "Framing"
        Me.lblFrameMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrameMode.valrevexDpName = "FrameMode"
        Me.lblFrameMode.valrevexGrpIndex = 1
        '
        'Vm40Type
        '
        Me.Vm40Type.BackColor = System.Drawing.SystemColors.Window
        Me.Vm40Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vm40Type.ForeColor = System.Drawing.Color.Black
        Me.Vm40Type.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        Me.Vm40Type.ItemHeight = 13
        Me.Vm40Type.Location = New System.Drawing.Point(143, 40)
        Me.Vm40Type.MaxDropDownItems = 15
        Me.Vm40Type.Name = "Vm40Type"
        Me.Vm40Type.Size = New System.Drawing.Size(100, 21)
        Me.Vm40Type.TabIndex = 99
        Me.Vm40Type.valrevexDisableText = False
        Me.Vm40Type.valrevexDpAdditionalValue = "0"
        Me.Vm40Type.valrevexDpMax = 0
        Me.Vm40Type.valrevexDpMin = 0
        Me.Vm40Type.valrevexDpName = "Vm40Type"
        Me.Vm40Type.valrevexGrpIndex = 1
        '
        'lblVm40Type
        '
        Me.lblVm40Type.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVm40Type.Location = New System.Drawing.Point(8, 39)
        Me.lblVm40Type.Name = "lblVm40Type"
        Me.lblVm40Type.Size = New System.Drawing.Size(137, 21)
        Me.lblVm40Type.TabIndex = 98
        Me.lblVm40Type.Text = "Unit Type"
        Me.lblVm40Type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVm40Type.valrevexDpName = "Vm40Type"
        Me.lblVm40Type.valrevexGrpIndex = 1
        '
        'ValrevexHeader15
        '
        Me.ValrevexHeader15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader15.Location = New System.Drawing.Point(8, 127)
        Me.ValrevexHeader15.Name = "ValrevexHeader15"
        Me.ValrevexHeader15.Size = New System.Drawing.Size(137, 21)
        Me.ValrevexHeader15.TabIndex = 106
        Me.ValrevexHeader15.Text = "BER Alarm @"
        Me.ValrevexHeader15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader15.valrevexDpName = "B3BerThreshold"
        Me.ValrevexHeader15.valrevexGrpIndex = 1
        '
        'lblVNA
        '
        Me.lblVNA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblVNA.Location = New System.Drawing.Point(8, 17)
        Me.lblVNA.Name = "lblVNA"
        Me.lblVNA.Size = New System.Drawing.Size(137, 21)
        Me.lblVNA.TabIndex = 96
        Me.lblVNA.Text = "VNA#"
        Me.lblVNA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVNA.valrevexDpName = "VNA"
        Me.lblVNA.valrevexGrpIndex = 1
        '
        'ValrevexCheckBox3
        '
        Me.ValrevexCheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ValrevexCheckBox3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox3.Location = New System.Drawing.Point(64, 21)
        Me.ValrevexCheckBox3.Name = "ValrevexCheckBox3"
        Me.ValrevexCheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox3.Size = New System.Drawing.Size(132, 25)
        Me.ValrevexCheckBox3.TabIndex = 89
        Me.ValrevexCheckBox3.Text = "Clear CV Counters"
        Me.ValrevexCheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox3.valrevexDisableBackColor = False
        Me.ValrevexCheckBox3.valrevexDisableText = False
        Me.ValrevexCheckBox3.valrevexDpName = "ClrCvCount"
        Me.ValrevexCheckBox3.valrevexGrpIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ValrevexCheckBox3)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 232)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(248, 57)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        '
        'VM40
        '
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.grbSetup)
        Me.Controls.Add(Me.grbAddress)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "VM40"
        Me.Size = New System.Drawing.Size(554, 523)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.grbSetup, 0)
        Me.Controls.SetChildIndex(Me.GroupBox5, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.grbAddress.ResumeLayout(False)
        Me.grbSetup.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
