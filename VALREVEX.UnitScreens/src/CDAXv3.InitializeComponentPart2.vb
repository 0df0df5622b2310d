Imports ValrevexControls.valrevexPictureBox
Imports ValrevexControls.valrevexLabel
Imports ValrevexControls.valrevexCheckBox
Imports ValrevexControls.valrevexNumericDropDown
Imports ValrevexControls.valrevexLine
Imports ValrevexControls.valrevexNumericUpDown
Imports ValrevexControls.valrevexTextBox
Imports ValrevexControls.valrevexHeader
Imports ValrevexControls.valrevexButton
Imports ValrevexControls.valrevexComboBox
Imports ValrevexControls.valrevexLamp

Partial Public Class CDAXv3
Inherits UnitBaseControl
'------ This portion of code maintains the original structure of Designer Components
#Region " Component Designer generated code "

''' <summary>
''' Initialize modules
''' </summary>
''' <remarks></remarks>
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart2()

    'ForceR
    ForceR.BackColor = System.Drawing.SystemColors.Control
    ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    ForceR.ForeColor = System.Drawing.Color.Black
    ForceR.FormatToType = valrevexComboBox.FormatType.None
    ForceR.ItemHeight = AlertsGroupIndex
    Me.ForceR.Location = New System.Drawing.Point(210, 105)
    Me.ForceR.MaxDropDownItems = 15
    Me.ForceR.Name = "ForceR"
    Me.ForceR.Size = New System.Drawing.Size(104, m_E1Option)
    Me.ForceR.TabIndex = 100
    ForceR.Text = "-"
    ForceR.ValuesToDiscard = Nothing
    ForceR.ValuesToKeep = Nothing
    ForceR.valrevexDisableText = True
    ForceR.valrevexDpAdditionalValue = Nothing
    ForceR.valrevexDpArrayIndex = 1
    ForceR.valrevexDpMax = 0
    ForceR.valrevexDpMin = 0
    ForceR.valrevexDpName = "XpForce"
    ForceR.valrevexGrpIndex = 1
    'ForceS
    ForceS.BackColor = System.Drawing.SystemColors.Control
    ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    ForceS.ForeColor = System.Drawing.Color.Black
    ForceS.FormatToType = valrevexComboBox.FormatType.None
    ForceS.ItemHeight = AlertsGroupIndex
    Me.ForceS.Location = New System.Drawing.Point(100, 105)
    Me.ForceS.MaxDropDownItems = 15
    Me.ForceS.Name = "ForceS"
    Me.ForceS.Size = New System.Drawing.Size(104, m_E1Option)
    Me.ForceS.TabIndex = 99
    ForceS.Text = "-"
    ForceS.ValuesToDiscard = Nothing
    ForceS.ValuesToKeep = Nothing
    ForceS.valrevexDisableText = True
    ForceS.valrevexDpAdditionalValue = Nothing
    ForceS.valrevexDpMax = 0
    ForceS.valrevexDpMin = 0
    ForceS.valrevexDpName = "XpForce"
    ForceS.valrevexGrpIndex = 1
    'lblForce
    lblForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblForce.Location = New System.Drawing.Point(6, 105)
    Me.lblForce.Name = "lblForce"
    Me.lblForce.Size = New System.Drawing.Size(88, 18)
    Me.lblForce.TabIndex = 98
    lblForce.Text = "Force Off-line"
    lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    lblForce.valrevexDpName = "XpForce"
    lblForce.valrevexGrpIndex = 1
    'OutputP
    OutputP.BackColor = System.Drawing.SystemColors.Control
    OutputP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    OutputP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    OutputP.ForeColor = System.Drawing.Color.Black
    OutputP.FormatToType = valrevexLabel.FormatType.None
    Me.OutputP.Location = New System.Drawing.Point(430, 64)
    Me.OutputP.Name = "OutputP"
    Me.OutputP.Size = New System.Drawing.Size(104, 19)
    Me.OutputP.TabIndex = 87
    OutputP.Text = "-"
    OutputP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    OutputP.valrevexDisableBackColor = False
    OutputP.valrevexDisableText = False
    OutputP.valrevexDpName = "XpOutputP"
    OutputP.valrevexGrpIndex = 1
    'StatusP
    StatusP.BackColor = System.Drawing.SystemColors.Control
    StatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    StatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    StatusP.ForeColor = System.Drawing.Color.Black
    StatusP.FormatToType = valrevexLabel.FormatType.None
    Me.StatusP.Location = New System.Drawing.Point(430, 44)
    Me.StatusP.Name = "StatusP"
    Me.StatusP.Size = New System.Drawing.Size(104, 19)
    Me.StatusP.TabIndex = 82
    StatusP.Text = "-"
    StatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    StatusP.valrevexDisableBackColor = False
    StatusP.valrevexDisableText = False
    StatusP.valrevexDpName = "XpStatusP"
    StatusP.valrevexGrpIndex = 1
    'OutputQ
    OutputQ.BackColor = System.Drawing.SystemColors.Control
    OutputQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    OutputQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    OutputQ.ForeColor = System.Drawing.Color.Black
    OutputQ.FormatToType = valrevexLabel.FormatType.None
    Me.OutputQ.Location = New System.Drawing.Point(320, 64)
    Me.OutputQ.Name = "OutputQ"
    Me.OutputQ.Size = New System.Drawing.Size(104, 19)
    Me.OutputQ.TabIndex = 86
    OutputQ.Text = "-"
    OutputQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    OutputQ.valrevexDisableBackColor = False
    OutputQ.valrevexDisableText = False
    OutputQ.valrevexDpName = "XpOutputQ"
    OutputQ.valrevexGrpIndex = 1
    'StatusQ
    StatusQ.BackColor = System.Drawing.SystemColors.Control
    StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    StatusQ.ForeColor = System.Drawing.Color.Black
    StatusQ.FormatToType = valrevexLabel.FormatType.None
    Me.StatusQ.Location = New System.Drawing.Point(320, 44)
    Me.StatusQ.Name = "StatusQ"
    Me.StatusQ.Size = New System.Drawing.Size(104, 19)
    Me.StatusQ.TabIndex = 81
    StatusQ.Text = "-"
    StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    StatusQ.valrevexDisableBackColor = False
    StatusQ.valrevexDisableText = False
    StatusQ.valrevexDpName = "XpStatusQ"
    StatusQ.valrevexGrpIndex = 1
    'OutputR
    OutputR.BackColor = System.Drawing.SystemColors.Control
    OutputR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    OutputR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    OutputR.ForeColor = System.Drawing.Color.Black
    OutputR.FormatToType = valrevexLabel.FormatType.None
    Me.OutputR.Location = New System.Drawing.Point(210, 64)
    Me.OutputR.Name = "OutputR"
    Me.OutputR.Size = New System.Drawing.Size(104, 19)
    Me.OutputR.TabIndex = 85
    OutputR.Text = "-"
    OutputR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    OutputR.valrevexDisableBackColor = False
    OutputR.valrevexDisableText = False
    OutputR.valrevexDpName = "XpOutputR"
    OutputR.valrevexGrpIndex = 1
    'StatusR
    StatusR.BackColor = System.Drawing.SystemColors.Control
    StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    StatusR.ForeColor = System.Drawing.Color.Black
    StatusR.FormatToType = valrevexLabel.FormatType.None
    Me.StatusR.Location = New System.Drawing.Point(210, 44)
    Me.StatusR.Name = "StatusR"
    Me.StatusR.Size = New System.Drawing.Size(104, 19)
    Me.StatusR.TabIndex = 80
    StatusR.Text = "-"
    StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    StatusR.valrevexDisableBackColor = False
    StatusR.valrevexDisableText = False
    StatusR.valrevexDpName = "XpStatusR"
    StatusR.valrevexGrpIndex = 1
    'OutputS
    OutputS.BackColor = System.Drawing.SystemColors.Control
    OutputS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    OutputS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    OutputS.ForeColor = System.Drawing.Color.Black
    OutputS.FormatToType = valrevexLabel.FormatType.None
    Me.OutputS.Location = New System.Drawing.Point(100, 64)
    Me.OutputS.Name = "OutputS"
    Me.OutputS.Size = New System.Drawing.Size(104, 19)
    Me.OutputS.TabIndex = 84
    OutputS.Text = "-"
    OutputS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    OutputS.valrevexDisableBackColor = False
    OutputS.valrevexDisableText = False
    OutputS.valrevexDpName = "XpOutputS"
    OutputS.valrevexGrpIndex = 1
    'StatusS
    StatusS.BackColor = System.Drawing.SystemColors.Control
    StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    StatusS.ForeColor = System.Drawing.Color.Black
    StatusS.FormatToType = valrevexLabel.FormatType.None
    Me.StatusS.Location = New System.Drawing.Point(100, 44)
    Me.StatusS.Name = "StatusS"
    Me.StatusS.Size = New System.Drawing.Size(104, 19)
    Me.StatusS.TabIndex = 79
    StatusS.Text = "-"
    StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    StatusS.valrevexDisableBackColor = False
    StatusS.valrevexDisableText = False
    StatusS.valrevexDpName = "XpStatusS"
    StatusS.valrevexGrpIndex = 1
    'lblJvtP
    lblJvtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblJvtP.Location = New System.Drawing.Point(430, 10)
    Me.lblJvtP.Name = "lblJvtP"
    Me.lblJvtP.Size = New System.Drawing.Size(104, AlertsGroupIndex)
    Me.lblJvtP.TabIndex = 580
    lblJvtP.Text = "Port P"
    lblJvtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    'lblJvtQ
    lblJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblJvtQ.Location = New System.Drawing.Point(320, 10)
    Me.lblJvtQ.Name = "lblJvtQ"
    Me.lblJvtQ.Size = New System.Drawing.Size(104, AlertsGroupIndex)
    Me.lblJvtQ.TabIndex = 579
    lblJvtQ.Text = "Port Q"
    lblJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    'lblJvtR
    lblJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblJvtR.Location = New System.Drawing.Point(210, 10)
    Me.lblJvtR.Name = "lblJvtR"
    Me.lblJvtR.Size = New System.Drawing.Size(104, AlertsGroupIndex)
    Me.lblJvtR.TabIndex = 578
    lblJvtR.Text = "Port R"
    lblJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    'lblJvtS
    lblJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblJvtS.Location = New System.Drawing.Point(100, 10)
    Me.lblJvtS.Name = "lblJvtS"
    Me.lblJvtS.Size = New System.Drawing.Size(104, AlertsGroupIndex)
    Me.lblJvtS.TabIndex = 577
    lblJvtS.Text = "Port S"
    lblJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    'lblStatus
    lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblStatus.Location = New System.Drawing.Point(6, 44)
    Me.lblStatus.Name = "lblStatus"
    Me.lblStatus.Size = New System.Drawing.Size(88, 19)
    Me.lblStatus.TabIndex = 78
    lblStatus.Text = "Status"
    lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    lblStatus.valrevexDpName = "XpStatusS"
    lblStatus.valrevexGrpIndex = 1
    'lblOutput
    lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblOutput.Location = New System.Drawing.Point(6, 64)
    Me.lblOutput.Name = "lblOutput"
    Me.lblOutput.Size = New System.Drawing.Size(88, 19)
    Me.lblOutput.TabIndex = 83
    lblOutput.Text = "Output"
    lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    lblOutput.valrevexDpName = "XpOutputS"
    lblOutput.valrevexGrpIndex = 1
    'lblSoy
    lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSoy.Location = New System.Drawing.Point(6, 126)
    Me.lblSoy.Name = "lblSoy"
    Me.lblSoy.Size = New System.Drawing.Size(88, 18)
    Me.lblSoy.TabIndex = 93
    lblSoy.Text = "Switch on RDI"
    lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    lblSoy.valrevexDpName = "XpSOY"
    lblSoy.valrevexGrpIndex = 1
    'lblPriority
    lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPriority.Location = New System.Drawing.Point(6, 84)
    Me.lblPriority.Name = "lblPriority"
    Me.lblPriority.Size = New System.Drawing.Size(88, 18)
    Me.lblPriority.TabIndex = 88
    lblPriority.Text = "Priority"
    lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    lblPriority.valrevexDpName = "XpPriority"
    lblPriority.valrevexGrpIndex = 1
    'XpTestP
    XpTestP.BackColor = System.Drawing.Color.LightSkyBlue
    XpTestP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    XpTestP.Font = New System.Drawing.Font("Tahoma", 8.25!)
    XpTestP.ForeColor = System.Drawing.Color.Black
    Me.XpTestP.Location = New System.Drawing.Point(522, NumOfRowsT1)
    Me.XpTestP.Name = "XpTestP"
    Me.XpTestP.Size = New System.Drawing.Size(12, 19)
    Me.XpTestP.TabIndex = 584
    XpTestP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    XpTestP.Visible = False
    'XpTestQ
    XpTestQ.BackColor = System.Drawing.Color.LightSkyBlue
    XpTestQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    XpTestQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
    XpTestQ.ForeColor = System.Drawing.Color.Black
    Me.XpTestQ.Location = New System.Drawing.Point(412, NumOfRowsT1)
    Me.XpTestQ.Name = "XpTestQ"
    Me.XpTestQ.Size = New System.Drawing.Size(12, 19)
    Me.XpTestQ.TabIndex = 583
    XpTestQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    XpTestQ.Visible = False
    'XpTestR
    XpTestR.BackColor = System.Drawing.Color.LightSkyBlue
    XpTestR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    XpTestR.Font = New System.Drawing.Font("Tahoma", 8.25!)
    XpTestR.ForeColor = System.Drawing.Color.Black
    Me.XpTestR.Location = New System.Drawing.Point(302, NumOfRowsT1)
    Me.XpTestR.Name = "XpTestR"
    Me.XpTestR.Size = New System.Drawing.Size(12, 19)
    Me.XpTestR.TabIndex = 582
    XpTestR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    XpTestR.Visible = False
    'XpTestS
    XpTestS.BackColor = System.Drawing.Color.LightSkyBlue
    XpTestS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    XpTestS.Font = New System.Drawing.Font("Tahoma", 8.25!)
    XpTestS.ForeColor = System.Drawing.Color.Black
    Me.XpTestS.Location = New System.Drawing.Point(192, NumOfRowsT1)
    Me.XpTestS.Name = "XpTestS"
    Me.XpTestS.Size = New System.Drawing.Size(12, 19)
    Me.XpTestS.TabIndex = 581
    XpTestS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    XpTestS.Visible = False
    'ModeP
    ModeP.BackColor = System.Drawing.SystemColors.Control
    ModeP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    ModeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    ModeP.ForeColor = System.Drawing.Color.Black
    ModeP.FormatToType = valrevexLabel.FormatType.None
    Me.ModeP.Location = New System.Drawing.Point(430, NumOfRowsT1)
    Me.ModeP.Name = "ModeP"
    Me.ModeP.Size = New System.Drawing.Size(104, 19)
    Me.ModeP.TabIndex = 77
    ModeP.Text = "-"
    ModeP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    ModeP.valrevexDisableBackColor = False
    ModeP.valrevexDisableText = False
    ModeP.valrevexDpArrayIndex = 3
    ModeP.valrevexDpName = "XpMode"
    ModeP.valrevexGrpIndex = 1
    'ModeQ
    ModeQ.BackColor = System.Drawing.SystemColors.Control
    ModeQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    ModeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    ModeQ.ForeColor = System.Drawing.Color.Black
    ModeQ.FormatToType = valrevexLabel.FormatType.None
    Me.ModeQ.Location = New System.Drawing.Point(320, NumOfRowsT1)
    Me.ModeQ.Name = "ModeQ"
    Me.ModeQ.Size = New System.Drawing.Size(104, 19)
    Me.ModeQ.TabIndex = 76
    ModeQ.Text = "-"
    ModeQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    ModeQ.valrevexDisableBackColor = False
    ModeQ.valrevexDisableText = False
    ModeQ.valrevexDpArrayIndex = 2
    ModeQ.valrevexDpName = "XpMode"
    ModeQ.valrevexGrpIndex = 1
    'ModeR
    ModeR.BackColor = System.Drawing.SystemColors.Control
    ModeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    ModeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    ModeR.ForeColor = System.Drawing.Color.Black
    ModeR.FormatToType = valrevexLabel.FormatType.None
    Me.ModeR.Location = New System.Drawing.Point(210, NumOfRowsT1)
    Me.ModeR.Name = "ModeR"
    Me.ModeR.Size = New System.Drawing.Size(104, 19)
    Me.ModeR.TabIndex = 75
    ModeR.Text = "-"
    ModeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    ModeR.valrevexDisableBackColor = False
    ModeR.valrevexDisableText = False
    ModeR.valrevexDpArrayIndex = 1
    ModeR.valrevexDpName = "XpMode"
    ModeR.valrevexGrpIndex = 1
    'ModeS
    ModeS.BackColor = System.Drawing.SystemColors.Control
    ModeS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    ModeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    ModeS.ForeColor = System.Drawing.Color.Black
    ModeS.FormatToType = valrevexLabel.FormatType.None
    Me.ModeS.Location = New System.Drawing.Point(100, NumOfRowsT1)
    Me.ModeS.Name = "ModeS"
    Me.ModeS.Size = New System.Drawing.Size(104, 19)
    Me.ModeS.TabIndex = 74
    ModeS.Text = "-"
    ModeS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    ModeS.valrevexDisableBackColor = False
    ModeS.valrevexDisableText = False
    ModeS.valrevexDpName = "XpMode"
    ModeS.valrevexGrpIndex = 1
    'grbSlotInfo
    Me.grbSlotInfo.Controls.Add(Me.ClearXConnect)
    Me.grbSlotInfo.Controls.Add(Me.Label1)
    Me.grbSlotInfo.Controls.Add(Me.BerThreshold3)
    Me.grbSlotInfo.Controls.Add(Me.BerThreshold4)
    Me.grbSlotInfo.Controls.Add(Me.BerThreshold5)
    Me.grbSlotInfo.Controls.Add(Me.BerThreshold6)
    Me.grbSlotInfo.Controls.Add(Me.BerThreshold7)
    Me.grbSlotInfo.Controls.Add(Me.BerThreshold2)
    Me.grbSlotInfo.Controls.Add(Me.BerThreshold1)
    Me.grbSlotInfo.Controls.Add(Me.Label136)
    Me.grbSlotInfo.Controls.Add(Me.XmtTestByte3)
    Me.grbSlotInfo.Controls.Add(Me.XmtTestByte4)
    Me.grbSlotInfo.Controls.Add(Me.XmtTestByte5)
    Me.grbSlotInfo.Controls.Add(Me.XmtTestByte6)
    Me.grbSlotInfo.Controls.Add(Me.XmtTestByte7)
    Me.grbSlotInfo.Controls.Add(Me.XmtTestByte2)
    Me.grbSlotInfo.Controls.Add(Me.Label134)
    Me.grbSlotInfo.Controls.Add(Me.XmtTestByte1)
    Me.grbSlotInfo.Controls.Add(Me.RcvTestByte7)
    Me.grbSlotInfo.Controls.Add(Me.RcvTestByte6)
    Me.grbSlotInfo.Controls.Add(Me.RcvTestByte5)
    Me.grbSlotInfo.Controls.Add(Me.RcvTestByte4)
    Me.grbSlotInfo.Controls.Add(Me.RcvTestByte3)
    Me.grbSlotInfo.Controls.Add(Me.RcvTestByte2)
    Me.grbSlotInfo.Controls.Add(Me.RcvTestByte1)
    Me.grbSlotInfo.Controls.Add(Me.FarBerCount7)
    Me.grbSlotInfo.Controls.Add(Me.FarBerCount6)
    Me.grbSlotInfo.Controls.Add(Me.FarBerCount5)
    Me.grbSlotInfo.Controls.Add(Me.FarBerCount4)
    Me.grbSlotInfo.Controls.Add(Me.FarBerCount3)
    Me.grbSlotInfo.Controls.Add(Me.FarBerCount2)
    Me.grbSlotInfo.Controls.Add(Me.FarBerCount1)
    Me.grbSlotInfo.Controls.Add(Me.FarCvCount7)
    Me.grbSlotInfo.Controls.Add(Me.FarCvCount6)
    Me.grbSlotInfo.Controls.Add(Me.FarCvCount5)
    Me.grbSlotInfo.Controls.Add(Me.FarCvCount4)
    Me.grbSlotInfo.Controls.Add(Me.FarCvCount3)
    Me.grbSlotInfo.Controls.Add(Me.FarCvCount2)
    Me.grbSlotInfo.Controls.Add(Me.FarCvCount1)
    Me.grbSlotInfo.Controls.Add(Me.BerCount7)
    Me.grbSlotInfo.Controls.Add(Me.BerCount6)
    Me.grbSlotInfo.Controls.Add(Me.BerCount5)
    Me.grbSlotInfo.Controls.Add(Me.BerCount4)
    Me.grbSlotInfo.Controls.Add(Me.BerCount3)
    Me.grbSlotInfo.Controls.Add(Me.BerCount2)
    Me.grbSlotInfo.Controls.Add(Me.BerCount1)
    Me.grbSlotInfo.Controls.Add(Me.CvCount7)
    Me.grbSlotInfo.Controls.Add(Me.CvCount6)
    Me.grbSlotInfo.Controls.Add(Me.CvCount5)
    Me.grbSlotInfo.Controls.Add(Me.CvCount4)
    Me.grbSlotInfo.Controls.Add(Me.CvCount3)
    Me.grbSlotInfo.Controls.Add(Me.CvCount2)
    Me.grbSlotInfo.Controls.Add(Me.CvCount1)
    Me.grbSlotInfo.Controls.Add(Me.SlotStatus7)
    Me.grbSlotInfo.Controls.Add(Me.SlotStatus6)
    Me.grbSlotInfo.Controls.Add(Me.SlotStatus5)
    Me.grbSlotInfo.Controls.Add(Me.SlotStatus4)
    Me.grbSlotInfo.Controls.Add(Me.SlotStatus3)
    Me.grbSlotInfo.Controls.Add(Me.SlotStatus2)
    Me.grbSlotInfo.Controls.Add(Me.SlotStatus1)
    Me.grbSlotInfo.Controls.Add(Me.JvtVt7)
    Me.grbSlotInfo.Controls.Add(Me.JvtVt6)
    Me.grbSlotInfo.Controls.Add(Me.JvtVt5)
    Me.grbSlotInfo.Controls.Add(Me.JvtVt4)
    Me.grbSlotInfo.Controls.Add(Me.JvtVt3)
    Me.grbSlotInfo.Controls.Add(Me.JvtVt2)
    Me.grbSlotInfo.Controls.Add(Me.JvtVt1)
    Me.grbSlotInfo.Controls.Add(Me.SlotAssigned7)
    Me.grbSlotInfo.Controls.Add(Me.SlotAssigned6)
    Me.grbSlotInfo.Controls.Add(Me.SlotAssigned5)
    Me.grbSlotInfo.Controls.Add(Me.SlotAssigned4)
    Me.grbSlotInfo.Controls.Add(Me.SlotAssigned3)
    Me.grbSlotInfo.Controls.Add(Me.SlotAssigned2)
    Me.grbSlotInfo.Controls.Add(Me.SlotAssigned1)
    Me.grbSlotInfo.Controls.Add(Me.lblSlot7)
    Me.grbSlotInfo.Controls.Add(Me.Label67)
    Me.grbSlotInfo.Controls.Add(Me.lblSlot5)
    Me.grbSlotInfo.Controls.Add(Me.lblSlot4)
    Me.grbSlotInfo.Controls.Add(Me.lblSlot3)
    Me.grbSlotInfo.Controls.Add(Me.lblSlot2)
    Me.grbSlotInfo.Controls.Add(Me.lblSlot1)
    Me.grbSlotInfo.Controls.Add(Me.lblFarCvCount)
    Me.grbSlotInfo.Controls.Add(Me.lblBerCount)
    Me.grbSlotInfo.Controls.Add(Me.lblCvCount)
    Me.grbSlotInfo.Controls.Add(Me.lblXmtTestByte)
    Me.grbSlotInfo.Controls.Add(Me.lblRcvTestByte)
    Me.grbSlotInfo.Controls.Add(Me.lblFarBerCount)
    Me.grbSlotInfo.Controls.Add(Me.lblSlotVt)
    Me.grbSlotInfo.Controls.Add(Me.lblSlotAssigned)
    Me.grbSlotInfo.Controls.Add(Me.lblBerThreshold)
    Me.grbSlotInfo.Controls.Add(Me.CvCntClrAll)
    Me.grbSlotInfo.Controls.Add(Me.FarCvCntClrAll)
    Me.grbSlotInfo.Controls.Add(Me.lblSlotStatus)
    Me.grbSlotInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.grbSlotInfo.Location = New System.Drawing.Point(25, 0)
    Me.grbSlotInfo.Name = "grbSlotInfo"
    Me.grbSlotInfo.Size = New System.Drawing.Size(546, 200)
    Me.grbSlotInfo.TabIndex = 1
    Me.grbSlotInfo.TabStop = False
    Me.grbSlotInfo.Text = "JIFport Info"
    'ClearXConnect
    Me.ClearXConnect.BackColor = System.Drawing.SystemColors.Window
    Me.ClearXConnect.Location = New System.Drawing.Point(14, 208)
    Me.ClearXConnect.Name = "ClearXConnect"
    Me.ClearXConnect.Size = New System.Drawing.Size(16, m_E1Option)
    Me.ClearXConnect.TabIndex = 595
    Me.ClearXConnect.UseVisualStyleBackColor = False
    ClearXConnect.valrevexAllowCheckedWhenDisabled = False
    ClearXConnect.valrevexDisableBackColor = False
    ClearXConnect.valrevexDisableText = False
    ClearXConnect.valrevexDpName = "ClearXConnect"
    ClearXConnect.valrevexGrpIndex = 1
    ClearXConnect.Visible = False
    'Label1
    Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(153, 8)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(111, 15)
    Me.Label1.TabIndex = 594
    Me.Label1.Text = "Near End"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    'BerThreshold3
    Me.BerThreshold3.BackColor = System.Drawing.SystemColors.Control
    Me.BerThreshold3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BerThreshold3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BerThreshold3.ForeColor = System.Drawing.Color.Black
    Me.BerThreshold3.FormatToType = valrevexComboBox.FormatType.None
    Me.BerThreshold3.ItemHeight = AlertsGroupIndex
    Me.BerThreshold3.Location = New System.Drawing.Point(268, 75)
    Me.BerThreshold3.MaxDropDownItems = 20
    Me.BerThreshold3.Name = "BerThreshold3"
    Me.BerThreshold3.Size = New System.Drawing.Size(72, m_E1Option)
    Me.BerThreshold3.TabIndex = c_grbLocation_Location_X
    Me.BerThreshold3.Text = "-"
    Me.BerThreshold3.ValuesToDiscard = Nothing
    Me.BerThreshold3.ValuesToKeep = Nothing
    Me.BerThreshold3.valrevexDisableText = True
    Me.BerThreshold3.valrevexDpAdditionalValue = Nothing
    Me.BerThreshold3.valrevexDpArrayIndex = 2
    Me.BerThreshold3.valrevexDpMax = 0
    Me.BerThreshold3.valrevexDpMin = 0
    Me.BerThreshold3.valrevexDpName = "SlotBerAlarm"
    Me.BerThreshold3.valrevexGrpIndex = 1
    'BerThreshold4
    Me.BerThreshold4.BackColor = System.Drawing.SystemColors.Control
    Me.BerThreshold4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BerThreshold4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BerThreshold4.ForeColor = System.Drawing.Color.Black
    Me.BerThreshold4.FormatToType = valrevexComboBox.FormatType.None
    Me.BerThreshold4.ItemHeight = AlertsGroupIndex
    Me.BerThreshold4.Location = New System.Drawing.Point(268, 96)
    Me.BerThreshold4.MaxDropDownItems = 20
    Me.BerThreshold4.Name = "BerThreshold4"
    Me.BerThreshold4.Size = New System.Drawing.Size(72, m_E1Option)
    Me.BerThreshold4.TabIndex = 36
    Me.BerThreshold4.Text = "-"
    Me.BerThreshold4.ValuesToDiscard = Nothing
    Me.BerThreshold4.ValuesToKeep = Nothing
    Me.BerThreshold4.valrevexDisableText = True
    Me.BerThreshold4.valrevexDpAdditionalValue = Nothing
    Me.BerThreshold4.valrevexDpArrayIndex = 3
    Me.BerThreshold4.valrevexDpMax = 0
    Me.BerThreshold4.valrevexDpMin = 0
    Me.BerThreshold4.valrevexDpName = "SlotBerAlarm"
    Me.BerThreshold4.valrevexGrpIndex = 1
    'BerThreshold5
    Me.BerThreshold5.BackColor = System.Drawing.SystemColors.Control
    Me.BerThreshold5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BerThreshold5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BerThreshold5.ForeColor = System.Drawing.Color.Black
    Me.BerThreshold5.FormatToType = valrevexComboBox.FormatType.None
    Me.BerThreshold5.ItemHeight = AlertsGroupIndex
    Me.BerThreshold5.Location = New System.Drawing.Point(268, 117)
    Me.BerThreshold5.MaxDropDownItems = 20
    Me.BerThreshold5.Name = "BerThreshold5"
    Me.BerThreshold5.Size = New System.Drawing.Size(72, m_E1Option)
    Me.BerThreshold5.TabIndex = 46
    Me.BerThreshold5.Text = "-"
    Me.BerThreshold5.ValuesToDiscard = Nothing
    Me.BerThreshold5.ValuesToKeep = Nothing
    Me.BerThreshold5.valrevexDisableText = True
    Me.BerThreshold5.valrevexDpAdditionalValue = Nothing
    Me.BerThreshold5.valrevexDpArrayIndex = 4
    Me.BerThreshold5.valrevexDpMax = 0
    Me.BerThreshold5.valrevexDpMin = 0
    Me.BerThreshold5.valrevexDpName = "SlotBerAlarm"
    Me.BerThreshold5.valrevexGrpIndex = 1
    'BerThreshold6
    Me.BerThreshold6.BackColor = System.Drawing.SystemColors.Control
    Me.BerThreshold6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BerThreshold6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BerThreshold6.ForeColor = System.Drawing.Color.Black
    Me.BerThreshold6.FormatToType = valrevexComboBox.FormatType.None
    Me.BerThreshold6.ItemHeight = AlertsGroupIndex
    Me.BerThreshold6.Location = New System.Drawing.Point(268, 138)
    Me.BerThreshold6.MaxDropDownItems = 20
    Me.BerThreshold6.Name = "BerThreshold6"
    Me.BerThreshold6.Size = New System.Drawing.Size(72, m_E1Option)
    Me.BerThreshold6.TabIndex = 56
    Me.BerThreshold6.Text = "-"
    Me.BerThreshold6.ValuesToDiscard = Nothing
    Me.BerThreshold6.ValuesToKeep = Nothing
    Me.BerThreshold6.valrevexDisableText = True
    Me.BerThreshold6.valrevexDpAdditionalValue = Nothing
    Me.BerThreshold6.valrevexDpArrayIndex = 5
    Me.BerThreshold6.valrevexDpMax = 0
    Me.BerThreshold6.valrevexDpMin = 0
    Me.BerThreshold6.valrevexDpName = "SlotBerAlarm"
    Me.BerThreshold6.valrevexGrpIndex = 1
    'BerThreshold7
    Me.BerThreshold7.BackColor = System.Drawing.SystemColors.Control
    Me.BerThreshold7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BerThreshold7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BerThreshold7.ForeColor = System.Drawing.Color.Black
    Me.BerThreshold7.FormatToType = valrevexComboBox.FormatType.None
    Me.BerThreshold7.ItemHeight = AlertsGroupIndex
    Me.BerThreshold7.Location = New System.Drawing.Point(268, 159)
    Me.BerThreshold7.MaxDropDownItems = 20
    Me.BerThreshold7.Name = "BerThreshold7"
    Me.BerThreshold7.Size = New System.Drawing.Size(72, m_E1Option)
    Me.BerThreshold7.TabIndex = 66
    Me.BerThreshold7.Text = "-"
    Me.BerThreshold7.ValuesToDiscard = Nothing
    Me.BerThreshold7.ValuesToKeep = Nothing
    Me.BerThreshold7.valrevexDisableText = True
    Me.BerThreshold7.valrevexDpAdditionalValue = Nothing
    Me.BerThreshold7.valrevexDpArrayIndex = 6
    Me.BerThreshold7.valrevexDpMax = 0
    Me.BerThreshold7.valrevexDpMin = 0
    Me.BerThreshold7.valrevexDpName = "SlotBerAlarm"
    Me.BerThreshold7.valrevexGrpIndex = 1
    'BerThreshold2
    Me.BerThreshold2.BackColor = System.Drawing.SystemColors.Control
    Me.BerThreshold2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BerThreshold2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BerThreshold2.ForeColor = System.Drawing.Color.Black
    Me.BerThreshold2.FormatToType = valrevexComboBox.FormatType.None
    Me.BerThreshold2.ItemHeight = AlertsGroupIndex
    Me.BerThreshold2.Location = New System.Drawing.Point(268, 54)
    Me.BerThreshold2.MaxDropDownItems = 20
    Me.BerThreshold2.Name = "BerThreshold2"
    Me.BerThreshold2.Size = New System.Drawing.Size(72, m_E1Option)
    Me.BerThreshold2.TabIndex = 16
    Me.BerThreshold2.Text = "-"
    Me.BerThreshold2.ValuesToDiscard = Nothing
    Me.BerThreshold2.ValuesToKeep = Nothing
    Me.BerThreshold2.valrevexDisableText = True
    Me.BerThreshold2.valrevexDpAdditionalValue = Nothing
    Me.BerThreshold2.valrevexDpArrayIndex = 1
    Me.BerThreshold2.valrevexDpMax = 0
    Me.BerThreshold2.valrevexDpMin = 0
    Me.BerThreshold2.valrevexDpName = "SlotBerAlarm"
    Me.BerThreshold2.valrevexGrpIndex = 1
    'BerThreshold1
    Me.BerThreshold1.BackColor = System.Drawing.SystemColors.Control
    Me.BerThreshold1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BerThreshold1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BerThreshold1.ForeColor = System.Drawing.Color.Black
    Me.BerThreshold1.FormatToType = valrevexComboBox.FormatType.None
    Me.BerThreshold1.ItemHeight = AlertsGroupIndex
    Me.BerThreshold1.Location = New System.Drawing.Point(268, 33)
    Me.BerThreshold1.MaxDropDownItems = 20
    Me.BerThreshold1.Name = "BerThreshold1"
    Me.BerThreshold1.Size = New System.Drawing.Size(72, m_E1Option)
    Me.BerThreshold1.TabIndex = 6
    Me.BerThreshold1.Text = "-"
    Me.BerThreshold1.ValuesToDiscard = Nothing
    Me.BerThreshold1.ValuesToKeep = Nothing
    Me.BerThreshold1.valrevexDisableText = True
    Me.BerThreshold1.valrevexDpAdditionalValue = Nothing
    Me.BerThreshold1.valrevexDpMax = 0
    Me.BerThreshold1.valrevexDpMin = 0
    Me.BerThreshold1.valrevexDpName = "SlotBerAlarm"
    Me.BerThreshold1.valrevexGrpIndex = 1
    'Label136
    Me.Label136.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label136.Location = New System.Drawing.Point(345, 8)
    Me.Label136.Name = "Label136"
    Me.Label136.Size = New System.Drawing.Size(111, 15)
    Me.Label136.TabIndex = 582
    Me.Label136.Text = "Far End"
    Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    'XmtTestByte3
    Me.XmtTestByte3.BackColor = System.Drawing.SystemColors.Control
    Me.XmtTestByte3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.XmtTestByte3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XmtTestByte3.ForeColor = System.Drawing.Color.Black
    Me.XmtTestByte3.FormatToType = valrevexComboBox.FormatType.None
    Me.XmtTestByte3.ItemHeight = AlertsGroupIndex
    Me.XmtTestByte3.Location = New System.Drawing.Point(461, 75)
    Me.XmtTestByte3.MaxDropDownItems = 20
    Me.XmtTestByte3.Name = "XmtTestByte3"
    Me.XmtTestByte3.Size = New System.Drawing.Size(45, m_E1Option)
    Me.XmtTestByte3.TabIndex = 29
    Me.XmtTestByte3.Text = "-"
    Me.XmtTestByte3.ValuesToDiscard = Nothing
    Me.XmtTestByte3.ValuesToKeep = Nothing
    Me.XmtTestByte3.valrevexDisableText = True
    Me.XmtTestByte3.valrevexDpAdditionalValue = Nothing
    Me.XmtTestByte3.valrevexDpArrayIndex = 2
    Me.XmtTestByte3.valrevexDpMax = 0
    Me.XmtTestByte3.valrevexDpMin = 0
    Me.XmtTestByte3.valrevexDpName = "SlotXmtTByte"
    Me.XmtTestByte3.valrevexGrpIndex = 1
    'XmtTestByte4
    Me.XmtTestByte4.BackColor = System.Drawing.SystemColors.Control
    Me.XmtTestByte4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.XmtTestByte4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XmtTestByte4.ForeColor = System.Drawing.Color.Black
    Me.XmtTestByte4.FormatToType = valrevexComboBox.FormatType.None
    Me.XmtTestByte4.ItemHeight = AlertsGroupIndex
    Me.XmtTestByte4.Location = New System.Drawing.Point(461, 96)
    Me.XmtTestByte4.MaxDropDownItems = 20
    Me.XmtTestByte4.Name = "XmtTestByte4"
    Me.XmtTestByte4.Size = New System.Drawing.Size(45, m_E1Option)
    Me.XmtTestByte4.TabIndex = 39
    Me.XmtTestByte4.Text = "-"
    Me.XmtTestByte4.ValuesToDiscard = Nothing
    Me.XmtTestByte4.ValuesToKeep = Nothing
    Me.XmtTestByte4.valrevexDisableText = True
    Me.XmtTestByte4.valrevexDpAdditionalValue = Nothing
    Me.XmtTestByte4.valrevexDpArrayIndex = 3
    Me.XmtTestByte4.valrevexDpMax = 0
    Me.XmtTestByte4.valrevexDpMin = 0
    Me.XmtTestByte4.valrevexDpName = "SlotXmtTByte"
    Me.XmtTestByte4.valrevexGrpIndex = 1
    'XmtTestByte5
    Me.XmtTestByte5.BackColor = System.Drawing.SystemColors.Control
    Me.XmtTestByte5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.XmtTestByte5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XmtTestByte5.ForeColor = System.Drawing.Color.Black
    Me.XmtTestByte5.FormatToType = valrevexComboBox.FormatType.None
    Me.XmtTestByte5.ItemHeight = AlertsGroupIndex
    Me.XmtTestByte5.Location = New System.Drawing.Point(461, 117)
    Me.XmtTestByte5.MaxDropDownItems = 20
    Me.XmtTestByte5.Name = "XmtTestByte5"
    Me.XmtTestByte5.Size = New System.Drawing.Size(45, m_E1Option)
    Me.XmtTestByte5.TabIndex = 49
    Me.XmtTestByte5.Text = "-"
    Me.XmtTestByte5.ValuesToDiscard = Nothing
    Me.XmtTestByte5.ValuesToKeep = Nothing
    Me.XmtTestByte5.valrevexDisableText = True
    Me.XmtTestByte5.valrevexDpAdditionalValue = Nothing
    Me.XmtTestByte5.valrevexDpArrayIndex = 4
    Me.XmtTestByte5.valrevexDpMax = 0
    Me.XmtTestByte5.valrevexDpMin = 0
    Me.XmtTestByte5.valrevexDpName = "SlotXmtTByte"
    Me.XmtTestByte5.valrevexGrpIndex = 1
    'XmtTestByte6
    Me.XmtTestByte6.BackColor = System.Drawing.SystemColors.Control
    Me.XmtTestByte6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.XmtTestByte6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XmtTestByte6.ForeColor = System.Drawing.Color.Black
    Me.XmtTestByte6.FormatToType = valrevexComboBox.FormatType.None
    Me.XmtTestByte6.ItemHeight = AlertsGroupIndex
    Me.XmtTestByte6.Location = New System.Drawing.Point(461, 138)
    Me.XmtTestByte6.MaxDropDownItems = 20
    Me.XmtTestByte6.Name = "XmtTestByte6"
    Me.XmtTestByte6.Size = New System.Drawing.Size(45, m_E1Option)
    Me.XmtTestByte6.TabIndex = 59
    Me.XmtTestByte6.Text = "-"
    Me.XmtTestByte6.ValuesToDiscard = Nothing
    Me.XmtTestByte6.ValuesToKeep = Nothing
    Me.XmtTestByte6.valrevexDisableText = True
    Me.XmtTestByte6.valrevexDpAdditionalValue = Nothing
    Me.XmtTestByte6.valrevexDpArrayIndex = 5
    Me.XmtTestByte6.valrevexDpMax = 0
    Me.XmtTestByte6.valrevexDpMin = 0
    Me.XmtTestByte6.valrevexDpName = "SlotXmtTByte"
    Me.XmtTestByte6.valrevexGrpIndex = 1
    'XmtTestByte7
    Me.XmtTestByte7.BackColor = System.Drawing.SystemColors.Control
    Me.XmtTestByte7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.XmtTestByte7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XmtTestByte7.ForeColor = System.Drawing.Color.Black
    Me.XmtTestByte7.FormatToType = valrevexComboBox.FormatType.None
    Me.XmtTestByte7.ItemHeight = AlertsGroupIndex
    Me.XmtTestByte7.Location = New System.Drawing.Point(461, 159)

End Sub

#End Region

End Class
