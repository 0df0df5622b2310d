' Lays out a five-tab OC-3 screen, first hidden, whose controls mostly carry valrevexDpName and
' valrevexGrpIndex naming the value each shows.
Partial Class OC3
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabUnit = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ValrevexLabel39 = New valrevexLabel
        Me.ValrevexLabel40 = New valrevexLabel
        Me.B2Count = New valrevexLabel
        Me.LineStatus = New valrevexLabel
        Me.B2Ber = New valrevexLabel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Sts3Status = New valrevexLabel
        Me.Sts2Status = New valrevexLabel
        Me.Sts1Status = New valrevexLabel
        Me.ValrevexComboBox1 = New valrevexComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ValrevexLabel14 = New valrevexLabel
        Me.ValrevexLabel15 = New valrevexLabel
        Me.ValrevexLabel17 = New valrevexLabel
        Me.B3Sts3FebeCount = New valrevexLabel
        Me.B3Sts3FebeBer = New valrevexLabel
        Me.B3Sts3Count = New valrevexLabel
        Me.B3Sts3Ber = New valrevexLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.ValrevexLabel22 = New valrevexLabel
        Me.ValrevexLabel24 = New valrevexLabel
        Me.ValrevexLabel25 = New valrevexLabel
        Me.B3Sts2FebeCount = New valrevexLabel
        Me.B3Sts2FebeBer = New valrevexLabel
        Me.B3Sts2Count = New valrevexLabel
        Me.B3Sts2Ber = New valrevexLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.ValrevexLabel31 = New valrevexLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.ValrevexCheckBox1 = New valrevexCheckBox
        Me.ValrevexLabel32 = New valrevexLabel
        Me.ValrevexLabel33 = New valrevexLabel
        Me.B3Sts1FebeCount = New valrevexLabel
        Me.B3Sts1FebeBer = New valrevexLabel
        Me.B3Sts1Count = New valrevexLabel
        Me.B3Sts1Ber = New valrevexLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.B2FebeCount = New valrevexLabel
        Me.B2FebeBer = New valrevexLabel
        Me.ValrevexLabel43 = New valrevexLabel
        Me.ValrevexLabel45 = New valrevexLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ValrevexComboBox2 = New valrevexComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.B1Count = New valrevexLabel
        Me.ValrevexHeader3 = New valrevexHeader
        Me.ValrevexHeader4 = New valrevexHeader
        Me.SectionStatus = New valrevexLabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.B1Ber = New valrevexLabel
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LoopbackRight = New valrevexComboBox
        Me.LoopbackLeft = New valrevexComboBox
        Me.ForceAis = New valrevexComboBox
        Me.lblLoopbackMode = New valrevexHeader
        Me.lblForceAis = New valrevexHeader
        Me.grbSonet = New System.Windows.Forms.GroupBox
        Me.PllVoltage = New valrevexLabel
        Me.Z1state = New valrevexLabel
        Me.SyncMode = New valrevexLabel
        Me.lblSyncMode = New valrevexHeader
        Me.SyncType = New valrevexComboBox
        Me.lblSyncType = New valrevexHeader
        Me.lblZ1state = New valrevexHeader
        Me.lblPllVoltage = New valrevexHeader
        Me.grbOptics = New System.Windows.Forms.GroupBox
        Me.FotId = New valrevexLabel
        Me.lblFotId = New valrevexHeader
        Me.OpticLevelFail = New valrevexSpinBoxText
        Me.LaserCurrent = New valrevexLabel
        Me.OpticRcvLevel = New valrevexLabel
        Me.OpticLevelAlm = New valrevexSpinBoxText
        Me.lblLaserCurrent = New valrevexHeader
        Me.lblOpticRcvLevel = New valrevexHeader
        Me.lblOpticLevelFail = New valrevexHeader
        Me.lblOpticLevelAlm = New valrevexHeader
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.UnitStatus = New valrevexLabel
        Me.lblUnitStatus = New valrevexHeader
        Me.FotTemperature = New valrevexLabel
        Me.lblFotTemperature = New valrevexHeader
        Me.UnitTemperature = New valrevexLabel
        Me.lblUnitTemperature = New valrevexHeader
        Me.TabVT = New System.Windows.Forms.TabPage
        Me.grpVTinfo = New System.Windows.Forms.GroupBox
        Me.ColumnChNums = New EnumColumn
        Me.lblvt = New System.Windows.Forms.Label
        Me.VtJifPort = New Global.VALREVEX.valrevexGridColumn
        Me.VtJifPortSlot = New Global.VALREVEX.valrevexGridColumn
        Me.VtType = New Global.VALREVEX.valrevexGridColumn
        Me.VtTest = New Global.VALREVEX.valrevexGridColumn
        Me.VtRdi = New Global.VALREVEX.valrevexGridColumn
        Me.VtOnline = New Global.VALREVEX.valrevexGridColumn
        Me.VtStatus = New Global.VALREVEX.valrevexGridColumn
        Me.lblVtTest = New valrevexHeader
        Me.lblVtRdi = New valrevexHeader
        Me.lblVtOnline = New valrevexHeader
        Me.lblVtStatus = New valrevexHeader
        Me.lblVtJifPort = New valrevexHeader
        Me.lblVtJifPortSlot = New valrevexHeader
        Me.lblVtType = New valrevexHeader
        Me.TabHistory = New System.Windows.Forms.TabPage
        Me.grpB2Hist = New System.Windows.Forms.GroupBox
        Me.ValrevexLabel2 = New valrevexLabel
        Me.ValrevexHeader2 = New valrevexHeader
        Me.ErrorHist = New Global.VALREVEX.valrevexErrorHist
        Me.ValrevexCheckBox2 = New valrevexCheckBox
        Me.B1CellPeriod = New valrevexComboBox
        Me.lblB1CellPeriod = New valrevexHeader
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.tabTsi = New System.Windows.Forms.TabPage
        Me.ValrevexLabel97 = New valrevexLabel
        Me.ValrevexLabel98 = New valrevexLabel
        Me.valrevexModeZ = New valrevexComboBox
        Me.valrevexModeY = New valrevexComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ctlTsiOc3 = New valrevexTsiOC3
        Me.tabJifPorts = New System.Windows.Forms.TabPage
        Me.grpPortX = New System.Windows.Forms.GroupBox
        Me.ctlJifPort = New valrevexJIFport
        Me.tabUnit.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbSonet.SuspendLayout()
        Me.grbOptics.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabVT.SuspendLayout()
        Me.grpVTinfo.SuspendLayout()
        Me.TabHistory.SuspendLayout()
        Me.grpB2Hist.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.tabTsi.SuspendLayout()
        Me.tabJifPorts.SuspendLayout()
        Me.grpPortX.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(516, 24)
        Me.lblUnitName.Text = "OC-3 JMUX (86432-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 422)
        Me.lblHelp.Size = New System.Drawing.Size(516, 47)
        '
        'tabUnit
        '
        Me.tabUnit.BackColor = System.Drawing.SystemColors.Control
        Me.tabUnit.Controls.Add(Me.GroupBox3)
        Me.tabUnit.Controls.Add(Me.GroupBox1)
        Me.tabUnit.Controls.Add(Me.grbSonet)
        Me.tabUnit.Controls.Add(Me.grbOptics)
        Me.tabUnit.Controls.Add(Me.GroupBox4)
        Me.tabUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabUnit.Location = New System.Drawing.Point(4, 21)
        Me.tabUnit.Name = "tabUnit"
        Me.tabUnit.Size = New System.Drawing.Size(496, 375)
        Me.tabUnit.TabIndex = 0
        Me.tabUnit.Text = "Main"
        Me.tabUnit.ToolTipText = "General Unit Information"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel39)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel40)
        Me.GroupBox3.Controls.Add(Me.B2Count)
        Me.GroupBox3.Controls.Add(Me.LineStatus)
        Me.GroupBox3.Controls.Add(Me.B2Ber)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Sts3Status)
        Me.GroupBox3.Controls.Add(Me.Sts2Status)
        Me.GroupBox3.Controls.Add(Me.Sts1Status)
        Me.GroupBox3.Controls.Add(Me.ValrevexComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel14)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel15)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel17)
        Me.GroupBox3.Controls.Add(Me.B3Sts3FebeCount)
        Me.GroupBox3.Controls.Add(Me.B3Sts3FebeBer)
        Me.GroupBox3.Controls.Add(Me.B3Sts3Count)
        Me.GroupBox3.Controls.Add(Me.B3Sts3Ber)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel22)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel24)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel25)
        Me.GroupBox3.Controls.Add(Me.B3Sts2FebeCount)
        Me.GroupBox3.Controls.Add(Me.B3Sts2FebeBer)
        Me.GroupBox3.Controls.Add(Me.B3Sts2Count)
        Me.GroupBox3.Controls.Add(Me.B3Sts2Ber)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel31)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.ValrevexCheckBox1)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel32)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel33)
        Me.GroupBox3.Controls.Add(Me.B3Sts1FebeCount)
        Me.GroupBox3.Controls.Add(Me.B3Sts1FebeBer)
        Me.GroupBox3.Controls.Add(Me.B3Sts1Count)
        Me.GroupBox3.Controls.Add(Me.B3Sts1Ber)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.B2FebeCount)
        Me.GroupBox3.Controls.Add(Me.B2FebeBer)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel43)
        Me.GroupBox3.Controls.Add(Me.ValrevexLabel45)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.ValrevexComboBox2)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.B1Count)
        Me.GroupBox3.Controls.Add(Me.ValrevexHeader3)
        Me.GroupBox3.Controls.Add(Me.ValrevexHeader4)
        Me.GroupBox3.Controls.Add(Me.SectionStatus)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.B1Ber)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(4, 200)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(488, 173)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Signal Status"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(56, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 12)
        Me.Label20.TabIndex = 354
        Me.Label20.Text = "STATUS"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(313, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 18)
        Me.Label1.TabIndex = 344
        Me.Label1.Text = "-"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel39
        '
        Me.ValrevexLabel39.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel39.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel39.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel39.Location = New System.Drawing.Point(267, 52)
        Me.ValrevexLabel39.Name = "ValrevexLabel39"
        Me.ValrevexLabel39.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel39.TabIndex = 293
        Me.ValrevexLabel39.Text = "-"
        Me.ValrevexLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel39.valrevexDisableBackColor = True
        Me.ValrevexLabel39.valrevexDisableText = False
        Me.ValrevexLabel39.valrevexDpName = "B2Ses"
        Me.ValrevexLabel39.valrevexGrpIndex = 1
        '
        'ValrevexLabel40
        '
        Me.ValrevexLabel40.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel40.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel40.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel40.Location = New System.Drawing.Point(222, 52)
        Me.ValrevexLabel40.Name = "ValrevexLabel40"
        Me.ValrevexLabel40.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel40.TabIndex = 292
        Me.ValrevexLabel40.Text = "-"
        Me.ValrevexLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel40.valrevexDisableBackColor = True
        Me.ValrevexLabel40.valrevexDisableText = False
        Me.ValrevexLabel40.valrevexDpName = "B2Es"
        Me.ValrevexLabel40.valrevexGrpIndex = 1
        '
        'B2Count
        '
        Me.B2Count.BackColor = System.Drawing.Color.Gainsboro
        Me.B2Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2Count.ForeColor = System.Drawing.Color.Black
        Me.B2Count.FormatToType = valrevexLabel.FormatType.None
        Me.B2Count.Location = New System.Drawing.Point(177, 52)
        Me.B2Count.Name = "B2Count"
        Me.B2Count.Size = New System.Drawing.Size(48, 18)
        Me.B2Count.TabIndex = 289
        Me.B2Count.Text = "-"
        Me.B2Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2Count.valrevexDisableBackColor = True
        Me.B2Count.valrevexDisableText = False
        Me.B2Count.valrevexDpName = "B2Count"
        Me.B2Count.valrevexGrpIndex = 1
        '
        'LineStatus
        '
        Me.LineStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LineStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineStatus.ForeColor = System.Drawing.Color.Black
        Me.LineStatus.FormatToType = valrevexLabel.FormatType.None
        Me.LineStatus.Location = New System.Drawing.Point(58, 52)
        Me.LineStatus.Name = "LineStatus"
        Me.LineStatus.Size = New System.Drawing.Size(58, 18)
        Me.LineStatus.TabIndex = 352
        Me.LineStatus.Text = "-"
        Me.LineStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LineStatus.valrevexDisableBackColor = False
        Me.LineStatus.valrevexDisableText = False
        Me.LineStatus.valrevexDpName = "LineStatus"
        Me.LineStatus.valrevexGrpIndex = 1
        '
        'B2Ber
        '
        Me.B2Ber.BackColor = System.Drawing.Color.Gainsboro
        Me.B2Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2Ber.ForeColor = System.Drawing.Color.Black
        Me.B2Ber.FormatToType = valrevexLabel.FormatType.None
        Me.B2Ber.Location = New System.Drawing.Point(114, 52)
        Me.B2Ber.Name = "B2Ber"
        Me.B2Ber.Size = New System.Drawing.Size(66, 18)
        Me.B2Ber.TabIndex = 287
        Me.B2Ber.Text = "-"
        Me.B2Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2Ber.valrevexDisableBackColor = True
        Me.B2Ber.valrevexDisableText = False
        Me.B2Ber.valrevexDpName = "B2Ber"
        Me.B2Ber.valrevexGrpIndex = 1
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(396, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 13)
        Me.Label19.TabIndex = 351
        Me.Label19.Text = "FAR END"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(176, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 13)
        Me.Label18.TabIndex = 350
        Me.Label18.Text = "NEAR END"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sts3Status
        '
        Me.Sts3Status.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3Status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts3Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3Status.ForeColor = System.Drawing.Color.Black
        Me.Sts3Status.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3Status.Location = New System.Drawing.Point(58, 103)
        Me.Sts3Status.Name = "Sts3Status"
        Me.Sts3Status.Size = New System.Drawing.Size(58, 18)
        Me.Sts3Status.TabIndex = 349
        Me.Sts3Status.Text = "-"
        Me.Sts3Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3Status.valrevexDisableBackColor = False
        Me.Sts3Status.valrevexDisableText = False
        Me.Sts3Status.valrevexDpArrayIndex = 2
        Me.Sts3Status.valrevexDpName = "StsStatus"
        Me.Sts3Status.valrevexGrpIndex = 1
        '
        'Sts2Status
        '
        Me.Sts2Status.BackColor = System.Drawing.SystemColors.Control
        Me.Sts2Status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts2Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts2Status.ForeColor = System.Drawing.Color.Black
        Me.Sts2Status.FormatToType = valrevexLabel.FormatType.None
        Me.Sts2Status.Location = New System.Drawing.Point(58, 86)
        Me.Sts2Status.Name = "Sts2Status"
        Me.Sts2Status.Size = New System.Drawing.Size(58, 18)
        Me.Sts2Status.TabIndex = 348
        Me.Sts2Status.Text = "-"
        Me.Sts2Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts2Status.valrevexDisableBackColor = False
        Me.Sts2Status.valrevexDisableText = False
        Me.Sts2Status.valrevexDpArrayIndex = 1
        Me.Sts2Status.valrevexDpName = "StsStatus"
        Me.Sts2Status.valrevexGrpIndex = 1
        '
        'Sts1Status
        '
        Me.Sts1Status.BackColor = System.Drawing.SystemColors.Control
        Me.Sts1Status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts1Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts1Status.ForeColor = System.Drawing.Color.Black
        Me.Sts1Status.FormatToType = valrevexLabel.FormatType.None
        Me.Sts1Status.Location = New System.Drawing.Point(58, 69)
        Me.Sts1Status.Name = "Sts1Status"
        Me.Sts1Status.Size = New System.Drawing.Size(58, 18)
        Me.Sts1Status.TabIndex = 347
        Me.Sts1Status.Text = "-"
        Me.Sts1Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts1Status.valrevexDisableBackColor = False
        Me.Sts1Status.valrevexDisableText = False
        Me.Sts1Status.valrevexDpName = "StsStatus"
        Me.Sts1Status.valrevexGrpIndex = 1
        '
        'ValrevexComboBox1
        '
        Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox1.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox1.ItemHeight = 13
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(160, 147)
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(66, 21)
        Me.ValrevexComboBox1.TabIndex = 345
        Me.ValrevexComboBox1.valrevexDisableText = False
        Me.ValrevexComboBox1.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox1.valrevexDpMax = 0
        Me.ValrevexComboBox1.valrevexDpMin = 0
        Me.ValrevexComboBox1.valrevexDpName = "B3BerThreshold"
        Me.ValrevexComboBox1.valrevexGrpIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(313, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 18)
        Me.Label2.TabIndex = 343
        Me.Label2.Text = "-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel14
        '
        Me.ValrevexLabel14.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel14.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel14.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel14.Location = New System.Drawing.Point(313, 103)
        Me.ValrevexLabel14.Name = "ValrevexLabel14"
        Me.ValrevexLabel14.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel14.TabIndex = 342
        Me.ValrevexLabel14.Text = "-"
        Me.ValrevexLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel14.valrevexDisableBackColor = True
        Me.ValrevexLabel14.valrevexDisableText = False
        Me.ValrevexLabel14.valrevexDpArrayIndex = 2
        Me.ValrevexLabel14.valrevexDpName = "B3StsUas"
        Me.ValrevexLabel14.valrevexGrpIndex = 1
        '
        'ValrevexLabel15
        '
        Me.ValrevexLabel15.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel15.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel15.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel15.Location = New System.Drawing.Point(267, 103)
        Me.ValrevexLabel15.Name = "ValrevexLabel15"
        Me.ValrevexLabel15.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel15.TabIndex = 339
        Me.ValrevexLabel15.Text = "-"
        Me.ValrevexLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel15.valrevexDisableBackColor = True
        Me.ValrevexLabel15.valrevexDisableText = False
        Me.ValrevexLabel15.valrevexDpArrayIndex = 2
        Me.ValrevexLabel15.valrevexDpName = "B3StsSes"
        Me.ValrevexLabel15.valrevexGrpIndex = 1
        '
        'ValrevexLabel17
        '
        Me.ValrevexLabel17.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel17.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel17.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel17.Location = New System.Drawing.Point(222, 103)
        Me.ValrevexLabel17.Name = "ValrevexLabel17"
        Me.ValrevexLabel17.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel17.TabIndex = 338
        Me.ValrevexLabel17.Text = "-"
        Me.ValrevexLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel17.valrevexDisableBackColor = True
        Me.ValrevexLabel17.valrevexDisableText = False
        Me.ValrevexLabel17.valrevexDpArrayIndex = 2
        Me.ValrevexLabel17.valrevexDpName = "B3StsEs"
        Me.ValrevexLabel17.valrevexGrpIndex = 1
        '
        'B3Sts3FebeCount
        '
        Me.B3Sts3FebeCount.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts3FebeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts3FebeCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts3FebeCount.ForeColor = System.Drawing.Color.Black
        Me.B3Sts3FebeCount.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts3FebeCount.Location = New System.Drawing.Point(433, 103)
        Me.B3Sts3FebeCount.Name = "B3Sts3FebeCount"
        Me.B3Sts3FebeCount.Size = New System.Drawing.Size(48, 18)
        Me.B3Sts3FebeCount.TabIndex = 341
        Me.B3Sts3FebeCount.Text = "-"
        Me.B3Sts3FebeCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts3FebeCount.valrevexDisableBackColor = True
        Me.B3Sts3FebeCount.valrevexDisableText = False
        Me.B3Sts3FebeCount.valrevexDpArrayIndex = 2
        Me.B3Sts3FebeCount.valrevexDpName = "B3StsFebeCount"
        Me.B3Sts3FebeCount.valrevexGrpIndex = 1
        '
        'B3Sts3FebeBer
        '
        Me.B3Sts3FebeBer.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts3FebeBer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts3FebeBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts3FebeBer.ForeColor = System.Drawing.Color.Black
        Me.B3Sts3FebeBer.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts3FebeBer.Location = New System.Drawing.Point(369, 103)
        Me.B3Sts3FebeBer.Name = "B3Sts3FebeBer"
        Me.B3Sts3FebeBer.Size = New System.Drawing.Size(66, 18)
        Me.B3Sts3FebeBer.TabIndex = 340
        Me.B3Sts3FebeBer.Text = "-"
        Me.B3Sts3FebeBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts3FebeBer.valrevexDisableBackColor = True
        Me.B3Sts3FebeBer.valrevexDisableText = False
        Me.B3Sts3FebeBer.valrevexDpArrayIndex = 2
        Me.B3Sts3FebeBer.valrevexDpName = "B3StsFebeBer"
        Me.B3Sts3FebeBer.valrevexGrpIndex = 1
        '
        'B3Sts3Count
        '
        Me.B3Sts3Count.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts3Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts3Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts3Count.ForeColor = System.Drawing.Color.Black
        Me.B3Sts3Count.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts3Count.Location = New System.Drawing.Point(177, 103)
        Me.B3Sts3Count.Name = "B3Sts3Count"
        Me.B3Sts3Count.Size = New System.Drawing.Size(48, 18)
        Me.B3Sts3Count.TabIndex = 337
        Me.B3Sts3Count.Text = "-"
        Me.B3Sts3Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts3Count.valrevexDisableBackColor = True
        Me.B3Sts3Count.valrevexDisableText = False
        Me.B3Sts3Count.valrevexDpArrayIndex = 2
        Me.B3Sts3Count.valrevexDpName = "B3StsCount"
        Me.B3Sts3Count.valrevexGrpIndex = 1
        '
        'B3Sts3Ber
        '
        Me.B3Sts3Ber.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts3Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts3Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts3Ber.ForeColor = System.Drawing.Color.Black
        Me.B3Sts3Ber.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts3Ber.Location = New System.Drawing.Point(114, 103)
        Me.B3Sts3Ber.Name = "B3Sts3Ber"
        Me.B3Sts3Ber.Size = New System.Drawing.Size(66, 18)
        Me.B3Sts3Ber.TabIndex = 336
        Me.B3Sts3Ber.Text = "-"
        Me.B3Sts3Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts3Ber.valrevexDisableBackColor = True
        Me.B3Sts3Ber.valrevexDisableText = False
        Me.B3Sts3Ber.valrevexDpArrayIndex = 2
        Me.B3Sts3Ber.valrevexDpName = "B3StsBer"
        Me.B3Sts3Ber.valrevexGrpIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 18)
        Me.Label3.TabIndex = 335
        Me.Label3.Text = "STS-1#3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValrevexLabel22
        '
        Me.ValrevexLabel22.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel22.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel22.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel22.Location = New System.Drawing.Point(313, 86)
        Me.ValrevexLabel22.Name = "ValrevexLabel22"
        Me.ValrevexLabel22.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel22.TabIndex = 334
        Me.ValrevexLabel22.Text = "-"
        Me.ValrevexLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel22.valrevexDisableBackColor = True
        Me.ValrevexLabel22.valrevexDisableText = False
        Me.ValrevexLabel22.valrevexDpArrayIndex = 1
        Me.ValrevexLabel22.valrevexDpName = "B3StsUas"
        Me.ValrevexLabel22.valrevexGrpIndex = 1
        '
        'ValrevexLabel24
        '
        Me.ValrevexLabel24.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel24.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel24.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel24.Location = New System.Drawing.Point(267, 86)
        Me.ValrevexLabel24.Name = "ValrevexLabel24"
        Me.ValrevexLabel24.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel24.TabIndex = 331
        Me.ValrevexLabel24.Text = "-"
        Me.ValrevexLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel24.valrevexDisableBackColor = True
        Me.ValrevexLabel24.valrevexDisableText = False
        Me.ValrevexLabel24.valrevexDpArrayIndex = 1
        Me.ValrevexLabel24.valrevexDpName = "B3StsSes"
        Me.ValrevexLabel24.valrevexGrpIndex = 1
        '
        'ValrevexLabel25
        '
        Me.ValrevexLabel25.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel25.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel25.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel25.Location = New System.Drawing.Point(222, 86)
        Me.ValrevexLabel25.Name = "ValrevexLabel25"
        Me.ValrevexLabel25.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel25.TabIndex = 330
        Me.ValrevexLabel25.Text = "-"
        Me.ValrevexLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel25.valrevexDisableBackColor = True
        Me.ValrevexLabel25.valrevexDisableText = False
        Me.ValrevexLabel25.valrevexDpArrayIndex = 1
        Me.ValrevexLabel25.valrevexDpName = "B3StsEs"
        Me.ValrevexLabel25.valrevexGrpIndex = 1
        '
        'B3Sts2FebeCount
        '
        Me.B3Sts2FebeCount.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts2FebeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts2FebeCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts2FebeCount.ForeColor = System.Drawing.Color.Black
        Me.B3Sts2FebeCount.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts2FebeCount.Location = New System.Drawing.Point(433, 86)
        Me.B3Sts2FebeCount.Name = "B3Sts2FebeCount"
        Me.B3Sts2FebeCount.Size = New System.Drawing.Size(48, 18)
        Me.B3Sts2FebeCount.TabIndex = 333
        Me.B3Sts2FebeCount.Text = "-"
        Me.B3Sts2FebeCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts2FebeCount.valrevexDisableBackColor = True
        Me.B3Sts2FebeCount.valrevexDisableText = False
        Me.B3Sts2FebeCount.valrevexDpArrayIndex = 1
        Me.B3Sts2FebeCount.valrevexDpName = "B3StsFebeCount"
        Me.B3Sts2FebeCount.valrevexGrpIndex = 1
        '
        'B3Sts2FebeBer
        '
        Me.B3Sts2FebeBer.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts2FebeBer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts2FebeBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts2FebeBer.ForeColor = System.Drawing.Color.Black
        Me.B3Sts2FebeBer.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts2FebeBer.Location = New System.Drawing.Point(369, 86)
        Me.B3Sts2FebeBer.Name = "B3Sts2FebeBer"
        Me.B3Sts2FebeBer.Size = New System.Drawing.Size(66, 18)
        Me.B3Sts2FebeBer.TabIndex = 332
        Me.B3Sts2FebeBer.Text = "-"
        Me.B3Sts2FebeBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts2FebeBer.valrevexDisableBackColor = True
        Me.B3Sts2FebeBer.valrevexDisableText = False
        Me.B3Sts2FebeBer.valrevexDpArrayIndex = 1
        Me.B3Sts2FebeBer.valrevexDpName = "B3StsFebeBer"
        Me.B3Sts2FebeBer.valrevexGrpIndex = 1
        '
        'B3Sts2Count
        '
        Me.B3Sts2Count.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts2Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts2Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts2Count.ForeColor = System.Drawing.Color.Black
        Me.B3Sts2Count.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts2Count.Location = New System.Drawing.Point(177, 86)
        Me.B3Sts2Count.Name = "B3Sts2Count"
        Me.B3Sts2Count.Size = New System.Drawing.Size(48, 18)
        Me.B3Sts2Count.TabIndex = 329
        Me.B3Sts2Count.Text = "-"
        Me.B3Sts2Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts2Count.valrevexDisableBackColor = True
        Me.B3Sts2Count.valrevexDisableText = False
        Me.B3Sts2Count.valrevexDpArrayIndex = 1
        Me.B3Sts2Count.valrevexDpName = "B3StsCount"
        Me.B3Sts2Count.valrevexGrpIndex = 1
        '
        'B3Sts2Ber
        '
        Me.B3Sts2Ber.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts2Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts2Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts2Ber.ForeColor = System.Drawing.Color.Black
        Me.B3Sts2Ber.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts2Ber.Location = New System.Drawing.Point(114, 86)
        Me.B3Sts2Ber.Name = "B3Sts2Ber"
        Me.B3Sts2Ber.Size = New System.Drawing.Size(66, 18)
        Me.B3Sts2Ber.TabIndex = 328
        Me.B3Sts2Ber.Text = "-"
        Me.B3Sts2Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts2Ber.valrevexDisableBackColor = True
        Me.B3Sts2Ber.valrevexDisableText = False
        Me.B3Sts2Ber.valrevexDpArrayIndex = 1
        Me.B3Sts2Ber.valrevexDpName = "B3StsBer"
        Me.B3Sts2Ber.valrevexGrpIndex = 1
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 18)
        Me.Label4.TabIndex = 327
        Me.Label4.Text = "STS-1#2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValrevexLabel31
        '
        Me.ValrevexLabel31.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel31.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel31.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel31.Location = New System.Drawing.Point(313, 69)
        Me.ValrevexLabel31.Name = "ValrevexLabel31"
        Me.ValrevexLabel31.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel31.TabIndex = 326
        Me.ValrevexLabel31.Text = "-"
        Me.ValrevexLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel31.valrevexDisableBackColor = True
        Me.ValrevexLabel31.valrevexDisableText = False
        Me.ValrevexLabel31.valrevexDpName = "B3StsUas"
        Me.ValrevexLabel31.valrevexGrpIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(314, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 12)
        Me.Label5.TabIndex = 325
        Me.Label5.Text = "UAS"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexCheckBox1
        '
        Me.ValrevexCheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox1.Location = New System.Drawing.Point(312, 136)
        Me.ValrevexCheckBox1.Name = "ValrevexCheckBox1"
        Me.ValrevexCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox1.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexCheckBox1.TabIndex = 324
        Me.ValrevexCheckBox1.Text = "Clear Counters"
        Me.ValrevexCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox1.UseVisualStyleBackColor = False
        Me.ValrevexCheckBox1.valrevexDisableBackColor = True
        Me.ValrevexCheckBox1.valrevexDisableText = False
        Me.ValrevexCheckBox1.valrevexDpName = "ClrCvCount"
        Me.ValrevexCheckBox1.valrevexGrpIndex = 1
        '
        'ValrevexLabel32
        '
        Me.ValrevexLabel32.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel32.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel32.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel32.Location = New System.Drawing.Point(267, 69)
        Me.ValrevexLabel32.Name = "ValrevexLabel32"
        Me.ValrevexLabel32.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel32.TabIndex = 319
        Me.ValrevexLabel32.Text = "-"
        Me.ValrevexLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel32.valrevexDisableBackColor = True
        Me.ValrevexLabel32.valrevexDisableText = False
        Me.ValrevexLabel32.valrevexDpName = "B3StsSes"
        Me.ValrevexLabel32.valrevexGrpIndex = 1
        '
        'ValrevexLabel33
        '
        Me.ValrevexLabel33.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel33.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel33.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel33.Location = New System.Drawing.Point(222, 69)
        Me.ValrevexLabel33.Name = "ValrevexLabel33"
        Me.ValrevexLabel33.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel33.TabIndex = 318
        Me.ValrevexLabel33.Text = "-"
        Me.ValrevexLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel33.valrevexDisableBackColor = True
        Me.ValrevexLabel33.valrevexDisableText = False
        Me.ValrevexLabel33.valrevexDpName = "B3StsEs"
        Me.ValrevexLabel33.valrevexGrpIndex = 1
        '
        'B3Sts1FebeCount
        '
        Me.B3Sts1FebeCount.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts1FebeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts1FebeCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts1FebeCount.ForeColor = System.Drawing.Color.Black
        Me.B3Sts1FebeCount.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts1FebeCount.Location = New System.Drawing.Point(433, 69)
        Me.B3Sts1FebeCount.Name = "B3Sts1FebeCount"
        Me.B3Sts1FebeCount.Size = New System.Drawing.Size(48, 18)
        Me.B3Sts1FebeCount.TabIndex = 321
        Me.B3Sts1FebeCount.Text = "-"
        Me.B3Sts1FebeCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts1FebeCount.valrevexDisableBackColor = True
        Me.B3Sts1FebeCount.valrevexDisableText = False
        Me.B3Sts1FebeCount.valrevexDpName = "B3StsFebeCount"
        Me.B3Sts1FebeCount.valrevexGrpIndex = 1
        '
        'B3Sts1FebeBer
        '
        Me.B3Sts1FebeBer.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts1FebeBer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts1FebeBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts1FebeBer.ForeColor = System.Drawing.Color.Black
        Me.B3Sts1FebeBer.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts1FebeBer.Location = New System.Drawing.Point(369, 69)
        Me.B3Sts1FebeBer.Name = "B3Sts1FebeBer"
        Me.B3Sts1FebeBer.Size = New System.Drawing.Size(66, 18)
        Me.B3Sts1FebeBer.TabIndex = 320
        Me.B3Sts1FebeBer.Text = "-"
        Me.B3Sts1FebeBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts1FebeBer.valrevexDisableBackColor = True
        Me.B3Sts1FebeBer.valrevexDisableText = False
        Me.B3Sts1FebeBer.valrevexDpName = "B3StsFebeBer"
        Me.B3Sts1FebeBer.valrevexGrpIndex = 1
        '
        'B3Sts1Count
        '
        Me.B3Sts1Count.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts1Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts1Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts1Count.ForeColor = System.Drawing.Color.Black
        Me.B3Sts1Count.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts1Count.Location = New System.Drawing.Point(177, 69)
        Me.B3Sts1Count.Name = "B3Sts1Count"
        Me.B3Sts1Count.Size = New System.Drawing.Size(48, 18)
        Me.B3Sts1Count.TabIndex = 317
        Me.B3Sts1Count.Text = "-"
        Me.B3Sts1Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts1Count.valrevexDisableBackColor = True
        Me.B3Sts1Count.valrevexDisableText = False
        Me.B3Sts1Count.valrevexDpName = "B3StsCount"
        Me.B3Sts1Count.valrevexGrpIndex = 1
        '
        'B3Sts1Ber
        '
        Me.B3Sts1Ber.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Sts1Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Sts1Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Sts1Ber.ForeColor = System.Drawing.Color.Black
        Me.B3Sts1Ber.FormatToType = valrevexLabel.FormatType.None
        Me.B3Sts1Ber.Location = New System.Drawing.Point(114, 69)
        Me.B3Sts1Ber.Name = "B3Sts1Ber"
        Me.B3Sts1Ber.Size = New System.Drawing.Size(66, 18)
        Me.B3Sts1Ber.TabIndex = 316
        Me.B3Sts1Ber.Text = "-"
        Me.B3Sts1Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Sts1Ber.valrevexDisableBackColor = True
        Me.B3Sts1Ber.valrevexDisableText = False
        Me.B3Sts1Ber.valrevexDpName = "B3StsBer"
        Me.B3Sts1Ber.valrevexGrpIndex = 1
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 18)
        Me.Label6.TabIndex = 315
        Me.Label6.Text = "STS-1#1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B2FebeCount
        '
        Me.B2FebeCount.BackColor = System.Drawing.Color.Gainsboro
        Me.B2FebeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2FebeCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2FebeCount.ForeColor = System.Drawing.Color.Black
        Me.B2FebeCount.FormatToType = valrevexLabel.FormatType.None
        Me.B2FebeCount.Location = New System.Drawing.Point(433, 52)
        Me.B2FebeCount.Name = "B2FebeCount"
        Me.B2FebeCount.Size = New System.Drawing.Size(48, 18)
        Me.B2FebeCount.TabIndex = 295
        Me.B2FebeCount.Text = "-"
        Me.B2FebeCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2FebeCount.valrevexDisableBackColor = True
        Me.B2FebeCount.valrevexDisableText = False
        Me.B2FebeCount.valrevexDpName = "B2FebeCount"
        Me.B2FebeCount.valrevexGrpIndex = 1
        '
        'B2FebeBer
        '
        Me.B2FebeBer.BackColor = System.Drawing.Color.Gainsboro
        Me.B2FebeBer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2FebeBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2FebeBer.ForeColor = System.Drawing.Color.Black
        Me.B2FebeBer.FormatToType = valrevexLabel.FormatType.None
        Me.B2FebeBer.Location = New System.Drawing.Point(369, 52)
        Me.B2FebeBer.Name = "B2FebeBer"
        Me.B2FebeBer.Size = New System.Drawing.Size(66, 18)
        Me.B2FebeBer.TabIndex = 294
        Me.B2FebeBer.Text = "-"
        Me.B2FebeBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2FebeBer.valrevexDisableBackColor = True
        Me.B2FebeBer.valrevexDisableText = False
        Me.B2FebeBer.valrevexDpName = "B2FebeBer"
        Me.B2FebeBer.valrevexGrpIndex = 1
        '
        'ValrevexLabel43
        '
        Me.ValrevexLabel43.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel43.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel43.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel43.Location = New System.Drawing.Point(267, 36)
        Me.ValrevexLabel43.Name = "ValrevexLabel43"
        Me.ValrevexLabel43.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel43.TabIndex = 291
        Me.ValrevexLabel43.Text = "-"
        Me.ValrevexLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel43.valrevexDisableBackColor = True
        Me.ValrevexLabel43.valrevexDisableText = False
        Me.ValrevexLabel43.valrevexDpName = "B1Ses"
        Me.ValrevexLabel43.valrevexGrpIndex = 1
        '
        'ValrevexLabel45
        '
        Me.ValrevexLabel45.BackColor = System.Drawing.Color.Gainsboro
        Me.ValrevexLabel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel45.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel45.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel45.Location = New System.Drawing.Point(222, 36)
        Me.ValrevexLabel45.Name = "ValrevexLabel45"
        Me.ValrevexLabel45.Size = New System.Drawing.Size(48, 18)
        Me.ValrevexLabel45.TabIndex = 290
        Me.ValrevexLabel45.Text = "-"
        Me.ValrevexLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel45.valrevexDisableBackColor = True
        Me.ValrevexLabel45.valrevexDisableText = False
        Me.ValrevexLabel45.valrevexDpName = "B1Es"
        Me.ValrevexLabel45.valrevexGrpIndex = 1
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(433, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 18)
        Me.Label7.TabIndex = 299
        Me.Label7.Text = "-"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(369, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 18)
        Me.Label8.TabIndex = 298
        Me.Label8.Text = "-"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexComboBox2
        '
        Me.ValrevexComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox2.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox2.ItemHeight = 13
        Me.ValrevexComboBox2.Location = New System.Drawing.Point(160, 126)
        Me.ValrevexComboBox2.Name = "ValrevexComboBox2"
        Me.ValrevexComboBox2.Size = New System.Drawing.Size(66, 21)
        Me.ValrevexComboBox2.TabIndex = 312
        Me.ValrevexComboBox2.valrevexDisableText = False
        Me.ValrevexComboBox2.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox2.valrevexDpMax = 0
        Me.ValrevexComboBox2.valrevexDpMin = 0
        Me.ValrevexComboBox2.valrevexDpName = "B2BerThreshold"
        Me.ValrevexComboBox2.valrevexGrpIndex = 1
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(267, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 12)
        Me.Label9.TabIndex = 309
        Me.Label9.Text = "SES"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(222, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 12)
        Me.Label10.TabIndex = 308
        Me.Label10.Text = "ES"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(433, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 12)
        Me.Label11.TabIndex = 307
        Me.Label11.Text = "CV"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(372, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 12)
        Me.Label12.TabIndex = 306
        Me.Label12.Text = "BER"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(177, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 12)
        Me.Label13.TabIndex = 305
        Me.Label13.Text = "CV"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(117, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 12)
        Me.Label14.TabIndex = 296
        Me.Label14.Text = "BER"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1Count
        '
        Me.B1Count.BackColor = System.Drawing.Color.Gainsboro
        Me.B1Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1Count.ForeColor = System.Drawing.Color.Black
        Me.B1Count.FormatToType = valrevexLabel.FormatType.None
        Me.B1Count.Location = New System.Drawing.Point(177, 36)
        Me.B1Count.Name = "B1Count"
        Me.B1Count.Size = New System.Drawing.Size(48, 18)
        Me.B1Count.TabIndex = 288
        Me.B1Count.Text = "-"
        Me.B1Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1Count.valrevexDisableBackColor = True
        Me.B1Count.valrevexDisableText = False
        Me.B1Count.valrevexDpName = "B1Count"
        Me.B1Count.valrevexGrpIndex = 1
        '
        'ValrevexHeader3
        '
        Me.ValrevexHeader3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader3.Location = New System.Drawing.Point(8, 147)
        Me.ValrevexHeader3.Name = "ValrevexHeader3"
        Me.ValrevexHeader3.Size = New System.Drawing.Size(168, 21)
        Me.ValrevexHeader3.TabIndex = 346
        Me.ValrevexHeader3.Text = "STS-1 Path BER Threshold"
        Me.ValrevexHeader3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader3.valrevexDpName = "B3BerThreshold"
        Me.ValrevexHeader3.valrevexGrpIndex = 1
        '
        'ValrevexHeader4
        '
        Me.ValrevexHeader4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader4.Location = New System.Drawing.Point(7, 126)
        Me.ValrevexHeader4.Name = "ValrevexHeader4"
        Me.ValrevexHeader4.Size = New System.Drawing.Size(153, 21)
        Me.ValrevexHeader4.TabIndex = 314
        Me.ValrevexHeader4.Text = "Line BER Threshold"
        Me.ValrevexHeader4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader4.valrevexDpName = "B2BerThreshold"
        Me.ValrevexHeader4.valrevexGrpIndex = 1
        '
        'SectionStatus
        '
        Me.SectionStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SectionStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionStatus.ForeColor = System.Drawing.Color.Black
        Me.SectionStatus.FormatToType = valrevexLabel.FormatType.None
        Me.SectionStatus.Location = New System.Drawing.Point(58, 36)
        Me.SectionStatus.Name = "SectionStatus"
        Me.SectionStatus.Size = New System.Drawing.Size(58, 18)
        Me.SectionStatus.TabIndex = 353
        Me.SectionStatus.Text = "-"
        Me.SectionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SectionStatus.valrevexDisableBackColor = False
        Me.SectionStatus.valrevexDisableText = False
        Me.SectionStatus.valrevexDpName = "SectionStatus"
        Me.SectionStatus.valrevexGrpIndex = 1
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 36)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 18)
        Me.Label17.TabIndex = 283
        Me.Label17.Text = "Section"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B1Ber
        '
        Me.B1Ber.BackColor = System.Drawing.Color.Gainsboro
        Me.B1Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1Ber.ForeColor = System.Drawing.Color.Black
        Me.B1Ber.FormatToType = valrevexLabel.FormatType.None
        Me.B1Ber.Location = New System.Drawing.Point(114, 36)
        Me.B1Ber.Name = "B1Ber"
        Me.B1Ber.Size = New System.Drawing.Size(66, 18)
        Me.B1Ber.TabIndex = 286
        Me.B1Ber.Text = "-"
        Me.B1Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1Ber.valrevexDisableBackColor = True
        Me.B1Ber.valrevexDisableText = False
        Me.B1Ber.valrevexDpName = "B1Ber"
        Me.B1Ber.valrevexGrpIndex = 1
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 18)
        Me.Label15.TabIndex = 284
        Me.Label15.Text = "Line"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LoopbackRight)
        Me.GroupBox1.Controls.Add(Me.LoopbackLeft)
        Me.GroupBox1.Controls.Add(Me.ForceAis)
        Me.GroupBox1.Controls.Add(Me.lblLoopbackMode)
        Me.GroupBox1.Controls.Add(Me.lblForceAis)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 66)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Test"
        '
        'LoopbackRight
        '
        Me.LoopbackRight.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackRight.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackRight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackRight.ForeColor = System.Drawing.Color.Black
        Me.LoopbackRight.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackRight.ItemHeight = 13
        Me.LoopbackRight.Location = New System.Drawing.Point(132, 17)
        Me.LoopbackRight.Name = "LoopbackRight"
        Me.LoopbackRight.Size = New System.Drawing.Size(122, 21)
        Me.LoopbackRight.TabIndex = 43
        Me.LoopbackRight.valrevexDisableText = False
        Me.LoopbackRight.valrevexDpAdditionalValue = Nothing
        Me.LoopbackRight.valrevexDpMax = 0
        Me.LoopbackRight.valrevexDpMin = 0
        Me.LoopbackRight.valrevexDpName = "LoopbackRight"
        Me.LoopbackRight.valrevexGrpIndex = 1
        '
        'LoopbackLeft
        '
        Me.LoopbackLeft.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackLeft.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackLeft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackLeft.ForeColor = System.Drawing.Color.Black
        Me.LoopbackLeft.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackLeft.ItemHeight = 13
        Me.LoopbackLeft.Location = New System.Drawing.Point(132, 17)
        Me.LoopbackLeft.Name = "LoopbackLeft"
        Me.LoopbackLeft.Size = New System.Drawing.Size(122, 21)
        Me.LoopbackLeft.TabIndex = 40
        Me.LoopbackLeft.valrevexDisableText = False
        Me.LoopbackLeft.valrevexDpAdditionalValue = Nothing
        Me.LoopbackLeft.valrevexDpMax = 0
        Me.LoopbackLeft.valrevexDpMin = 0
        Me.LoopbackLeft.valrevexDpName = "LoopbackLeft"
        Me.LoopbackLeft.valrevexGrpIndex = 1
        '
        'ForceAis
        '
        Me.ForceAis.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForceAis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis.ForeColor = System.Drawing.Color.Black
        Me.ForceAis.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceAis.ItemHeight = 13
        Me.ForceAis.Location = New System.Drawing.Point(132, 39)
        Me.ForceAis.Name = "ForceAis"
        Me.ForceAis.Size = New System.Drawing.Size(122, 21)
        Me.ForceAis.TabIndex = 42
        Me.ForceAis.valrevexDisableText = False
        Me.ForceAis.valrevexDpAdditionalValue = Nothing
        Me.ForceAis.valrevexDpMax = 0
        Me.ForceAis.valrevexDpMin = 0
        Me.ForceAis.valrevexDpName = "ForceAis"
        Me.ForceAis.valrevexGrpIndex = 1
        '
        'lblLoopbackMode
        '
        Me.lblLoopbackMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopbackMode.Location = New System.Drawing.Point(8, 16)
        Me.lblLoopbackMode.Name = "lblLoopbackMode"
        Me.lblLoopbackMode.Size = New System.Drawing.Size(120, 21)
        Me.lblLoopbackMode.TabIndex = 39
        Me.lblLoopbackMode.Text = "Loopback"
        Me.lblLoopbackMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopbackMode.valrevexDpName = "LoopbackLeft"
        Me.lblLoopbackMode.valrevexGrpIndex = 1
        '
        'lblForceAis
        '
        Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceAis.Location = New System.Drawing.Point(7, 39)
        Me.lblForceAis.Name = "lblForceAis"
        Me.lblForceAis.Size = New System.Drawing.Size(129, 21)
        Me.lblForceAis.TabIndex = 41
        Me.lblForceAis.Text = "Force STS-1 Path AIS"
        Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForceAis.valrevexDpName = "ForceAis"
        Me.lblForceAis.valrevexGrpIndex = 1
        '
        'grbSonet
        '
        Me.grbSonet.Controls.Add(Me.PllVoltage)
        Me.grbSonet.Controls.Add(Me.Z1state)
        Me.grbSonet.Controls.Add(Me.SyncMode)
        Me.grbSonet.Controls.Add(Me.lblSyncMode)
        Me.grbSonet.Controls.Add(Me.SyncType)
        Me.grbSonet.Controls.Add(Me.lblSyncType)
        Me.grbSonet.Controls.Add(Me.lblZ1state)
        Me.grbSonet.Controls.Add(Me.lblPllVoltage)
        Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSonet.Location = New System.Drawing.Point(268, 1)
        Me.grbSonet.Name = "grbSonet"
        Me.grbSonet.Size = New System.Drawing.Size(224, 108)
        Me.grbSonet.TabIndex = 1
        Me.grbSonet.TabStop = False
        Me.grbSonet.Text = " Synchronization"
        '
        'PllVoltage
        '
        Me.PllVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.PllVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PllVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PllVoltage.ForeColor = System.Drawing.Color.Black
        Me.PllVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.PllVoltage.Location = New System.Drawing.Point(132, 83)
        Me.PllVoltage.Name = "PllVoltage"
        Me.PllVoltage.Size = New System.Drawing.Size(86, 21)
        Me.PllVoltage.TabIndex = 46
        Me.PllVoltage.Text = "-"
        Me.PllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PllVoltage.valrevexDisableBackColor = False
        Me.PllVoltage.valrevexDisableText = False
        Me.PllVoltage.valrevexDpName = "PllVoltage"
        Me.PllVoltage.valrevexGrpIndex = 1
        '
        'Z1state
        '
        Me.Z1state.BackColor = System.Drawing.SystemColors.Control
        Me.Z1state.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Z1state.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Z1state.ForeColor = System.Drawing.Color.Black
        Me.Z1state.FormatToType = valrevexLabel.FormatType.BoolYesNo
        Me.Z1state.Location = New System.Drawing.Point(132, 61)
        Me.Z1state.Name = "Z1state"
        Me.Z1state.Size = New System.Drawing.Size(86, 21)
        Me.Z1state.TabIndex = 45
        Me.Z1state.Text = "-"
        Me.Z1state.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Z1state.valrevexDisableBackColor = False
        Me.Z1state.valrevexDisableText = False
        Me.Z1state.valrevexDpName = "ReceivedCLKOK"
        Me.Z1state.valrevexGrpIndex = 1
        '
        'SyncMode
        '
        Me.SyncMode.BackColor = System.Drawing.SystemColors.Control
        Me.SyncMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SyncMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncMode.ForeColor = System.Drawing.Color.Black
        Me.SyncMode.FormatToType = valrevexLabel.FormatType.None
        Me.SyncMode.Location = New System.Drawing.Point(132, 39)
        Me.SyncMode.Name = "SyncMode"
        Me.SyncMode.Size = New System.Drawing.Size(86, 21)
        Me.SyncMode.TabIndex = 44
        Me.SyncMode.Text = "-"
        Me.SyncMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncMode.valrevexDisableBackColor = False
        Me.SyncMode.valrevexDisableText = False
        Me.SyncMode.valrevexDpName = "SyncMode"
        Me.SyncMode.valrevexGrpIndex = 1
        '
        'lblSyncMode
        '
        Me.lblSyncMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncMode.Location = New System.Drawing.Point(7, 39)
        Me.lblSyncMode.Name = "lblSyncMode"
        Me.lblSyncMode.Size = New System.Drawing.Size(129, 21)
        Me.lblSyncMode.TabIndex = 43
        Me.lblSyncMode.Text = "Timing Source"
        Me.lblSyncMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncMode.valrevexDpName = "SyncMode"
        Me.lblSyncMode.valrevexGrpIndex = 1
        '
        'SyncType
        '
        Me.SyncType.BackColor = System.Drawing.SystemColors.Window
        Me.SyncType.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SyncType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SyncType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncType.ForeColor = System.Drawing.Color.Black
        Me.SyncType.FormatToType = valrevexComboBox.FormatType.None
        Me.SyncType.ItemHeight = 13
        Me.SyncType.Location = New System.Drawing.Point(132, 17)
        Me.SyncType.Name = "SyncType"
        Me.SyncType.Size = New System.Drawing.Size(86, 21)
        Me.SyncType.TabIndex = 34
        Me.SyncType.valrevexDisableText = False
        Me.SyncType.valrevexDpAdditionalValue = Nothing
        Me.SyncType.valrevexDpMax = 0
        Me.SyncType.valrevexDpMin = 0
        Me.SyncType.valrevexDpName = "SyncType"
        Me.SyncType.valrevexGrpIndex = 1
        '
        'lblSyncType
        '
        Me.lblSyncType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncType.Location = New System.Drawing.Point(7, 17)
        Me.lblSyncType.Name = "lblSyncType"
        Me.lblSyncType.Size = New System.Drawing.Size(129, 21)
        Me.lblSyncType.TabIndex = 33
        Me.lblSyncType.Text = "Node Type"
        Me.lblSyncType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncType.valrevexDpName = "SyncType"
        Me.lblSyncType.valrevexGrpIndex = 1
        '
        'lblZ1state
        '
        Me.lblZ1state.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ1state.Location = New System.Drawing.Point(8, 61)
        Me.lblZ1state.Name = "lblZ1state"
        Me.lblZ1state.Size = New System.Drawing.Size(129, 21)
        Me.lblZ1state.TabIndex = 48
        Me.lblZ1state.Text = "Received CLKOK"
        Me.lblZ1state.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblZ1state.valrevexDpName = "ReceivedCLKOK"
        Me.lblZ1state.valrevexGrpIndex = 1
        '
        'lblPllVoltage
        '
        Me.lblPllVoltage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPllVoltage.Location = New System.Drawing.Point(7, 83)
        Me.lblPllVoltage.Name = "lblPllVoltage"
        Me.lblPllVoltage.Size = New System.Drawing.Size(137, 21)
        Me.lblPllVoltage.TabIndex = 47
        Me.lblPllVoltage.Text = "Transmit PLL Voltage"
        Me.lblPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPllVoltage.valrevexDpName = "PllVoltage"
        Me.lblPllVoltage.valrevexGrpIndex = 1
        '
        'grbOptics
        '
        Me.grbOptics.Controls.Add(Me.FotId)
        Me.grbOptics.Controls.Add(Me.lblFotId)
        Me.grbOptics.Controls.Add(Me.OpticLevelFail)
        Me.grbOptics.Controls.Add(Me.LaserCurrent)
        Me.grbOptics.Controls.Add(Me.OpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.OpticLevelAlm)
        Me.grbOptics.Controls.Add(Me.lblLaserCurrent)
        Me.grbOptics.Controls.Add(Me.lblOpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelFail)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelAlm)
        Me.grbOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOptics.Location = New System.Drawing.Point(4, 1)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(260, 130)
        Me.grbOptics.TabIndex = 0
        Me.grbOptics.TabStop = False
        Me.grbOptics.Text = " Fibre-Optic Transceiver"
        '
        'FotId
        '
        Me.FotId.BackColor = System.Drawing.SystemColors.Control
        Me.FotId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FotId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FotId.ForeColor = System.Drawing.Color.Black
        Me.FotId.FormatToType = valrevexLabel.FormatType.None
        Me.FotId.Location = New System.Drawing.Point(54, 105)
        Me.FotId.Name = "FotId"
        Me.FotId.Size = New System.Drawing.Size(198, 21)
        Me.FotId.TabIndex = 35
        Me.FotId.Text = "-"
        Me.FotId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FotId.valrevexDisableBackColor = False
        Me.FotId.valrevexDisableText = False
        Me.FotId.valrevexDpName = "FotId"
        Me.FotId.valrevexGrpIndex = 1
        '
        'lblFotId
        '
        Me.lblFotId.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotId.Location = New System.Drawing.Point(8, 105)
        Me.lblFotId.Name = "lblFotId"
        Me.lblFotId.Size = New System.Drawing.Size(56, 21)
        Me.lblFotId.TabIndex = 34
        Me.lblFotId.Text = "Type"
        Me.lblFotId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotId.valrevexDpName = "FotId"
        Me.lblFotId.valrevexGrpIndex = 1
        '
        'OpticLevelFail
        '
        Me.OpticLevelFail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelFail.Location = New System.Drawing.Point(152, 61)
        Me.OpticLevelFail.Name = "OpticLevelFail"
        Me.OpticLevelFail.Size = New System.Drawing.Size(100, 21)
        Me.OpticLevelFail.TabIndex = 33
        Me.OpticLevelFail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelFail.valrevexDpName = "OpticLevelFail"
        Me.OpticLevelFail.valrevexGrpIndex = 1
        '
        'LaserCurrent
        '
        Me.LaserCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.LaserCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LaserCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaserCurrent.ForeColor = System.Drawing.Color.Black
        Me.LaserCurrent.FormatToType = valrevexLabel.FormatType.None
        Me.LaserCurrent.Location = New System.Drawing.Point(152, 83)
        Me.LaserCurrent.Name = "LaserCurrent"
        Me.LaserCurrent.Size = New System.Drawing.Size(100, 21)
        Me.LaserCurrent.TabIndex = 29
        Me.LaserCurrent.Text = "-"
        Me.LaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LaserCurrent.valrevexDisableBackColor = False
        Me.LaserCurrent.valrevexDisableText = False
        Me.LaserCurrent.valrevexDpName = "LaserCurrent"
        Me.LaserCurrent.valrevexGrpIndex = 1
        '
        'OpticRcvLevel
        '
        Me.OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
        Me.OpticRcvLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRcvLevel.ForeColor = System.Drawing.Color.Black
        Me.OpticRcvLevel.FormatToType = valrevexLabel.FormatType.None
        Me.OpticRcvLevel.Location = New System.Drawing.Point(152, 17)
        Me.OpticRcvLevel.Name = "OpticRcvLevel"
        Me.OpticRcvLevel.Size = New System.Drawing.Size(100, 21)
        Me.OpticRcvLevel.TabIndex = 27
        Me.OpticRcvLevel.Text = "-"
        Me.OpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpticRcvLevel.valrevexDisableBackColor = True
        Me.OpticRcvLevel.valrevexDisableText = False
        Me.OpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        Me.OpticRcvLevel.valrevexGrpIndex = 1
        '
        'OpticLevelAlm
        '
        Me.OpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelAlm.Location = New System.Drawing.Point(152, 39)
        Me.OpticLevelAlm.Name = "OpticLevelAlm"
        Me.OpticLevelAlm.Size = New System.Drawing.Size(100, 21)
        Me.OpticLevelAlm.TabIndex = 25
        Me.OpticLevelAlm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelAlm.valrevexDpName = "OpticLevelAlm"
        Me.OpticLevelAlm.valrevexGrpIndex = 1
        '
        'lblLaserCurrent
        '
        Me.lblLaserCurrent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaserCurrent.Location = New System.Drawing.Point(8, 83)
        Me.lblLaserCurrent.Name = "lblLaserCurrent"
        Me.lblLaserCurrent.Size = New System.Drawing.Size(152, 21)
        Me.lblLaserCurrent.TabIndex = 32
        Me.lblLaserCurrent.Text = "Laser Current"
        Me.lblLaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLaserCurrent.valrevexDpName = "LaserCurrent"
        Me.lblLaserCurrent.valrevexGrpIndex = 1
        '
        'lblOpticRcvLevel
        '
        Me.lblOpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRcvLevel.Location = New System.Drawing.Point(8, 17)
        Me.lblOpticRcvLevel.Name = "lblOpticRcvLevel"
        Me.lblOpticRcvLevel.Size = New System.Drawing.Size(152, 21)
        Me.lblOpticRcvLevel.TabIndex = 28
        Me.lblOpticRcvLevel.Text = "Optic Receive Level"
        Me.lblOpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        Me.lblOpticRcvLevel.valrevexGrpIndex = 1
        '
        'lblOpticLevelFail
        '
        Me.lblOpticLevelFail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelFail.Location = New System.Drawing.Point(8, 61)
        Me.lblOpticLevelFail.Name = "lblOpticLevelFail"
        Me.lblOpticLevelFail.Size = New System.Drawing.Size(152, 21)
        Me.lblOpticLevelFail.TabIndex = 26
        Me.lblOpticLevelFail.Text = "Optic Level Fail @"
        Me.lblOpticLevelFail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelFail.valrevexDpName = "OpticLevelFail"
        Me.lblOpticLevelFail.valrevexGrpIndex = 1
        '
        'lblOpticLevelAlm
        '
        Me.lblOpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelAlm.Location = New System.Drawing.Point(8, 39)
        Me.lblOpticLevelAlm.Name = "lblOpticLevelAlm"
        Me.lblOpticLevelAlm.Size = New System.Drawing.Size(152, 21)
        Me.lblOpticLevelAlm.TabIndex = 24
        Me.lblOpticLevelAlm.Text = "Optic Level Alarm @"
        Me.lblOpticLevelAlm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelAlm.valrevexDpName = "OpticLevelAlm"
        Me.lblOpticLevelAlm.valrevexGrpIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.UnitStatus)
        Me.GroupBox4.Controls.Add(Me.lblUnitStatus)
        Me.GroupBox4.Controls.Add(Me.FotTemperature)
        Me.GroupBox4.Controls.Add(Me.lblFotTemperature)
        Me.GroupBox4.Controls.Add(Me.UnitTemperature)
        Me.GroupBox4.Controls.Add(Me.lblUnitTemperature)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(268, 112)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(224, 86)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(82, 17)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(136, 21)
        Me.UnitStatus.TabIndex = 32
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 17)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(120, 21)
        Me.lblUnitStatus.TabIndex = 29
        Me.lblUnitStatus.Text = "Unit Status "
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'FotTemperature
        '
        Me.FotTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.FotTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FotTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FotTemperature.ForeColor = System.Drawing.Color.Black
        Me.FotTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.FotTemperature.Location = New System.Drawing.Point(118, 39)
        Me.FotTemperature.Name = "FotTemperature"
        Me.FotTemperature.Size = New System.Drawing.Size(100, 21)
        Me.FotTemperature.TabIndex = 30
        Me.FotTemperature.Text = "-"
        Me.FotTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FotTemperature.valrevexDisableBackColor = False
        Me.FotTemperature.valrevexDisableText = False
        Me.FotTemperature.valrevexDpName = "FotTemperature"
        Me.FotTemperature.valrevexGrpIndex = 1
        '
        'lblFotTemperature
        '
        Me.lblFotTemperature.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotTemperature.Location = New System.Drawing.Point(8, 39)
        Me.lblFotTemperature.Name = "lblFotTemperature"
        Me.lblFotTemperature.Size = New System.Drawing.Size(117, 21)
        Me.lblFotTemperature.TabIndex = 31
        Me.lblFotTemperature.Text = "FOT Temperature"
        Me.lblFotTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotTemperature.valrevexDpName = "FotTemperature"
        Me.lblFotTemperature.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(118, 61)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(100, 21)
        Me.UnitTemperature.TabIndex = 31
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 61)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(120, 21)
        Me.lblUnitTemperature.TabIndex = 30
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'TabVT
        '
        Me.TabVT.Controls.Add(Me.grpVTinfo)
        Me.TabVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabVT.Location = New System.Drawing.Point(4, 21)
        Me.TabVT.Name = "TabVT"
        Me.TabVT.Size = New System.Drawing.Size(496, 375)
        Me.TabVT.TabIndex = 4
        Me.TabVT.Text = "VT Status"
        Me.TabVT.ToolTipText = "VT Information for Port-X"
        Me.TabVT.Visible = False
        '
        'grpVTinfo
        '
        Me.grpVTinfo.Controls.Add(Me.ColumnChNums)
        Me.grpVTinfo.Controls.Add(Me.lblvt)
        Me.grpVTinfo.Controls.Add(Me.VtJifPort)
        Me.grpVTinfo.Controls.Add(Me.VtJifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.VtType)
        Me.grpVTinfo.Controls.Add(Me.VtTest)
        Me.grpVTinfo.Controls.Add(Me.VtRdi)
        Me.grpVTinfo.Controls.Add(Me.VtOnline)
        Me.grpVTinfo.Controls.Add(Me.VtStatus)
        Me.grpVTinfo.Controls.Add(Me.lblVtTest)
        Me.grpVTinfo.Controls.Add(Me.lblVtRdi)
        Me.grpVTinfo.Controls.Add(Me.lblVtOnline)
        Me.grpVTinfo.Controls.Add(Me.lblVtStatus)
        Me.grpVTinfo.Controls.Add(Me.lblVtJifPort)
        Me.grpVTinfo.Controls.Add(Me.lblVtJifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.lblVtType)
        Me.grpVTinfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVTinfo.Location = New System.Drawing.Point(19, 2)
        Me.grpVTinfo.Name = "grpVTinfo"
        Me.grpVTinfo.Size = New System.Drawing.Size(461, 370)
        Me.grpVTinfo.TabIndex = 178
        Me.grpVTinfo.TabStop = False
        Me.grpVTinfo.Text = "VT Information for Port-X "
        '
        'ColumnChNums
        '
        Me.ColumnChNums.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnChNums.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnChNums.ItemHeight = 12
        Me.ColumnChNums.Location = New System.Drawing.Point(19, 30)
        Me.ColumnChNums.Name = "ColumnChNums"
        Me.ColumnChNums.NumberOfRows = 28
        Me.ColumnChNums.Prefix = ""
        Me.ColumnChNums.Size = New System.Drawing.Size(24, 337)
        Me.ColumnChNums.TabIndex = 628
        '
        'lblvt
        '
        Me.lblvt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt.Location = New System.Drawing.Point(18, 14)
        Me.lblvt.Name = "lblvt"
        Me.lblvt.Size = New System.Drawing.Size(27, 16)
        Me.lblvt.TabIndex = 301
        Me.lblvt.Text = "VT"
        Me.lblvt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtJifPort
        '
        Me.VtJifPort.BlockMode = False
        Me.VtJifPort.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtJifPort.ColumnHeight = 0
        Me.VtJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtJifPort.ItemHeight = 12
        Me.VtJifPort.Location = New System.Drawing.Point(353, 30)
        Me.VtJifPort.Name = "VtJifPort"
        Me.VtJifPort.NumberOfRows = 28
        Me.VtJifPort.ParentInfo = Nothing
        Me.VtJifPort.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtJifPort.Size = New System.Drawing.Size(42, 337)
        Me.VtJifPort.TabIndex = 185
        Me.VtJifPort.valrevexAppendRowNum = True
        Me.VtJifPort.valrevexDpName = "VtJifPort"
        Me.VtJifPort.valrevexGrpIndex = 5
        Me.VtJifPort.valrevexPortIndex = 0
        Me.VtJifPort.valrevexRowNumPrefix = "VT#"
        '
        'VtJifPortSlot
        '
        Me.VtJifPortSlot.BlockMode = False
        Me.VtJifPortSlot.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtJifPortSlot.ColumnHeight = 0
        Me.VtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtJifPortSlot.ItemHeight = 12
        Me.VtJifPortSlot.Location = New System.Drawing.Point(394, 30)
        Me.VtJifPortSlot.Name = "VtJifPortSlot"
        Me.VtJifPortSlot.NumberOfRows = 28
        Me.VtJifPortSlot.ParentInfo = Nothing
        Me.VtJifPortSlot.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtJifPortSlot.Size = New System.Drawing.Size(42, 337)
        Me.VtJifPortSlot.TabIndex = 184
        Me.VtJifPortSlot.valrevexAppendRowNum = True
        Me.VtJifPortSlot.valrevexDpName = "VtJifPortSlot"
        Me.VtJifPortSlot.valrevexGrpIndex = 5
        Me.VtJifPortSlot.valrevexPortIndex = 0
        Me.VtJifPortSlot.valrevexRowNumPrefix = "VT#"
        '
        'VtType
        '
        Me.VtType.BlockMode = False
        Me.VtType.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtType.ColumnHeight = 0
        Me.VtType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtType.ItemHeight = 12
        Me.VtType.Location = New System.Drawing.Point(276, 30)
        Me.VtType.Name = "VtType"
        Me.VtType.NumberOfRows = 28
        Me.VtType.ParentInfo = Nothing
        Me.VtType.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtType.Size = New System.Drawing.Size(78, 337)
        Me.VtType.TabIndex = 183
        Me.VtType.valrevexAppendRowNum = True
        Me.VtType.valrevexDpName = "VtType"
        Me.VtType.valrevexGrpIndex = 5
        Me.VtType.valrevexPortIndex = 0
        Me.VtType.valrevexRowNumPrefix = "VT#"
        '
        'VtTest
        '
        Me.VtTest.BlockMode = False
        Me.VtTest.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtTest.ColumnHeight = 0
        Me.VtTest.EnableCustomColors = True
        Me.VtTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTest.ItemHeight = 12
        Me.VtTest.Location = New System.Drawing.Point(227, 30)
        Me.VtTest.Name = "VtTest"
        Me.VtTest.NumberOfRows = 28
        Me.VtTest.ParentInfo = Nothing
        Me.VtTest.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtTest.Size = New System.Drawing.Size(50, 337)
        Me.VtTest.TabIndex = 182
        Me.VtTest.valrevexAppendRowNum = True
        Me.VtTest.valrevexDpName = "VtTest"
        Me.VtTest.valrevexGrpIndex = 5
        Me.VtTest.valrevexPortIndex = 0
        Me.VtTest.valrevexRowNumPrefix = "VT#"
        '
        'VtRdi
        '
        Me.VtRdi.BlockMode = False
        Me.VtRdi.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtRdi.ColumnHeight = 0
        Me.VtRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtRdi.ItemHeight = 12
        Me.VtRdi.Location = New System.Drawing.Point(199, 30)
        Me.VtRdi.Name = "VtRdi"
        Me.VtRdi.NumberOfRows = 28
        Me.VtRdi.ParentInfo = Nothing
        Me.VtRdi.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtRdi.Size = New System.Drawing.Size(29, 337)
        Me.VtRdi.TabIndex = 181
        Me.VtRdi.valrevexAppendRowNum = True
        Me.VtRdi.valrevexDpName = "VtRdi"
        Me.VtRdi.valrevexGrpIndex = 5
        Me.VtRdi.valrevexPortIndex = 0
        Me.VtRdi.valrevexRowNumPrefix = "VT#"
        '
        'VtOnline
        '
        Me.VtOnline.BlockMode = False
        Me.VtOnline.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtOnline.ColumnHeight = 0
        Me.VtOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtOnline.ItemHeight = 12
        Me.VtOnline.Location = New System.Drawing.Point(128, 30)
        Me.VtOnline.Name = "VtOnline"
        Me.VtOnline.NumberOfRows = 28
        Me.VtOnline.ParentInfo = Nothing
        Me.VtOnline.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtOnline.Size = New System.Drawing.Size(72, 337)
        Me.VtOnline.TabIndex = 180
        Me.VtOnline.valrevexAppendRowNum = True
        Me.VtOnline.valrevexDpName = "VtOnline"
        Me.VtOnline.valrevexGrpIndex = 5
        Me.VtOnline.valrevexPortIndex = 0
        Me.VtOnline.valrevexRowNumPrefix = "VT#"
        '
        'VtStatus
        '
        Me.VtStatus.BlockMode = False
        Me.VtStatus.CbwMode = Global.VALREVEX.CbwModes.UseMap
        Me.VtStatus.ColumnHeight = 0
        Me.VtStatus.EnableCustomColors = True
        Me.VtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus.ItemHeight = 12
        Me.VtStatus.Location = New System.Drawing.Point(44, 30)
        Me.VtStatus.Name = "VtStatus"
        Me.VtStatus.NumberOfRows = 28
        Me.VtStatus.ParentInfo = Nothing
        Me.VtStatus.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtStatus.Size = New System.Drawing.Size(86, 337)
        Me.VtStatus.TabIndex = 179
        Me.VtStatus.valrevexAppendRowNum = True
        Me.VtStatus.valrevexDpName = "VtStatus"
        Me.VtStatus.valrevexGrpIndex = 5
        Me.VtStatus.valrevexPortIndex = 0
        Me.VtStatus.valrevexRowNumPrefix = "VT#"
        '
        'lblVtTest
        '
        Me.lblVtTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtTest.Location = New System.Drawing.Point(227, 14)
        Me.lblVtTest.Name = "lblVtTest"
        Me.lblVtTest.Size = New System.Drawing.Size(50, 17)
        Me.lblVtTest.TabIndex = 189
        Me.lblVtTest.Text = "Test"
        Me.lblVtTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtTest.valrevexDpName = "VtTest"
        Me.lblVtTest.valrevexGrpIndex = 5
        '
        'lblVtRdi
        '
        Me.lblVtRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtRdi.Location = New System.Drawing.Point(199, 14)
        Me.lblVtRdi.Name = "lblVtRdi"
        Me.lblVtRdi.Size = New System.Drawing.Size(29, 17)
        Me.lblVtRdi.TabIndex = 188
        Me.lblVtRdi.Text = "RDI"
        Me.lblVtRdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtRdi.valrevexDpName = "VtRdi"
        Me.lblVtRdi.valrevexGrpIndex = 5
        '
        'lblVtOnline
        '
        Me.lblVtOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtOnline.Location = New System.Drawing.Point(130, 14)
        Me.lblVtOnline.Name = "lblVtOnline"
        Me.lblVtOnline.Size = New System.Drawing.Size(72, 17)
        Me.lblVtOnline.TabIndex = 187
        Me.lblVtOnline.Text = "On-Line"
        Me.lblVtOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtOnline.valrevexDpName = "VtOnline"
        Me.lblVtOnline.valrevexGrpIndex = 5
        '
        'lblVtStatus
        '
        Me.lblVtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtStatus.Location = New System.Drawing.Point(42, 14)
        Me.lblVtStatus.Name = "lblVtStatus"
        Me.lblVtStatus.Size = New System.Drawing.Size(86, 17)
        Me.lblVtStatus.TabIndex = 186
        Me.lblVtStatus.Text = "Status"
        Me.lblVtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtStatus.valrevexDpName = "VtStatus"
        Me.lblVtStatus.valrevexGrpIndex = 5
        '
        'lblVtJifPort
        '
        Me.lblVtJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPort.Location = New System.Drawing.Point(353, 14)
        Me.lblVtJifPort.Name = "lblVtJifPort"
        Me.lblVtJifPort.Size = New System.Drawing.Size(48, 17)
        Me.lblVtJifPort.TabIndex = 191
        Me.lblVtJifPort.Text = "JIFport"
        Me.lblVtJifPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPort.valrevexDpName = "VtJifPort"
        Me.lblVtJifPort.valrevexGrpIndex = 5
        '
        'lblVtJifPortSlot
        '
        Me.lblVtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPortSlot.Location = New System.Drawing.Point(394, 14)
        Me.lblVtJifPortSlot.Name = "lblVtJifPortSlot"
        Me.lblVtJifPortSlot.Size = New System.Drawing.Size(42, 17)
        Me.lblVtJifPortSlot.TabIndex = 192
        Me.lblVtJifPortSlot.Text = "Slot"
        Me.lblVtJifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPortSlot.valrevexDpName = "VtJifPortSlot"
        Me.lblVtJifPortSlot.valrevexGrpIndex = 5
        '
        'lblVtType
        '
        Me.lblVtType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtType.Location = New System.Drawing.Point(276, 14)
        Me.lblVtType.Name = "lblVtType"
        Me.lblVtType.Size = New System.Drawing.Size(78, 17)
        Me.lblVtType.TabIndex = 190
        Me.lblVtType.Text = "Unit"
        Me.lblVtType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtType.valrevexDpName = "VtType"
        Me.lblVtType.valrevexGrpIndex = 5
        '
        'TabHistory
        '
        Me.TabHistory.Controls.Add(Me.grpB2Hist)
        Me.TabHistory.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabHistory.Location = New System.Drawing.Point(4, 21)
        Me.TabHistory.Name = "TabHistory"
        Me.TabHistory.Size = New System.Drawing.Size(496, 375)
        Me.TabHistory.TabIndex = 2
        Me.TabHistory.Text = "History"
        Me.TabHistory.ToolTipText = "B2 Code Violation History"
        Me.TabHistory.Visible = False
        '
        'grpB2Hist
        '
        Me.grpB2Hist.Controls.Add(Me.ValrevexLabel2)
        Me.grpB2Hist.Controls.Add(Me.ValrevexHeader2)
        Me.grpB2Hist.Controls.Add(Me.ErrorHist)
        Me.grpB2Hist.Controls.Add(Me.ValrevexCheckBox2)
        Me.grpB2Hist.Controls.Add(Me.B1CellPeriod)
        Me.grpB2Hist.Controls.Add(Me.lblB1CellPeriod)
        Me.grpB2Hist.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpB2Hist.Location = New System.Drawing.Point(23, 21)
        Me.grpB2Hist.Name = "grpB2Hist"
        Me.grpB2Hist.Size = New System.Drawing.Size(447, 326)
        Me.grpB2Hist.TabIndex = 0
        Me.grpB2Hist.TabStop = False
        Me.grpB2Hist.Text = " Line Layer Code Violation History"
        '
        'ValrevexLabel2
        '
        Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel2.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel2.Location = New System.Drawing.Point(143, 259)
        Me.ValrevexLabel2.Name = "ValrevexLabel2"
        Me.ValrevexLabel2.Size = New System.Drawing.Size(193, 21)
        Me.ValrevexLabel2.TabIndex = 333
        Me.ValrevexLabel2.Text = "-"
        Me.ValrevexLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel2.valrevexDisableBackColor = True
        Me.ValrevexLabel2.valrevexDisableText = False
        Me.ValrevexLabel2.valrevexDpName = "TimeLeft"
        Me.ValrevexLabel2.valrevexGrpIndex = 3
        '
        'ValrevexHeader2
        '
        Me.ValrevexHeader2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader2.Location = New System.Drawing.Point(23, 259)
        Me.ValrevexHeader2.Name = "ValrevexHeader2"
        Me.ValrevexHeader2.Size = New System.Drawing.Size(136, 21)
        Me.ValrevexHeader2.TabIndex = 334
        Me.ValrevexHeader2.Text = "Next Table Update:"
        Me.ValrevexHeader2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader2.valrevexDpName = "TimeLeft"
        Me.ValrevexHeader2.valrevexGrpIndex = 3
        '
        'ErrorHist
        '
        Me.ErrorHist.CellWidth = 50
        Me.ErrorHist.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorHist.GridSize = New System.Drawing.Point(8, 16)
        Me.ErrorHist.ItemHeight = 14
        Me.ErrorHist.Location = New System.Drawing.Point(23, 27)
        Me.ErrorHist.Name = "ErrorHist"
        Me.ErrorHist.SelectedColor = System.Drawing.Color.LightYellow
        Me.ErrorHist.Size = New System.Drawing.Size(401, 225)
        Me.ErrorHist.TabIndex = 332
        Me.ErrorHist.valrevexDpCellComplete = "CellComplete"
        Me.ErrorHist.valrevexDpCellHist = "CellHistory"
        Me.ErrorHist.valrevexDpCellPeriod = "CellPeriod"
        Me.ErrorHist.valrevexDpCellStart = "CellStart"
        Me.ErrorHist.valrevexGrpIndex = 3
        '
        'ValrevexCheckBox2
        '
        Me.ValrevexCheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ValrevexCheckBox2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox2.Location = New System.Drawing.Point(338, 293)
        Me.ValrevexCheckBox2.Name = "ValrevexCheckBox2"
        Me.ValrevexCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox2.Size = New System.Drawing.Size(82, 22)
        Me.ValrevexCheckBox2.TabIndex = 325
        Me.ValrevexCheckBox2.Text = "Clear History"
        Me.ValrevexCheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox2.UseVisualStyleBackColor = False
        Me.ValrevexCheckBox2.valrevexDisableBackColor = False
        Me.ValrevexCheckBox2.valrevexDisableText = False
        Me.ValrevexCheckBox2.valrevexDpName = "ClrB2History"
        Me.ValrevexCheckBox2.valrevexGrpIndex = 1
        '
        'B1CellPeriod
        '
        Me.B1CellPeriod.BackColor = System.Drawing.SystemColors.Window
        Me.B1CellPeriod.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.B1CellPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.B1CellPeriod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1CellPeriod.ForeColor = System.Drawing.Color.Black
        Me.B1CellPeriod.FormatToType = valrevexComboBox.FormatType.None
        Me.B1CellPeriod.ItemHeight = 13
        Me.B1CellPeriod.Location = New System.Drawing.Point(87, 294)
        Me.B1CellPeriod.MaxDropDownItems = 15
        Me.B1CellPeriod.Name = "B1CellPeriod"
        Me.B1CellPeriod.Size = New System.Drawing.Size(90, 21)
        Me.B1CellPeriod.TabIndex = 210
        Me.B1CellPeriod.valrevexDisableText = False
        Me.B1CellPeriod.valrevexDpAdditionalValue = Nothing
        Me.B1CellPeriod.valrevexDpMax = 0
        Me.B1CellPeriod.valrevexDpMin = 0
        Me.B1CellPeriod.valrevexDpName = "CellPeriod"
        Me.B1CellPeriod.valrevexGrpIndex = 1
        '
        'lblB1CellPeriod
        '
        Me.lblB1CellPeriod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1CellPeriod.Location = New System.Drawing.Point(24, 295)
        Me.lblB1CellPeriod.Name = "lblB1CellPeriod"
        Me.lblB1CellPeriod.Size = New System.Drawing.Size(62, 20)
        Me.lblB1CellPeriod.TabIndex = 211
        Me.lblB1CellPeriod.Text = "Cell Period"
        Me.lblB1CellPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblB1CellPeriod.valrevexDpName = "CellPeriod"
        Me.lblB1CellPeriod.valrevexGrpIndex = 1
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tabUnit)
        Me.MainTabControl.Controls.Add(Me.tabTsi)
        Me.MainTabControl.Controls.Add(Me.tabJifPorts)
        Me.MainTabControl.Controls.Add(Me.TabVT)
        Me.MainTabControl.Controls.Add(Me.TabHistory)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.ItemSize = New System.Drawing.Size(42, 17)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 22)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(516, 400)
        Me.MainTabControl.TabIndex = 16
        Me.MainTabControl.Visible = False
        '
        'tabTsi
        '
        Me.tabTsi.Controls.Add(Me.ValrevexLabel97)
        Me.tabTsi.Controls.Add(Me.ValrevexLabel98)
        Me.tabTsi.Controls.Add(Me.valrevexModeZ)
        Me.tabTsi.Controls.Add(Me.valrevexModeY)
        Me.tabTsi.Controls.Add(Me.Label35)
        Me.tabTsi.Controls.Add(Me.Label30)
        Me.tabTsi.Controls.Add(Me.Label16)
        Me.tabTsi.Controls.Add(Me.ctlTsiOc3)
        Me.tabTsi.Location = New System.Drawing.Point(4, 21)
        Me.tabTsi.Name = "tabTsi"
        Me.tabTsi.Size = New System.Drawing.Size(496, 375)
        Me.tabTsi.TabIndex = 6
        Me.tabTsi.Text = "TSI"
        Me.tabTsi.ToolTipText = "OC-3 Port Assignments"
        '
        'ValrevexLabel97
        '
        Me.ValrevexLabel97.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel97.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel97.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel97.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel97.Location = New System.Drawing.Point(352, 15)
        Me.ValrevexLabel97.Name = "ValrevexLabel97"
        Me.ValrevexLabel97.Size = New System.Drawing.Size(88, 18)
        Me.ValrevexLabel97.TabIndex = 48
        Me.ValrevexLabel97.Text = "-"
        Me.ValrevexLabel97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel97.valrevexDisableBackColor = False
        Me.ValrevexLabel97.valrevexDisableText = False
        Me.ValrevexLabel97.valrevexDpArrayIndex = 1
        Me.ValrevexLabel97.valrevexDpName = "SpeStatus"
        Me.ValrevexLabel97.valrevexGrpIndex = 4
        '
        'ValrevexLabel98
        '
        Me.ValrevexLabel98.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel98.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel98.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel98.Location = New System.Drawing.Point(210, 15)
        Me.ValrevexLabel98.Name = "ValrevexLabel98"
        Me.ValrevexLabel98.Size = New System.Drawing.Size(88, 18)
        Me.ValrevexLabel98.TabIndex = 47
        Me.ValrevexLabel98.Text = "-"
        Me.ValrevexLabel98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel98.valrevexDisableBackColor = False
        Me.ValrevexLabel98.valrevexDisableText = False
        Me.ValrevexLabel98.valrevexDpName = "SpeStatus"
        Me.ValrevexLabel98.valrevexGrpIndex = 4
        '
        'valrevexModeZ
        '
        Me.valrevexModeZ.BackColor = System.Drawing.SystemColors.Window
        Me.valrevexModeZ.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.valrevexModeZ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.valrevexModeZ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valrevexModeZ.ForeColor = System.Drawing.Color.Black
        Me.valrevexModeZ.FormatToType = valrevexComboBox.FormatType.None
        Me.valrevexModeZ.ItemHeight = 13
        Me.valrevexModeZ.Location = New System.Drawing.Point(352, 34)
        Me.valrevexModeZ.Name = "valrevexModeZ"
        Me.valrevexModeZ.Size = New System.Drawing.Size(88, 21)
        Me.valrevexModeZ.TabIndex = 46
        Me.valrevexModeZ.valrevexDisableText = False
        Me.valrevexModeZ.valrevexDpAdditionalValue = Nothing
        Me.valrevexModeZ.valrevexDpArrayIndex = 1
        Me.valrevexModeZ.valrevexDpMax = 0
        Me.valrevexModeZ.valrevexDpMin = 0
        Me.valrevexModeZ.valrevexDpName = "SpeMode"
        Me.valrevexModeZ.valrevexGrpIndex = 2
        '
        'valrevexModeY
        '
        Me.valrevexModeY.BackColor = System.Drawing.SystemColors.Window
        Me.valrevexModeY.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.valrevexModeY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.valrevexModeY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valrevexModeY.ForeColor = System.Drawing.Color.Black
        Me.valrevexModeY.FormatToType = valrevexComboBox.FormatType.None
        Me.valrevexModeY.ItemHeight = 13
        Me.valrevexModeY.Location = New System.Drawing.Point(210, 34)
        Me.valrevexModeY.Name = "valrevexModeY"
        Me.valrevexModeY.Size = New System.Drawing.Size(88, 21)
        Me.valrevexModeY.TabIndex = 45
        Me.valrevexModeY.valrevexDisableText = False
        Me.valrevexModeY.valrevexDpAdditionalValue = Nothing
        Me.valrevexModeY.valrevexDpMax = 0
        Me.valrevexModeY.valrevexDpMin = 0
        Me.valrevexModeY.valrevexDpName = "SpeMode"
        Me.valrevexModeY.valrevexGrpIndex = 2
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(68, 41)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 12)
        Me.Label35.TabIndex = 44
        Me.Label35.Text = "SPE-X"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(352, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 12)
        Me.Label30.TabIndex = 43
        Me.Label30.Text = "SPEport-Z"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(210, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 12)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "SPEport-Y"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ctlTsiOc3
        '
        Me.ctlTsiOc3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctlTsiOc3.Location = New System.Drawing.Point(43, 56)
        Me.ctlTsiOc3.Name = "valrevexTsiOc3"
        Me.ctlTsiOc3.Size = New System.Drawing.Size(397, 309)
        Me.ctlTsiOc3.TabIndex = 0
        Me.ctlTsiOc3.valrevexDpName = "TsiX"
        Me.ctlTsiOc3.valrevexGrpIndex = 2
        '
        'tabJifPorts
        '
        Me.tabJifPorts.Controls.Add(Me.grpPortX)
        Me.tabJifPorts.Location = New System.Drawing.Point(4, 21)
        Me.tabJifPorts.Name = "tabJifPorts"
        Me.tabJifPorts.Size = New System.Drawing.Size(508, 375)
        Me.tabJifPorts.TabIndex = 5
        Me.tabJifPorts.Text = "JIFports"
        Me.tabJifPorts.ToolTipText = "JIFport assignments for Port-X VTs"
        '
        'grpPortX
        '
        Me.grpPortX.Controls.Add(Me.ctlJifPort)
        Me.grpPortX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPortX.Location = New System.Drawing.Point(0, 26)
        Me.grpPortX.Name = "grpPortX"
        Me.grpPortX.Size = New System.Drawing.Size(504, 298)
        Me.grpPortX.TabIndex = 1
        Me.grpPortX.TabStop = False
        Me.grpPortX.Text = "JIFport Assignments"
        '
        'ctlJifPort
        '
        Me.ctlJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctlJifPort.Location = New System.Drawing.Point(4, 20)
        Me.ctlJifPort.Name = "ValrevexJIFport"
        Me.ctlJifPort.Size = New System.Drawing.Size(497, 256)
        Me.ctlJifPort.TabIndex = 3
        Me.ctlJifPort.valrevexConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.VCVT
        Me.ctlJifPort.valrevexDpName = "VtAssign"
        Me.ctlJifPort.valrevexGrpIndex = 1
        Me.ctlJifPort.valrevexUnitType = valrevexJIFport.UnitType.OC3
        Me.ctlJifPort.vciuseInitDp = True
        '
        'OC3
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "OC3"
        Me.Size = New System.Drawing.Size(516, 470)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.tabUnit.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbSonet.ResumeLayout(False)
        Me.grbOptics.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabVT.ResumeLayout(False)
        Me.grpVTinfo.ResumeLayout(False)
        Me.TabHistory.ResumeLayout(False)
        Me.grpB2Hist.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.tabTsi.ResumeLayout(False)
        Me.tabJifPorts.ResumeLayout(False)
        Me.grpPortX.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ctlTsiOc3 As valrevexTsiOC3
    Friend WithEvents ctlJifPort As valrevexJIFport
End Class
