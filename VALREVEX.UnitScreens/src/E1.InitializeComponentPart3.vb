Partial Public Class E1
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'ForceR
        '
        Me.ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceR.ForeColor = System.Drawing.Color.Black
        Me.ForceR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.ForceR.ItemHeight = 13
        Me.ForceR.Location = New System.Drawing.Point(192, 141)
        Me.ForceR.MaxDropDownItems = 15
        Me.ForceR.Name = "ForceR"
        Me.ForceR.Size = New System.Drawing.Size(94, 21)
        Me.ForceR.TabIndex = 37
        Me.ForceR.valrevexDisableText = False
        Me.ForceR.valrevexDpAdditionalValue = "-"
        Me.ForceR.valrevexDpArrayIndex = 1
        Me.ForceR.valrevexDpMax = 0
        Me.ForceR.valrevexDpMin = 0
        Me.ForceR.valrevexDpName = "JvtForce"
        Me.ForceR.valrevexGrpIndex = 1
        '
        'ForceQ
        '
        Me.ForceQ.BackColor = System.Drawing.SystemColors.Window
        Me.ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceQ.ForeColor = System.Drawing.Color.Black
        Me.ForceQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.ForceQ.ItemHeight = 13
        Me.ForceQ.Location = New System.Drawing.Point(289, 141)
        Me.ForceQ.MaxDropDownItems = 15
        Me.ForceQ.Name = "ForceQ"
        Me.ForceQ.Size = New System.Drawing.Size(94, 21)
        Me.ForceQ.TabIndex = 38
        Me.ForceQ.valrevexDisableText = False
        Me.ForceQ.valrevexDpAdditionalValue = "-"
        Me.ForceQ.valrevexDpArrayIndex = 2
        Me.ForceQ.valrevexDpMax = 0
        Me.ForceQ.valrevexDpMin = 0
        Me.ForceQ.valrevexDpName = "JvtForce"
        Me.ForceQ.valrevexGrpIndex = 1
        '
        'XmtByteS
        '
        Me.XmtByteS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByteS.ItemHeight = 13
        Me.XmtByteS.Location = New System.Drawing.Point(95, 162)
        Me.XmtByteS.MaxDropDownItems = 20
        Me.XmtByteS.Name = "XmtByteS"
        Me.XmtByteS.Size = New System.Drawing.Size(94, 21)
        Me.XmtByteS.TabIndex = 41
        Me.XmtByteS.valrevexDisabledText = "-"
        Me.XmtByteS.valrevexDisableText = False
        Me.XmtByteS.vcidpEnableArrayIndex = 0
        Me.XmtByteS.vcidpEnableName = "JvtXmtTest"
        Me.XmtByteS.vcidpName = "JvtXmtByte"
        Me.XmtByteS.valrevexGrpIndex = 1
        '
        'XmtByteR
        '
        Me.XmtByteR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByteR.ItemHeight = 13
        Me.XmtByteR.Location = New System.Drawing.Point(192, 162)
        Me.XmtByteR.MaxDropDownItems = 20
        Me.XmtByteR.Name = "XmtByteR"
        Me.XmtByteR.Size = New System.Drawing.Size(94, 21)
        Me.XmtByteR.TabIndex = 42
        Me.XmtByteR.valrevexDisabledText = "-"
        Me.XmtByteR.valrevexDisableText = False
        Me.XmtByteR.vcidpArrayIndex = 1
        Me.XmtByteR.vcidpEnableArrayIndex = 1
        Me.XmtByteR.vcidpEnableName = "JvtXmtTest"
        Me.XmtByteR.vcidpName = "JvtXmtByte"
        Me.XmtByteR.valrevexGrpIndex = 1
        '
        'XmtByteQ
        '
        Me.XmtByteQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByteQ.ItemHeight = 13
        Me.XmtByteQ.Location = New System.Drawing.Point(289, 162)
        Me.XmtByteQ.MaxDropDownItems = 20
        Me.XmtByteQ.Name = "XmtByteQ"
        Me.XmtByteQ.Size = New System.Drawing.Size(94, 21)
        Me.XmtByteQ.TabIndex = 43
        Me.XmtByteQ.valrevexDisabledText = "-"
        Me.XmtByteQ.valrevexDisableText = False
        Me.XmtByteQ.vcidpArrayIndex = 2
        Me.XmtByteQ.vcidpEnableArrayIndex = 2
        Me.XmtByteQ.vcidpEnableName = "JvtXmtTest"
        Me.XmtByteQ.vcidpName = "JvtXmtByte"
        Me.XmtByteQ.valrevexGrpIndex = 1
        '
        'TabDS1Status
        '
        Me.TabDS1Status.Controls.Add(Me.grbE1Setup)
        Me.TabDS1Status.Controls.Add(Me.grbE1Test)
        Me.TabDS1Status.Controls.Add(Me.grbInputMonitor)
        Me.TabDS1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDS1Status.Location = New System.Drawing.Point(4, 23)
        Me.TabDS1Status.Name = "TabDS1Status"
        Me.TabDS1Status.Size = New System.Drawing.Size(493, 369)
        Me.TabDS1Status.TabIndex = 2
        Me.TabDS1Status.Text = "  E1"
        Me.TabDS1Status.ToolTipText = "E1 circuit Information"
        Me.TabDS1Status.Visible = False
        '
        'grbE1Setup
        '
        Me.grbE1Setup.Controls.Add(Me.LineCodeP)
        Me.grbE1Setup.Controls.Add(Me.lblDS1P)
        Me.grbE1Setup.Controls.Add(Me.LineCodeQ)
        Me.grbE1Setup.Controls.Add(Me.lblDs1Q)
        Me.grbE1Setup.Controls.Add(Me.LineCodeR)
        Me.grbE1Setup.Controls.Add(Me.lblDs1R)
        Me.grbE1Setup.Controls.Add(Me.LineCodeS)
        Me.grbE1Setup.Controls.Add(Me.lblLineCode)
        Me.grbE1Setup.Controls.Add(Me.lblDs1S)
        Me.grbE1Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbE1Setup.Location = New System.Drawing.Point(3, 5)
        Me.grbE1Setup.Name = "grbE1Setup"
        Me.grbE1Setup.Size = New System.Drawing.Size(487, 55)
        Me.grbE1Setup.TabIndex = 4
        Me.grbE1Setup.TabStop = False
        Me.grbE1Setup.Text = "E1 Setup"
        '
        'LineCodeP
        '
        Me.LineCodeP.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeP.ForeColor = System.Drawing.Color.Black
        Me.LineCodeP.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.LineCodeP.ItemHeight = 13
        Me.LineCodeP.Location = New System.Drawing.Point(390, 28)
        Me.LineCodeP.MaxDropDownItems = 15
        Me.LineCodeP.Name = "LineCodeP"
        Me.LineCodeP.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeP.TabIndex = 98
        Me.LineCodeP.valrevexDisableText = False
        Me.LineCodeP.valrevexDpAdditionalValue = ""
        Me.LineCodeP.valrevexDpArrayIndex = 3
        Me.LineCodeP.valrevexDpMax = 0
        Me.LineCodeP.valrevexDpMin = 0
        Me.LineCodeP.valrevexDpName = "LineCode"
        Me.LineCodeP.valrevexGrpIndex = 1
        '
        'lblDS1P
        '
        Me.lblDS1P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDS1P.Location = New System.Drawing.Point(390, 12)
        Me.lblDS1P.Name = "lblDS1P"
        Me.lblDS1P.Size = New System.Drawing.Size(90, 13)
        Me.lblDS1P.TabIndex = 93
        Me.lblDS1P.Text = "E1-P"
        Me.lblDS1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineCodeQ
        '
        Me.LineCodeQ.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeQ.ForeColor = System.Drawing.Color.Black
        Me.LineCodeQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.LineCodeQ.ItemHeight = 13
        Me.LineCodeQ.Location = New System.Drawing.Point(294, 28)
        Me.LineCodeQ.MaxDropDownItems = 15
        Me.LineCodeQ.Name = "LineCodeQ"
        Me.LineCodeQ.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeQ.TabIndex = 97
        Me.LineCodeQ.valrevexDisableText = False
        Me.LineCodeQ.valrevexDpAdditionalValue = ""
        Me.LineCodeQ.valrevexDpArrayIndex = 2
        Me.LineCodeQ.valrevexDpMax = 0
        Me.LineCodeQ.valrevexDpMin = 0
        Me.LineCodeQ.valrevexDpName = "LineCode"
        Me.LineCodeQ.valrevexGrpIndex = 1
        '
        'lblDs1Q
        '
        Me.lblDs1Q.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDs1Q.Location = New System.Drawing.Point(294, 12)
        Me.lblDs1Q.Name = "lblDs1Q"
        Me.lblDs1Q.Size = New System.Drawing.Size(90, 13)
        Me.lblDs1Q.TabIndex = 92
        Me.lblDs1Q.Text = "E1-Q"
        Me.lblDs1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineCodeR
        '
        Me.LineCodeR.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeR.ForeColor = System.Drawing.Color.Black
        Me.LineCodeR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.LineCodeR.ItemHeight = 13
        Me.LineCodeR.Location = New System.Drawing.Point(198, 28)
        Me.LineCodeR.MaxDropDownItems = 15
        Me.LineCodeR.Name = "LineCodeR"
        Me.LineCodeR.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeR.TabIndex = 96
        Me.LineCodeR.valrevexDisableText = False
        Me.LineCodeR.valrevexDpAdditionalValue = ""
        Me.LineCodeR.valrevexDpArrayIndex = 1
        Me.LineCodeR.valrevexDpMax = 0
        Me.LineCodeR.valrevexDpMin = 0
        Me.LineCodeR.valrevexDpName = "LineCode"
        Me.LineCodeR.valrevexGrpIndex = 1
        '
        'lblDs1R
        '
        Me.lblDs1R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDs1R.Location = New System.Drawing.Point(198, 12)
        Me.lblDs1R.Name = "lblDs1R"
        Me.lblDs1R.Size = New System.Drawing.Size(90, 13)
        Me.lblDs1R.TabIndex = 91
        Me.lblDs1R.Text = "E1-R"
        Me.lblDs1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineCodeS
        '
        Me.LineCodeS.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeS.ForeColor = System.Drawing.Color.Black
        Me.LineCodeS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.LineCodeS.ItemHeight = 13
        Me.LineCodeS.Location = New System.Drawing.Point(102, 28)
        Me.LineCodeS.MaxDropDownItems = 15
        Me.LineCodeS.Name = "LineCodeS"
        Me.LineCodeS.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeS.TabIndex = 95
        Me.LineCodeS.valrevexDisableText = False
        Me.LineCodeS.valrevexDpAdditionalValue = ""
        Me.LineCodeS.valrevexDpMax = 0
        Me.LineCodeS.valrevexDpMin = 0
        Me.LineCodeS.valrevexDpName = "LineCode"
        Me.LineCodeS.valrevexGrpIndex = 1
        '
        'lblLineCode
        '
        Me.lblLineCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineCode.Location = New System.Drawing.Point(8, 28)
        Me.lblLineCode.Name = "lblLineCode"
        Me.lblLineCode.Size = New System.Drawing.Size(94, 21)
        Me.lblLineCode.TabIndex = 94
        Me.lblLineCode.Text = "Line Code"
        Me.lblLineCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineCode.valrevexDpName = "LineCode"
        Me.lblLineCode.valrevexGrpIndex = 1
        '
        'lblDs1S
        '
        Me.lblDs1S.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDs1S.Location = New System.Drawing.Point(102, 12)
        Me.lblDs1S.Name = "lblDs1S"
        Me.lblDs1S.Size = New System.Drawing.Size(90, 13)
        Me.lblDs1S.TabIndex = 90
        Me.lblDs1S.Text = "E1-S"
        Me.lblDs1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbE1Test
        '
        Me.grbE1Test.Controls.Add(Me.PrbsAnalP)
        Me.grbE1Test.Controls.Add(Me.PrbsAnalQ)
        Me.grbE1Test.Controls.Add(Me.PrbsAnalR)
        Me.grbE1Test.Controls.Add(Me.PrbsAnalS)
        Me.grbE1Test.Controls.Add(Me.lblPrbsAnal)
        Me.grbE1Test.Controls.Add(Me.PrbsStatusP)
        Me.grbE1Test.Controls.Add(Me.PrbsStatusQ)
        Me.grbE1Test.Controls.Add(Me.PrbsStatusR)
        Me.grbE1Test.Controls.Add(Me.PrbsStatusS)
        Me.grbE1Test.Controls.Add(Me.lblPrbsStatus)
        Me.grbE1Test.Controls.Add(Me.PrbsGenP)
        Me.grbE1Test.Controls.Add(Me.PrbsGenQ)
        Me.grbE1Test.Controls.Add(Me.PrbsGenR)
        Me.grbE1Test.Controls.Add(Me.PrbsGenS)
        Me.grbE1Test.Controls.Add(Me.lblPrbsGen)
        Me.grbE1Test.Controls.Add(Me.E1ForceP)
        Me.grbE1Test.Controls.Add(Me.LoopbackP)
        Me.grbE1Test.Controls.Add(Me.E1ForceQ)
        Me.grbE1Test.Controls.Add(Me.LoopbackQ)
        Me.grbE1Test.Controls.Add(Me.E1ForceR)
        Me.grbE1Test.Controls.Add(Me.LoopbackR)
        Me.grbE1Test.Controls.Add(Me.E1ForceS)
        Me.grbE1Test.Controls.Add(Me.lblE1Force)
        Me.grbE1Test.Controls.Add(Me.LoopbackS)
        Me.grbE1Test.Controls.Add(Me.lblLoopback)
        Me.grbE1Test.Controls.Add(Me.Label5)
        Me.grbE1Test.Controls.Add(Me.Label6)
        Me.grbE1Test.Controls.Add(Me.Label7)
        Me.grbE1Test.Controls.Add(Me.Label8)
        Me.grbE1Test.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbE1Test.Location = New System.Drawing.Point(3, 65)
        Me.grbE1Test.Name = "grbE1Test"
        Me.grbE1Test.Size = New System.Drawing.Size(487, 143)
        Me.grbE1Test.TabIndex = 5
        Me.grbE1Test.TabStop = False
        Me.grbE1Test.Text = "E1 Tests"
        '
        'PrbsAnalP
        '
        Me.PrbsAnalP.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalP.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalP.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PrbsAnalP.ItemHeight = 13
        Me.PrbsAnalP.Location = New System.Drawing.Point(390, 94)
        Me.PrbsAnalP.MaxDropDownItems = 15
        Me.PrbsAnalP.Name = "PrbsAnalP"
        Me.PrbsAnalP.Size = New System.Drawing.Size(90, 21)
        Me.PrbsAnalP.TabIndex = 127
        Me.PrbsAnalP.valrevexDisableText = False
        Me.PrbsAnalP.valrevexDpAdditionalValue = ""
        Me.PrbsAnalP.valrevexDpMax = 0
        Me.PrbsAnalP.valrevexDpMin = 0
        Me.PrbsAnalP.valrevexDpName = "PrbsAnalyzerP"
        Me.PrbsAnalP.valrevexGrpIndex = 1
        '
        'PrbsAnalQ
        '
        Me.PrbsAnalQ.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalQ.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PrbsAnalQ.ItemHeight = 13
        Me.PrbsAnalQ.Location = New System.Drawing.Point(294, 94)
        Me.PrbsAnalQ.MaxDropDownItems = 15
        Me.PrbsAnalQ.Name = "PrbsAnalQ"
        Me.PrbsAnalQ.Size = New System.Drawing.Size(90, 21)
        Me.PrbsAnalQ.TabIndex = 126
        Me.PrbsAnalQ.valrevexDisableText = False
        Me.PrbsAnalQ.valrevexDpAdditionalValue = ""
        Me.PrbsAnalQ.valrevexDpMax = 0
        Me.PrbsAnalQ.valrevexDpMin = 0
        Me.PrbsAnalQ.valrevexDpName = "PrbsAnalyzerQ"
        Me.PrbsAnalQ.valrevexGrpIndex = 1
        '
        'PrbsAnalR
        '
        Me.PrbsAnalR.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalR.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PrbsAnalR.ItemHeight = 13
        Me.PrbsAnalR.Location = New System.Drawing.Point(198, 94)
        Me.PrbsAnalR.MaxDropDownItems = 15
        Me.PrbsAnalR.Name = "PrbsAnalR"
        Me.PrbsAnalR.Size = New System.Drawing.Size(90, 21)
        Me.PrbsAnalR.TabIndex = 125
        Me.PrbsAnalR.valrevexDisableText = False
        Me.PrbsAnalR.valrevexDpAdditionalValue = ""
        Me.PrbsAnalR.valrevexDpMax = 0
        Me.PrbsAnalR.valrevexDpMin = 0
        Me.PrbsAnalR.valrevexDpName = "PrbsAnalyzerR"
        Me.PrbsAnalR.valrevexGrpIndex = 1
        '
        'PrbsAnalS
        '
        Me.PrbsAnalS.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalS.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PrbsAnalS.ItemHeight = 13
        Me.PrbsAnalS.Location = New System.Drawing.Point(102, 94)
        Me.PrbsAnalS.MaxDropDownItems = 15
        Me.PrbsAnalS.Name = "PrbsAnalS"
        Me.PrbsAnalS.Size = New System.Drawing.Size(90, 21)
        Me.PrbsAnalS.TabIndex = 124
        Me.PrbsAnalS.valrevexDisableText = False
        Me.PrbsAnalS.valrevexDpAdditionalValue = ""
        Me.PrbsAnalS.valrevexDpMax = 0
        Me.PrbsAnalS.valrevexDpMin = 0
        Me.PrbsAnalS.valrevexDpName = "PrbsAnalyzerS"
        Me.PrbsAnalS.valrevexGrpIndex = 1
        '
        'lblPrbsAnal
        '
        Me.lblPrbsAnal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsAnal.Location = New System.Drawing.Point(7, 94)
        Me.lblPrbsAnal.Name = "lblPrbsAnal"
        Me.lblPrbsAnal.Size = New System.Drawing.Size(94, 21)
        Me.lblPrbsAnal.TabIndex = 123
        Me.lblPrbsAnal.Text = "PRBS Analyzer"
        Me.lblPrbsAnal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsAnal.valrevexDpName = "PrbsAnalyzerS"
        Me.lblPrbsAnal.valrevexGrpIndex = 1
        '
        'PrbsStatusP
        '
        Me.PrbsStatusP.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatusP.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatusP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.PrbsStatusP.Location = New System.Drawing.Point(390, 116)
        Me.PrbsStatusP.Name = "PrbsStatusP"
        Me.PrbsStatusP.Size = New System.Drawing.Size(90, 21)
        Me.PrbsStatusP.TabIndex = 132
        Me.PrbsStatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatusP.valrevexDisableBackColor = False
        Me.PrbsStatusP.valrevexDisableText = False
        Me.PrbsStatusP.valrevexDpName = "PrbsStatusP"
        Me.PrbsStatusP.valrevexGrpIndex = 1
        '
        'PrbsStatusQ
        '
        Me.PrbsStatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatusQ.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatusQ.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.PrbsStatusQ.Location = New System.Drawing.Point(294, 116)
        Me.PrbsStatusQ.Name = "PrbsStatusQ"
        Me.PrbsStatusQ.Size = New System.Drawing.Size(90, 21)
        Me.PrbsStatusQ.TabIndex = 131
        Me.PrbsStatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatusQ.valrevexDisableBackColor = False
        Me.PrbsStatusQ.valrevexDisableText = False
        Me.PrbsStatusQ.valrevexDpName = "PrbsStatusQ"
        Me.PrbsStatusQ.valrevexGrpIndex = 1
        '
        'PrbsStatusR
        '
        Me.PrbsStatusR.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatusR.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatusR.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.PrbsStatusR.Location = New System.Drawing.Point(198, 116)
        Me.PrbsStatusR.Name = "PrbsStatusR"
        Me.PrbsStatusR.Size = New System.Drawing.Size(90, 21)
        Me.PrbsStatusR.TabIndex = 130
        Me.PrbsStatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatusR.valrevexDisableBackColor = False
        Me.PrbsStatusR.valrevexDisableText = False
        Me.PrbsStatusR.valrevexDpName = "PrbsStatusR"
        Me.PrbsStatusR.valrevexGrpIndex = 1
        '
        'PrbsStatusS
        '
        Me.PrbsStatusS.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatusS.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatusS.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.PrbsStatusS.Location = New System.Drawing.Point(102, 116)
        Me.PrbsStatusS.Name = "PrbsStatusS"
        Me.PrbsStatusS.Size = New System.Drawing.Size(90, 21)
        Me.PrbsStatusS.TabIndex = 129
        Me.PrbsStatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatusS.valrevexDisableBackColor = False
        Me.PrbsStatusS.valrevexDisableText = False
        Me.PrbsStatusS.valrevexDpName = "PrbsStatusS"
        Me.PrbsStatusS.valrevexGrpIndex = 1
        '
        'lblPrbsStatus
        '
        Me.lblPrbsStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsStatus.Location = New System.Drawing.Point(7, 116)
        Me.lblPrbsStatus.Name = "lblPrbsStatus"
        Me.lblPrbsStatus.Size = New System.Drawing.Size(94, 21)
        Me.lblPrbsStatus.TabIndex = 128
        Me.lblPrbsStatus.Text = "Test Result"
        Me.lblPrbsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsStatus.valrevexDpName = "PrbsStatusS"
        Me.lblPrbsStatus.valrevexGrpIndex = 1
        '
        'PrbsGenP
        '
        Me.PrbsGenP.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenP.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenP.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PrbsGenP.ItemHeight = 13
        Me.PrbsGenP.Location = New System.Drawing.Point(390, 72)
        Me.PrbsGenP.MaxDropDownItems = 15
        Me.PrbsGenP.Name = "PrbsGenP"
        Me.PrbsGenP.Size = New System.Drawing.Size(90, 21)
        Me.PrbsGenP.TabIndex = 122
        Me.PrbsGenP.valrevexDisableText = False
        Me.PrbsGenP.valrevexDpAdditionalValue = ""
        Me.PrbsGenP.valrevexDpArrayIndex = 3
        Me.PrbsGenP.valrevexDpMax = 0
        Me.PrbsGenP.valrevexDpMin = 0
        Me.PrbsGenP.valrevexDpName = "PrbsGen"
        Me.PrbsGenP.valrevexGrpIndex = 1
        '
        'PrbsGenQ
        '
        Me.PrbsGenQ.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenQ.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PrbsGenQ.ItemHeight = 13
        Me.PrbsGenQ.Location = New System.Drawing.Point(294, 72)
        Me.PrbsGenQ.MaxDropDownItems = 15
        Me.PrbsGenQ.Name = "PrbsGenQ"
        Me.PrbsGenQ.Size = New System.Drawing.Size(90, 21)
        Me.PrbsGenQ.TabIndex = 121
        Me.PrbsGenQ.valrevexDisableText = False
        Me.PrbsGenQ.valrevexDpAdditionalValue = ""
        Me.PrbsGenQ.valrevexDpArrayIndex = 2
        Me.PrbsGenQ.valrevexDpMax = 0
        Me.PrbsGenQ.valrevexDpMin = 0
        Me.PrbsGenQ.valrevexDpName = "PrbsGen"
        Me.PrbsGenQ.valrevexGrpIndex = 1
        '
        'PrbsGenR
        '
        Me.PrbsGenR.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenR.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PrbsGenR.ItemHeight = 13
        Me.PrbsGenR.Location = New System.Drawing.Point(198, 72)
        Me.PrbsGenR.MaxDropDownItems = 15
        Me.PrbsGenR.Name = "PrbsGenR"
        Me.PrbsGenR.Size = New System.Drawing.Size(90, 21)
        Me.PrbsGenR.TabIndex = 120
        Me.PrbsGenR.valrevexDisableText = False
        Me.PrbsGenR.valrevexDpAdditionalValue = ""
        Me.PrbsGenR.valrevexDpArrayIndex = 1
        Me.PrbsGenR.valrevexDpMax = 0
        Me.PrbsGenR.valrevexDpMin = 0
        Me.PrbsGenR.valrevexDpName = "PrbsGen"
        Me.PrbsGenR.valrevexGrpIndex = 1
        '
        'PrbsGenS
        '
        Me.PrbsGenS.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenS.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.PrbsGenS.ItemHeight = 13
        Me.PrbsGenS.Location = New System.Drawing.Point(102, 72)
        Me.PrbsGenS.MaxDropDownItems = 15
        Me.PrbsGenS.Name = "PrbsGenS"
        Me.PrbsGenS.Size = New System.Drawing.Size(90, 21)
        Me.PrbsGenS.TabIndex = 119
        Me.PrbsGenS.valrevexDisableText = False
        Me.PrbsGenS.valrevexDpAdditionalValue = ""
        Me.PrbsGenS.valrevexDpMax = 0
        Me.PrbsGenS.valrevexDpMin = 0
        Me.PrbsGenS.valrevexDpName = "PrbsGen"
        Me.PrbsGenS.valrevexGrpIndex = 1
        '
        'lblPrbsGen
        '
        Me.lblPrbsGen.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsGen.Location = New System.Drawing.Point(7, 72)
        Me.lblPrbsGen.Name = "lblPrbsGen"
        Me.lblPrbsGen.Size = New System.Drawing.Size(94, 21)
        Me.lblPrbsGen.TabIndex = 118
        Me.lblPrbsGen.Text = "PRBS Generator"
        Me.lblPrbsGen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsGen.valrevexDpName = "PrbsGen"
        Me.lblPrbsGen.valrevexGrpIndex = 1
        '
        'E1ForceP
        '
        Me.E1ForceP.BackColor = System.Drawing.SystemColors.Window
        Me.E1ForceP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1ForceP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1ForceP.ForeColor = System.Drawing.Color.Black
        Me.E1ForceP.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.E1ForceP.ItemHeight = 13
        Me.E1ForceP.Location = New System.Drawing.Point(390, 50)
        Me.E1ForceP.MaxDropDownItems = 15
        Me.E1ForceP.Name = "E1ForceP"
        Me.E1ForceP.Size = New System.Drawing.Size(90, 21)
        Me.E1ForceP.TabIndex = 112
        Me.E1ForceP.valrevexDisableText = False
        Me.E1ForceP.valrevexDpAdditionalValue = ""
        Me.E1ForceP.valrevexDpMax = 0
        Me.E1ForceP.valrevexDpMin = 0
        Me.E1ForceP.valrevexDpName = "ForceAisP"
        Me.E1ForceP.valrevexGrpIndex = 1
        '
        'LoopbackP
        '
        Me.LoopbackP.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackP.ForeColor = System.Drawing.Color.Black
        Me.LoopbackP.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.LoopbackP.ItemHeight = 13
        Me.LoopbackP.Location = New System.Drawing.Point(390, 28)
        Me.LoopbackP.MaxDropDownItems = 15
        Me.LoopbackP.Name = "LoopbackP"
        Me.LoopbackP.Size = New System.Drawing.Size(90, 21)
        Me.LoopbackP.TabIndex = 107
        Me.LoopbackP.valrevexDisableText = False
        Me.LoopbackP.valrevexDpAdditionalValue = ""
        Me.LoopbackP.valrevexDpArrayIndex = 3
        Me.LoopbackP.valrevexDpMax = 0
        Me.LoopbackP.valrevexDpMin = 0
        Me.LoopbackP.valrevexDpName = "Loopback"
        Me.LoopbackP.valrevexGrpIndex = 1
        '
        'E1ForceQ
        '
        Me.E1ForceQ.BackColor = System.Drawing.SystemColors.Window
        Me.E1ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1ForceQ.ForeColor = System.Drawing.Color.Black
        Me.E1ForceQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.E1ForceQ.ItemHeight = 13
        Me.E1ForceQ.Location = New System.Drawing.Point(294, 50)
        Me.E1ForceQ.MaxDropDownItems = 15
        Me.E1ForceQ.Name = "E1ForceQ"
        Me.E1ForceQ.Size = New System.Drawing.Size(90, 21)
        Me.E1ForceQ.TabIndex = 111
        Me.E1ForceQ.valrevexDisableText = False
        Me.E1ForceQ.valrevexDpAdditionalValue = ""
        Me.E1ForceQ.valrevexDpMax = 0
        Me.E1ForceQ.valrevexDpMin = 0
        Me.E1ForceQ.valrevexDpName = "ForceAisQ"
        Me.E1ForceQ.valrevexGrpIndex = 1
        '
        'LoopbackQ
        '
        Me.LoopbackQ.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackQ.ForeColor = System.Drawing.Color.Black
        Me.LoopbackQ.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.LoopbackQ.ItemHeight = 13
        Me.LoopbackQ.Location = New System.Drawing.Point(294, 28)
        Me.LoopbackQ.MaxDropDownItems = 15
        Me.LoopbackQ.Name = "LoopbackQ"
        Me.LoopbackQ.Size = New System.Drawing.Size(90, 21)
        Me.LoopbackQ.TabIndex = 106
        Me.LoopbackQ.valrevexDisableText = False
        Me.LoopbackQ.valrevexDpAdditionalValue = ""
        Me.LoopbackQ.valrevexDpArrayIndex = 2
        Me.LoopbackQ.valrevexDpMax = 0
        Me.LoopbackQ.valrevexDpMin = 0
        Me.LoopbackQ.valrevexDpName = "Loopback"
        Me.LoopbackQ.valrevexGrpIndex = 1
        '
        'E1ForceR
        '
        Me.E1ForceR.BackColor = System.Drawing.SystemColors.Window
        Me.E1ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1ForceR.ForeColor = System.Drawing.Color.Black
        Me.E1ForceR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.E1ForceR.ItemHeight = 13
        Me.E1ForceR.Location = New System.Drawing.Point(198, 50)
        Me.E1ForceR.MaxDropDownItems = 15
        Me.E1ForceR.Name = "E1ForceR"
        Me.E1ForceR.Size = New System.Drawing.Size(90, 21)
        Me.E1ForceR.TabIndex = 110
        Me.E1ForceR.valrevexDisableText = False
        Me.E1ForceR.valrevexDpAdditionalValue = ""
        Me.E1ForceR.valrevexDpMax = 0
        Me.E1ForceR.valrevexDpMin = 0
        Me.E1ForceR.valrevexDpName = "ForceAisR"
        Me.E1ForceR.valrevexGrpIndex = 1
        '
        'LoopbackR
        '
        Me.LoopbackR.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackR.ForeColor = System.Drawing.Color.Black
        Me.LoopbackR.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.LoopbackR.ItemHeight = 13
        Me.LoopbackR.Location = New System.Drawing.Point(198, 28)
        Me.LoopbackR.MaxDropDownItems = 15
        Me.LoopbackR.Name = "LoopbackR"
        Me.LoopbackR.Size = New System.Drawing.Size(90, 21)
        Me.LoopbackR.TabIndex = 105
        Me.LoopbackR.valrevexDisableText = False
        Me.LoopbackR.valrevexDpAdditionalValue = ""
        Me.LoopbackR.valrevexDpArrayIndex = 1
        Me.LoopbackR.valrevexDpMax = 0
        Me.LoopbackR.valrevexDpMin = 0
        Me.LoopbackR.valrevexDpName = "Loopback"
        Me.LoopbackR.valrevexGrpIndex = 1
        '
        'E1ForceS
        '
        Me.E1ForceS.BackColor = System.Drawing.SystemColors.Window
        Me.E1ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1ForceS.ForeColor = System.Drawing.Color.Black
        Me.E1ForceS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.E1ForceS.ItemHeight = 13
        Me.E1ForceS.Location = New System.Drawing.Point(102, 50)
        Me.E1ForceS.MaxDropDownItems = 15
        Me.E1ForceS.Name = "E1ForceS"
        Me.E1ForceS.Size = New System.Drawing.Size(90, 21)
        Me.E1ForceS.TabIndex = 109
        Me.E1ForceS.valrevexDisableText = False
        Me.E1ForceS.valrevexDpAdditionalValue = ""
        Me.E1ForceS.valrevexDpMax = 0
        Me.E1ForceS.valrevexDpMin = 0
        Me.E1ForceS.valrevexDpName = "ForceAisS"
        Me.E1ForceS.valrevexGrpIndex = 1
        '
        'lblE1Force
        '
        Me.lblE1Force.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1Force.Location = New System.Drawing.Point(7, 50)
        Me.lblE1Force.Name = "lblE1Force"
        Me.lblE1Force.Size = New System.Drawing.Size(94, 21)
        Me.lblE1Force.TabIndex = 108
        Me.lblE1Force.Text = "Force AIS"
        Me.lblE1Force.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE1Force.valrevexDpName = "ForceAisS"
        Me.lblE1Force.valrevexGrpIndex = 1
        '
        'LoopbackS
        '
        Me.LoopbackS.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackS.ForeColor = System.Drawing.Color.Black
        Me.LoopbackS.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.LoopbackS.ItemHeight = 13
        Me.LoopbackS.Location = New System.Drawing.Point(102, 28)
        Me.LoopbackS.MaxDropDownItems = 15
        Me.LoopbackS.Name = "LoopbackS"
        Me.LoopbackS.Size = New System.Drawing.Size(90, 21)
        Me.LoopbackS.TabIndex = 104
        Me.LoopbackS.valrevexDisableText = False
        Me.LoopbackS.valrevexDpAdditionalValue = ""
        Me.LoopbackS.valrevexDpMax = 0
        Me.LoopbackS.valrevexDpMin = 0
        Me.LoopbackS.valrevexDpName = "Loopback"
        Me.LoopbackS.valrevexGrpIndex = 1
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(7, 28)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(94, 21)
        Me.lblLoopback.TabIndex = 103
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(390, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "E1-P"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(294, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 101
        Me.Label6.Text = "E1-Q"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(198, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "E1-R"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(102, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "E1-S"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbInputMonitor
        '
        Me.grbInputMonitor.Controls.Add(Me.ClrBpvP)
        Me.grbInputMonitor.Controls.Add(Me.BpvP)
        Me.grbInputMonitor.Controls.Add(Me.E1StatusP)
        Me.grbInputMonitor.Controls.Add(Me.ClrBpvQ)
        Me.grbInputMonitor.Controls.Add(Me.BpvQ)
        Me.grbInputMonitor.Controls.Add(Me.E1StatusQ)
        Me.grbInputMonitor.Controls.Add(Me.clrBpvR)
        Me.grbInputMonitor.Controls.Add(Me.BpvR)
        Me.grbInputMonitor.Controls.Add(Me.E1StatusR)
        Me.grbInputMonitor.Controls.Add(Me.clrBpvAll)
        Me.grbInputMonitor.Controls.Add(Me.clrBpvS)
        Me.grbInputMonitor.Controls.Add(Me.BpvS)
        Me.grbInputMonitor.Controls.Add(Me.E1StatusS)
        Me.grbInputMonitor.Controls.Add(Me.lblBpvCount)
        Me.grbInputMonitor.Controls.Add(Me.lblE1Status)
        Me.grbInputMonitor.Controls.Add(Me.E1AlmEnableP)
        Me.grbInputMonitor.Controls.Add(Me.E1AlmEnableQ)
        Me.grbInputMonitor.Controls.Add(Me.E1AlmEnableR)
        Me.grbInputMonitor.Controls.Add(Me.E1AlmEnableS)
        Me.grbInputMonitor.Controls.Add(Me.lblE1AlmEnable)
        Me.grbInputMonitor.Controls.Add(Me.Label1)
        Me.grbInputMonitor.Controls.Add(Me.Label2)
        Me.grbInputMonitor.Controls.Add(Me.Label3)
        Me.grbInputMonitor.Controls.Add(Me.Label4)
        Me.grbInputMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInputMonitor.Location = New System.Drawing.Point(3, 213)
        Me.grbInputMonitor.Name = "grbInputMonitor"
        Me.grbInputMonitor.Size = New System.Drawing.Size(487, 152)
        Me.grbInputMonitor.TabIndex = 6
        Me.grbInputMonitor.TabStop = False
        Me.grbInputMonitor.Text = "E1 Input Monitor"
        '
        'ClrBpvP
        '
        Me.ClrBpvP.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClrBpvP.BackColor = System.Drawing.SystemColors.Control
        Me.ClrBpvP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ClrBpvP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClrBpvP.ForeColor = System.Drawing.Color.Black
        Me.ClrBpvP.Location = New System.Drawing.Point(390, 96)
        Me.ClrBpvP.Name = "ClrBpvP"
        Me.ClrBpvP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClrBpvP.Size = New System.Drawing.Size(90, 22)
        Me.ClrBpvP.TabIndex = 155
        Me.ClrBpvP.Text = "Clear BPV"
        Me.ClrBpvP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClrBpvP.valrevexDisableBackColor = False
        Me.ClrBpvP.valrevexDisableText = False
        Me.ClrBpvP.valrevexDpName = "rstBpvP"
        Me.ClrBpvP.valrevexGrpIndex = 1
        '
        'BpvP
        '
        Me.BpvP.BackColor = System.Drawing.SystemColors.Control
        Me.BpvP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvP.ForeColor = System.Drawing.Color.Black
        Me.BpvP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.BpvP.Location = New System.Drawing.Point(390, 72)
        Me.BpvP.Name = "BpvP"
        Me.BpvP.Size = New System.Drawing.Size(90, 21)
        Me.BpvP.TabIndex = 151
        Me.BpvP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvP.valrevexDisableBackColor = False
        Me.BpvP.valrevexDisableText = False
        Me.BpvP.valrevexDpName = "BpvSecondsP"
        Me.BpvP.valrevexGrpIndex = 1
        '
        'E1StatusP
        '
        Me.E1StatusP.BackColor = System.Drawing.SystemColors.Control
        Me.E1StatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1StatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1StatusP.ForeColor = System.Drawing.Color.Black
        Me.E1StatusP.FormatToType = CType(0, valrevexLabel.FormatType)
    End Sub

End Class
