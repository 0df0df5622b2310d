Partial Class DS1Q
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'ForceR
        '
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
        Me.ForceQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceQ.ItemHeight = 13
        Me.ForceQ.Location = New System.Drawing.Point(289, 142)
        Me.ForceQ.MaxDropDownItems = 15
        Me.ForceQ.Name = "ForceQ"
        Me.ForceQ.Size = New System.Drawing.Size(94, 21)
        Me.ForceQ.TabIndex = 335
        Me.ForceQ.ValuesToDiscard = Nothing
        Me.ForceQ.ValuesToKeep = Nothing
        Me.ForceQ.valrevexDisableText = False
        Me.ForceQ.valrevexDpAdditionalValue = "-"
        Me.ForceQ.valrevexDpArrayIndex = 2
        Me.ForceQ.valrevexDpMax = 0
        Me.ForceQ.valrevexDpMin = 0
        Me.ForceQ.valrevexDpName = "JvtForce"
        Me.ForceQ.valrevexGrpIndex = 1
        '
        'XmtS
        '
        Me.XmtS.BackColor = System.Drawing.SystemColors.Window
        Me.XmtS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtS.ForeColor = System.Drawing.Color.Black
        Me.XmtS.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtS.ItemHeight = 13
        Me.XmtS.Location = New System.Drawing.Point(95, 163)
        Me.XmtS.MaxDropDownItems = 20
        Me.XmtS.Name = "XmtS"
        Me.XmtS.Size = New System.Drawing.Size(94, 21)
        Me.XmtS.TabIndex = 533
        Me.XmtS.ValuesToDiscard = Nothing
        Me.XmtS.ValuesToKeep = Nothing
        Me.XmtS.valrevexDisableText = False
        Me.XmtS.valrevexDpAdditionalValue = Nothing
        Me.XmtS.valrevexDpMax = 0
        Me.XmtS.valrevexDpMin = 0
        Me.XmtS.valrevexDpName = "JvtXmtByteS"
        Me.XmtS.valrevexGrpIndex = 1
        '
        'XmtR
        '
        Me.XmtR.BackColor = System.Drawing.SystemColors.Window
        Me.XmtR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtR.ForeColor = System.Drawing.Color.Black
        Me.XmtR.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtR.ItemHeight = 13
        Me.XmtR.Location = New System.Drawing.Point(192, 163)
        Me.XmtR.MaxDropDownItems = 20
        Me.XmtR.Name = "XmtR"
        Me.XmtR.Size = New System.Drawing.Size(94, 21)
        Me.XmtR.TabIndex = 534
        Me.XmtR.ValuesToDiscard = Nothing
        Me.XmtR.ValuesToKeep = Nothing
        Me.XmtR.valrevexDisableText = False
        Me.XmtR.valrevexDpAdditionalValue = Nothing
        Me.XmtR.valrevexDpMax = 0
        Me.XmtR.valrevexDpMin = 0
        Me.XmtR.valrevexDpName = "JvtXmtByteR"
        Me.XmtR.valrevexGrpIndex = 1
        '
        'XmtQ
        '
        Me.XmtQ.BackColor = System.Drawing.SystemColors.Window
        Me.XmtQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtQ.ForeColor = System.Drawing.Color.Black
        Me.XmtQ.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtQ.ItemHeight = 13
        Me.XmtQ.Location = New System.Drawing.Point(289, 163)
        Me.XmtQ.MaxDropDownItems = 20
        Me.XmtQ.Name = "XmtQ"
        Me.XmtQ.Size = New System.Drawing.Size(94, 21)
        Me.XmtQ.TabIndex = 535
        Me.XmtQ.ValuesToDiscard = Nothing
        Me.XmtQ.ValuesToKeep = Nothing
        Me.XmtQ.valrevexDisableText = False
        Me.XmtQ.valrevexDpAdditionalValue = Nothing
        Me.XmtQ.valrevexDpMax = 0
        Me.XmtQ.valrevexDpMin = 0
        Me.XmtQ.valrevexDpName = "JvtXmtByteQ"
        Me.XmtQ.valrevexGrpIndex = 1
        '
        'TabDS1Status
        '
        Me.TabDS1Status.Controls.Add(Me.grbDs1X)
        Me.TabDS1Status.Controls.Add(Me.grbDs1Test)
        Me.TabDS1Status.Controls.Add(Me.grbDs1Monitor)
        Me.TabDS1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDS1Status.Location = New System.Drawing.Point(4, 23)
        Me.TabDS1Status.Name = "TabDS1Status"
        Me.TabDS1Status.Size = New System.Drawing.Size(495, 381)
        Me.TabDS1Status.TabIndex = 2
        Me.TabDS1Status.Text = "DS1"
        Me.TabDS1Status.ToolTipText = "DS1 circuit Information"
        Me.TabDS1Status.Visible = False
        '
        'grbDs1X
        '
        Me.grbDs1X.Controls.Add(Me.Lbo1P)
        Me.grbDs1X.Controls.Add(Me.Lbo1Q)
        Me.grbDs1X.Controls.Add(Me.Lbo1R)
        Me.grbDs1X.Controls.Add(Me.Lbo1S)
        Me.grbDs1X.Controls.Add(Me.LboP)
        Me.grbDs1X.Controls.Add(Me.LineCodeP)
        Me.grbDs1X.Controls.Add(Me.lblDS1P)
        Me.grbDs1X.Controls.Add(Me.LboQ)
        Me.grbDs1X.Controls.Add(Me.LineCodeQ)
        Me.grbDs1X.Controls.Add(Me.lblDs1Q)
        Me.grbDs1X.Controls.Add(Me.LboR)
        Me.grbDs1X.Controls.Add(Me.LineCodeR)
        Me.grbDs1X.Controls.Add(Me.lblDs1R)
        Me.grbDs1X.Controls.Add(Me.LboS)
        Me.grbDs1X.Controls.Add(Me.LineCodeS)
        Me.grbDs1X.Controls.Add(Me.lblLbo1)
        Me.grbDs1X.Controls.Add(Me.lblLbo)
        Me.grbDs1X.Controls.Add(Me.lblLineCode)
        Me.grbDs1X.Controls.Add(Me.lblDs1S)
        Me.grbDs1X.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDs1X.Location = New System.Drawing.Point(1, 5)
        Me.grbDs1X.Name = "grbDs1X"
        Me.grbDs1X.Size = New System.Drawing.Size(487, 110)
        Me.grbDs1X.TabIndex = 71
        Me.grbDs1X.TabStop = False
        Me.grbDs1X.Text = "DS1 Setup"
        '
        'Lbo1P
        '
        Me.Lbo1P.BackColor = System.Drawing.SystemColors.Control
        Me.Lbo1P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbo1P.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Lbo1P.ForeColor = System.Drawing.Color.Black
        Me.Lbo1P.FormatToType = valrevexLabel.FormatType.Int
        Me.Lbo1P.Location = New System.Drawing.Point(390, 76)
        Me.Lbo1P.Name = "Lbo1P"
        Me.Lbo1P.Size = New System.Drawing.Size(90, 21)
        Me.Lbo1P.TabIndex = 298
        Me.Lbo1P.Text = "-"
        Me.Lbo1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbo1P.valrevexDisableBackColor = False
        Me.Lbo1P.valrevexDisableText = False
        Me.Lbo1P.valrevexDpArrayIndex = 3
        Me.Lbo1P.valrevexDpName = "LBO1"
        Me.Lbo1P.valrevexGrpIndex = 2
        '
        'Lbo1Q
        '
        Me.Lbo1Q.BackColor = System.Drawing.SystemColors.Control
        Me.Lbo1Q.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbo1Q.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Lbo1Q.ForeColor = System.Drawing.Color.Black
        Me.Lbo1Q.FormatToType = valrevexLabel.FormatType.Int
        Me.Lbo1Q.Location = New System.Drawing.Point(294, 76)
        Me.Lbo1Q.Name = "Lbo1Q"
        Me.Lbo1Q.Size = New System.Drawing.Size(90, 21)
        Me.Lbo1Q.TabIndex = 297
        Me.Lbo1Q.Text = "-"
        Me.Lbo1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbo1Q.valrevexDisableBackColor = False
        Me.Lbo1Q.valrevexDisableText = False
        Me.Lbo1Q.valrevexDpArrayIndex = 2
        Me.Lbo1Q.valrevexDpName = "LBO1"
        Me.Lbo1Q.valrevexGrpIndex = 2
        '
        'Lbo1R
        '
        Me.Lbo1R.BackColor = System.Drawing.SystemColors.Control
        Me.Lbo1R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbo1R.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Lbo1R.ForeColor = System.Drawing.Color.Black
        Me.Lbo1R.FormatToType = valrevexLabel.FormatType.Int
        Me.Lbo1R.Location = New System.Drawing.Point(198, 76)
        Me.Lbo1R.Name = "Lbo1R"
        Me.Lbo1R.Size = New System.Drawing.Size(90, 21)
        Me.Lbo1R.TabIndex = 296
        Me.Lbo1R.Text = "-"
        Me.Lbo1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbo1R.valrevexDisableBackColor = False
        Me.Lbo1R.valrevexDisableText = False
        Me.Lbo1R.valrevexDpArrayIndex = 1
        Me.Lbo1R.valrevexDpName = "LBO1"
        Me.Lbo1R.valrevexGrpIndex = 2
        '
        'Lbo1S
        '
        Me.Lbo1S.BackColor = System.Drawing.SystemColors.Control
        Me.Lbo1S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbo1S.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Lbo1S.ForeColor = System.Drawing.Color.Black
        Me.Lbo1S.FormatToType = valrevexLabel.FormatType.Int
        Me.Lbo1S.Location = New System.Drawing.Point(102, 76)
        Me.Lbo1S.Name = "Lbo1S"
        Me.Lbo1S.Size = New System.Drawing.Size(90, 21)
        Me.Lbo1S.TabIndex = 295
        Me.Lbo1S.Text = "-"
        Me.Lbo1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbo1S.valrevexDisableBackColor = False
        Me.Lbo1S.valrevexDisableText = False
        Me.Lbo1S.valrevexDpName = "LBO1"
        Me.Lbo1S.valrevexGrpIndex = 2
        '
        'LboP
        '
        Me.LboP.BackColor = System.Drawing.SystemColors.Window
        Me.LboP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboP.ForeColor = System.Drawing.Color.Black
        Me.LboP.FormatToType = valrevexComboBox.FormatType.None
        Me.LboP.ItemHeight = 13
        Me.LboP.Location = New System.Drawing.Point(390, 52)
        Me.LboP.MaxDropDownItems = 15
        Me.LboP.Name = "LboP"
        Me.LboP.Size = New System.Drawing.Size(90, 21)
        Me.LboP.TabIndex = 293
        Me.LboP.ValuesToDiscard = Nothing
        Me.LboP.ValuesToKeep = Nothing
        Me.LboP.valrevexDisableText = False
        Me.LboP.valrevexDpAdditionalValue = ""
        Me.LboP.valrevexDpArrayIndex = 3
        Me.LboP.valrevexDpMax = 0
        Me.LboP.valrevexDpMin = 0
        Me.LboP.valrevexDpName = "LBO"
        Me.LboP.valrevexGrpIndex = 2
        '
        'LineCodeP
        '
        Me.LineCodeP.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeP.ForeColor = System.Drawing.Color.Black
        Me.LineCodeP.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeP.ItemHeight = 13
        Me.LineCodeP.Location = New System.Drawing.Point(390, 28)
        Me.LineCodeP.MaxDropDownItems = 15
        Me.LineCodeP.Name = "LineCodeP"
        Me.LineCodeP.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeP.TabIndex = 292
        Me.LineCodeP.ValuesToDiscard = Nothing
        Me.LineCodeP.ValuesToKeep = Nothing
        Me.LineCodeP.valrevexDisableText = False
        Me.LineCodeP.valrevexDpAdditionalValue = ""
        Me.LineCodeP.valrevexDpArrayIndex = 3
        Me.LineCodeP.valrevexDpMax = 0
        Me.LineCodeP.valrevexDpMin = 0
        Me.LineCodeP.valrevexDpName = "DS1LineCode"
        Me.LineCodeP.valrevexGrpIndex = 2
        '
        'lblDS1P
        '
        Me.lblDS1P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDS1P.Location = New System.Drawing.Point(390, 12)
        Me.lblDS1P.Name = "lblDS1P"
        Me.lblDS1P.Size = New System.Drawing.Size(90, 13)
        Me.lblDS1P.TabIndex = 290
        Me.lblDS1P.Text = "DS1-P"
        Me.lblDS1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LboQ
        '
        Me.LboQ.BackColor = System.Drawing.SystemColors.Window
        Me.LboQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboQ.ForeColor = System.Drawing.Color.Black
        Me.LboQ.FormatToType = valrevexComboBox.FormatType.None
        Me.LboQ.ItemHeight = 13
        Me.LboQ.Location = New System.Drawing.Point(294, 52)
        Me.LboQ.MaxDropDownItems = 15
        Me.LboQ.Name = "LboQ"
        Me.LboQ.Size = New System.Drawing.Size(90, 21)
        Me.LboQ.TabIndex = 282
        Me.LboQ.ValuesToDiscard = Nothing
        Me.LboQ.ValuesToKeep = Nothing
        Me.LboQ.valrevexDisableText = False
        Me.LboQ.valrevexDpAdditionalValue = ""
        Me.LboQ.valrevexDpArrayIndex = 2
        Me.LboQ.valrevexDpMax = 0
        Me.LboQ.valrevexDpMin = 0
        Me.LboQ.valrevexDpName = "LBO"
        Me.LboQ.valrevexGrpIndex = 2
        '
        'LineCodeQ
        '
        Me.LineCodeQ.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeQ.ForeColor = System.Drawing.Color.Black
        Me.LineCodeQ.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeQ.ItemHeight = 13
        Me.LineCodeQ.Location = New System.Drawing.Point(294, 28)
        Me.LineCodeQ.MaxDropDownItems = 15
        Me.LineCodeQ.Name = "LineCodeQ"
        Me.LineCodeQ.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeQ.TabIndex = 281
        Me.LineCodeQ.ValuesToDiscard = Nothing
        Me.LineCodeQ.ValuesToKeep = Nothing
        Me.LineCodeQ.valrevexDisableText = False
        Me.LineCodeQ.valrevexDpAdditionalValue = ""
        Me.LineCodeQ.valrevexDpArrayIndex = 2
        Me.LineCodeQ.valrevexDpMax = 0
        Me.LineCodeQ.valrevexDpMin = 0
        Me.LineCodeQ.valrevexDpName = "DS1LineCode"
        Me.LineCodeQ.valrevexGrpIndex = 2
        '
        'lblDs1Q
        '
        Me.lblDs1Q.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDs1Q.Location = New System.Drawing.Point(294, 12)
        Me.lblDs1Q.Name = "lblDs1Q"
        Me.lblDs1Q.Size = New System.Drawing.Size(90, 13)
        Me.lblDs1Q.TabIndex = 279
        Me.lblDs1Q.Text = "DS1-Q"
        Me.lblDs1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LboR
        '
        Me.LboR.BackColor = System.Drawing.SystemColors.Window
        Me.LboR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboR.ForeColor = System.Drawing.Color.Black
        Me.LboR.FormatToType = valrevexComboBox.FormatType.None
        Me.LboR.ItemHeight = 13
        Me.LboR.Location = New System.Drawing.Point(198, 52)
        Me.LboR.MaxDropDownItems = 15
        Me.LboR.Name = "LboR"
        Me.LboR.Size = New System.Drawing.Size(90, 21)
        Me.LboR.TabIndex = 271
        Me.LboR.ValuesToDiscard = Nothing
        Me.LboR.ValuesToKeep = Nothing
        Me.LboR.valrevexDisableText = False
        Me.LboR.valrevexDpAdditionalValue = ""
        Me.LboR.valrevexDpArrayIndex = 1
        Me.LboR.valrevexDpMax = 0
        Me.LboR.valrevexDpMin = 0
        Me.LboR.valrevexDpName = "LBO"
        Me.LboR.valrevexGrpIndex = 2
        '
        'LineCodeR
        '
        Me.LineCodeR.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeR.ForeColor = System.Drawing.Color.Black
        Me.LineCodeR.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeR.ItemHeight = 13
        Me.LineCodeR.Location = New System.Drawing.Point(198, 28)
        Me.LineCodeR.MaxDropDownItems = 15
        Me.LineCodeR.Name = "LineCodeR"
        Me.LineCodeR.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeR.TabIndex = 270
        Me.LineCodeR.ValuesToDiscard = Nothing
        Me.LineCodeR.ValuesToKeep = Nothing
        Me.LineCodeR.valrevexDisableText = False
        Me.LineCodeR.valrevexDpAdditionalValue = ""
        Me.LineCodeR.valrevexDpArrayIndex = 1
        Me.LineCodeR.valrevexDpMax = 0
        Me.LineCodeR.valrevexDpMin = 0
        Me.LineCodeR.valrevexDpName = "DS1LineCode"
        Me.LineCodeR.valrevexGrpIndex = 2
        '
        'lblDs1R
        '
        Me.lblDs1R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDs1R.Location = New System.Drawing.Point(198, 12)
        Me.lblDs1R.Name = "lblDs1R"
        Me.lblDs1R.Size = New System.Drawing.Size(90, 13)
        Me.lblDs1R.TabIndex = 268
        Me.lblDs1R.Text = "DS1-R"
        Me.lblDs1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LboS
        '
        Me.LboS.BackColor = System.Drawing.SystemColors.Window
        Me.LboS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboS.ForeColor = System.Drawing.Color.Black
        Me.LboS.FormatToType = valrevexComboBox.FormatType.None
        Me.LboS.ItemHeight = 13
        Me.LboS.Location = New System.Drawing.Point(102, 52)
        Me.LboS.MaxDropDownItems = 15
        Me.LboS.Name = "LboS"
        Me.LboS.Size = New System.Drawing.Size(90, 21)
        Me.LboS.TabIndex = 255
        Me.LboS.ValuesToDiscard = Nothing
        Me.LboS.ValuesToKeep = Nothing
        Me.LboS.valrevexDisableText = False
        Me.LboS.valrevexDpAdditionalValue = ""
        Me.LboS.valrevexDpMax = 0
        Me.LboS.valrevexDpMin = 0
        Me.LboS.valrevexDpName = "LBO"
        Me.LboS.valrevexGrpIndex = 2
        '
        'LineCodeS
        '
        Me.LineCodeS.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeS.ForeColor = System.Drawing.Color.Black
        Me.LineCodeS.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeS.ItemHeight = 13
        Me.LineCodeS.Location = New System.Drawing.Point(102, 28)
        Me.LineCodeS.MaxDropDownItems = 15
        Me.LineCodeS.Name = "LineCodeS"
        Me.LineCodeS.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeS.TabIndex = 254
        Me.LineCodeS.ValuesToDiscard = Nothing
        Me.LineCodeS.ValuesToKeep = Nothing
        Me.LineCodeS.valrevexDisableText = False
        Me.LineCodeS.valrevexDpAdditionalValue = ""
        Me.LineCodeS.valrevexDpMax = 0
        Me.LineCodeS.valrevexDpMin = 0
        Me.LineCodeS.valrevexDpName = "DS1LineCode"
        Me.LineCodeS.valrevexGrpIndex = 2
        '
        'lblLbo1
        '
        Me.lblLbo1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLbo1.Location = New System.Drawing.Point(8, 76)
        Me.lblLbo1.Name = "lblLbo1"
        Me.lblLbo1.Size = New System.Drawing.Size(94, 21)
        Me.lblLbo1.TabIndex = 251
        Me.lblLbo1.Text = "LBO (ft)"
        Me.lblLbo1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLbo1.valrevexDpName = "LBO1"
        Me.lblLbo1.valrevexGrpIndex = 2
        '
        'lblLbo
        '
        Me.lblLbo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLbo.Location = New System.Drawing.Point(8, 52)
        Me.lblLbo.Name = "lblLbo"
        Me.lblLbo.Size = New System.Drawing.Size(94, 21)
        Me.lblLbo.TabIndex = 250
        Me.lblLbo.Text = "LBO (m)"
        Me.lblLbo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLbo.valrevexDpName = "LBO"
        Me.lblLbo.valrevexGrpIndex = 2
        '
        'lblLineCode
        '
        Me.lblLineCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineCode.Location = New System.Drawing.Point(8, 28)
        Me.lblLineCode.Name = "lblLineCode"
        Me.lblLineCode.Size = New System.Drawing.Size(94, 21)
        Me.lblLineCode.TabIndex = 249
        Me.lblLineCode.Text = "Line Code"
        Me.lblLineCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineCode.valrevexDpName = "DS1LineCode"
        Me.lblLineCode.valrevexGrpIndex = 2
        '
        'lblDs1S
        '
        Me.lblDs1S.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDs1S.Location = New System.Drawing.Point(102, 12)
        Me.lblDs1S.Name = "lblDs1S"
        Me.lblDs1S.Size = New System.Drawing.Size(90, 13)
        Me.lblDs1S.TabIndex = 241
        Me.lblDs1S.Text = "DS1-S"
        Me.lblDs1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbDs1Test
        '
        Me.grbDs1Test.Controls.Add(Me.DS1ForceP)
        Me.grbDs1Test.Controls.Add(Me.DS1ForceQ)
        Me.grbDs1Test.Controls.Add(Me.DS1ForceR)
        Me.grbDs1Test.Controls.Add(Me.DS1ForceS)
        Me.grbDs1Test.Controls.Add(Me.lblDs1Force)
        Me.grbDs1Test.Controls.Add(Me.OpModeP)
        Me.grbDs1Test.Controls.Add(Me.OpModeQ)
        Me.grbDs1Test.Controls.Add(Me.OpModeR)
        Me.grbDs1Test.Controls.Add(Me.OpModeS)
        Me.grbDs1Test.Controls.Add(Me.lblOpMode)
        Me.grbDs1Test.Controls.Add(Me.Label5)
        Me.grbDs1Test.Controls.Add(Me.Label6)
        Me.grbDs1Test.Controls.Add(Me.Label7)
        Me.grbDs1Test.Controls.Add(Me.Label8)
        Me.grbDs1Test.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDs1Test.Location = New System.Drawing.Point(3, 125)
        Me.grbDs1Test.Name = "grbDs1Test"
        Me.grbDs1Test.Size = New System.Drawing.Size(487, 88)
        Me.grbDs1Test.TabIndex = 73
        Me.grbDs1Test.TabStop = False
        Me.grbDs1Test.Text = "DS1 Tests"
        '
        'DS1ForceP
        '
        Me.DS1ForceP.BackColor = System.Drawing.SystemColors.Window
        Me.DS1ForceP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DS1ForceP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS1ForceP.ForeColor = System.Drawing.Color.Black
        Me.DS1ForceP.FormatToType = valrevexComboBox.FormatType.None
        Me.DS1ForceP.ItemHeight = 13
        Me.DS1ForceP.Location = New System.Drawing.Point(389, 52)
        Me.DS1ForceP.MaxDropDownItems = 15
        Me.DS1ForceP.Name = "DS1ForceP"
        Me.DS1ForceP.Size = New System.Drawing.Size(90, 21)
        Me.DS1ForceP.TabIndex = 305
        Me.DS1ForceP.ValuesToDiscard = Nothing
        Me.DS1ForceP.ValuesToKeep = Nothing
        Me.DS1ForceP.valrevexDisableText = False
        Me.DS1ForceP.valrevexDpAdditionalValue = ""
        Me.DS1ForceP.valrevexDpMax = 0
        Me.DS1ForceP.valrevexDpMin = 0
        Me.DS1ForceP.valrevexDpName = "ForceAisP"
        Me.DS1ForceP.valrevexGrpIndex = 2
        '
        'DS1ForceQ
        '
        Me.DS1ForceQ.BackColor = System.Drawing.SystemColors.Window
        Me.DS1ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DS1ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS1ForceQ.ForeColor = System.Drawing.Color.Black
        Me.DS1ForceQ.FormatToType = valrevexComboBox.FormatType.None
        Me.DS1ForceQ.ItemHeight = 13
        Me.DS1ForceQ.Location = New System.Drawing.Point(293, 52)
        Me.DS1ForceQ.MaxDropDownItems = 15
        Me.DS1ForceQ.Name = "DS1ForceQ"
        Me.DS1ForceQ.Size = New System.Drawing.Size(90, 21)
        Me.DS1ForceQ.TabIndex = 304
        Me.DS1ForceQ.ValuesToDiscard = Nothing
        Me.DS1ForceQ.ValuesToKeep = Nothing
        Me.DS1ForceQ.valrevexDisableText = False
        Me.DS1ForceQ.valrevexDpAdditionalValue = ""
        Me.DS1ForceQ.valrevexDpMax = 0
        Me.DS1ForceQ.valrevexDpMin = 0
        Me.DS1ForceQ.valrevexDpName = "ForceAisQ"
        Me.DS1ForceQ.valrevexGrpIndex = 2
        '
        'DS1ForceR
        '
        Me.DS1ForceR.BackColor = System.Drawing.SystemColors.Window
        Me.DS1ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DS1ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS1ForceR.ForeColor = System.Drawing.Color.Black
        Me.DS1ForceR.FormatToType = valrevexComboBox.FormatType.None
        Me.DS1ForceR.ItemHeight = 13
        Me.DS1ForceR.Location = New System.Drawing.Point(197, 52)
        Me.DS1ForceR.MaxDropDownItems = 15
        Me.DS1ForceR.Name = "DS1ForceR"
        Me.DS1ForceR.Size = New System.Drawing.Size(90, 21)
        Me.DS1ForceR.TabIndex = 303
        Me.DS1ForceR.ValuesToDiscard = Nothing
        Me.DS1ForceR.ValuesToKeep = Nothing
        Me.DS1ForceR.valrevexDisableText = False
        Me.DS1ForceR.valrevexDpAdditionalValue = ""
        Me.DS1ForceR.valrevexDpMax = 0
        Me.DS1ForceR.valrevexDpMin = 0
        Me.DS1ForceR.valrevexDpName = "ForceAisR"
        Me.DS1ForceR.valrevexGrpIndex = 2
        '
        'DS1ForceS
        '
        Me.DS1ForceS.BackColor = System.Drawing.SystemColors.Window
        Me.DS1ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DS1ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS1ForceS.ForeColor = System.Drawing.Color.Black
        Me.DS1ForceS.FormatToType = valrevexComboBox.FormatType.None
        Me.DS1ForceS.ItemHeight = 13
        Me.DS1ForceS.Location = New System.Drawing.Point(102, 52)
        Me.DS1ForceS.MaxDropDownItems = 15
        Me.DS1ForceS.Name = "DS1ForceS"
        Me.DS1ForceS.Size = New System.Drawing.Size(90, 21)
        Me.DS1ForceS.TabIndex = 302
        Me.DS1ForceS.ValuesToDiscard = Nothing
        Me.DS1ForceS.ValuesToKeep = Nothing
        Me.DS1ForceS.valrevexDisableText = False
        Me.DS1ForceS.valrevexDpAdditionalValue = ""
        Me.DS1ForceS.valrevexDpMax = 0
        Me.DS1ForceS.valrevexDpMin = 0
        Me.DS1ForceS.valrevexDpName = "ForceAisS"
        Me.DS1ForceS.valrevexGrpIndex = 2
        '
        'lblDs1Force
        '
        Me.lblDs1Force.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs1Force.Location = New System.Drawing.Point(8, 52)
        Me.lblDs1Force.Name = "lblDs1Force"
        Me.lblDs1Force.Size = New System.Drawing.Size(94, 21)
        Me.lblDs1Force.TabIndex = 301
        Me.lblDs1Force.Text = "Force AIS"
        Me.lblDs1Force.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDs1Force.valrevexDpName = "ForceAisS"
        Me.lblDs1Force.valrevexGrpIndex = 2
        '
        'OpModeP
        '
        Me.OpModeP.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeP.ForeColor = System.Drawing.Color.Black
        Me.OpModeP.FormatToType = valrevexComboBox.FormatType.None
        Me.OpModeP.ItemHeight = 13
        Me.OpModeP.Location = New System.Drawing.Point(389, 28)
        Me.OpModeP.MaxDropDownItems = 15
        Me.OpModeP.Name = "OpModeP"
        Me.OpModeP.Size = New System.Drawing.Size(90, 21)
        Me.OpModeP.TabIndex = 296
        Me.OpModeP.ValuesToDiscard = Nothing
        Me.OpModeP.ValuesToKeep = Nothing
        Me.OpModeP.valrevexDisableText = False
        Me.OpModeP.valrevexDpAdditionalValue = ""
        Me.OpModeP.valrevexDpArrayIndex = 3
        Me.OpModeP.valrevexDpMax = 0
        Me.OpModeP.valrevexDpMin = 0
        Me.OpModeP.valrevexDpName = "Loopback"
        Me.OpModeP.valrevexGrpIndex = 2
        '
        'OpModeQ
        '
        Me.OpModeQ.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeQ.ForeColor = System.Drawing.Color.Black
        Me.OpModeQ.FormatToType = valrevexComboBox.FormatType.None
        Me.OpModeQ.ItemHeight = 13
        Me.OpModeQ.Location = New System.Drawing.Point(293, 28)
        Me.OpModeQ.MaxDropDownItems = 15
        Me.OpModeQ.Name = "OpModeQ"
        Me.OpModeQ.Size = New System.Drawing.Size(90, 21)
        Me.OpModeQ.TabIndex = 295
        Me.OpModeQ.ValuesToDiscard = Nothing
        Me.OpModeQ.ValuesToKeep = Nothing
        Me.OpModeQ.valrevexDisableText = False
        Me.OpModeQ.valrevexDpAdditionalValue = ""
        Me.OpModeQ.valrevexDpArrayIndex = 2
        Me.OpModeQ.valrevexDpMax = 0
        Me.OpModeQ.valrevexDpMin = 0
        Me.OpModeQ.valrevexDpName = "Loopback"
        Me.OpModeQ.valrevexGrpIndex = 2
        '
        'OpModeR
        '
        Me.OpModeR.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeR.ForeColor = System.Drawing.Color.Black
        Me.OpModeR.FormatToType = valrevexComboBox.FormatType.None
        Me.OpModeR.ItemHeight = 13
        Me.OpModeR.Location = New System.Drawing.Point(197, 28)
        Me.OpModeR.MaxDropDownItems = 15
        Me.OpModeR.Name = "OpModeR"
        Me.OpModeR.Size = New System.Drawing.Size(90, 21)
        Me.OpModeR.TabIndex = 294
        Me.OpModeR.ValuesToDiscard = Nothing
        Me.OpModeR.ValuesToKeep = Nothing
        Me.OpModeR.valrevexDisableText = False
        Me.OpModeR.valrevexDpAdditionalValue = ""
        Me.OpModeR.valrevexDpArrayIndex = 1
        Me.OpModeR.valrevexDpMax = 0
        Me.OpModeR.valrevexDpMin = 0
        Me.OpModeR.valrevexDpName = "Loopback"
        Me.OpModeR.valrevexGrpIndex = 2
        '
        'OpModeS
        '
        Me.OpModeS.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeS.ForeColor = System.Drawing.Color.Black
        Me.OpModeS.FormatToType = valrevexComboBox.FormatType.None
        Me.OpModeS.ItemHeight = 13
        Me.OpModeS.Location = New System.Drawing.Point(102, 28)
        Me.OpModeS.MaxDropDownItems = 15
        Me.OpModeS.Name = "OpModeS"
        Me.OpModeS.Size = New System.Drawing.Size(90, 21)
        Me.OpModeS.TabIndex = 293
        Me.OpModeS.ValuesToDiscard = Nothing
        Me.OpModeS.ValuesToKeep = Nothing
        Me.OpModeS.valrevexDisableText = False
        Me.OpModeS.valrevexDpAdditionalValue = ""
        Me.OpModeS.valrevexDpMax = 0
        Me.OpModeS.valrevexDpMin = 0
        Me.OpModeS.valrevexDpName = "Loopback"
        Me.OpModeS.valrevexGrpIndex = 2
        '
        'lblOpMode
        '
        Me.lblOpMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpMode.Location = New System.Drawing.Point(8, 28)
        Me.lblOpMode.Name = "lblOpMode"
        Me.lblOpMode.Size = New System.Drawing.Size(94, 21)
        Me.lblOpMode.TabIndex = 292
        Me.lblOpMode.Text = "Loopback"
        Me.lblOpMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpMode.valrevexDpName = "Loopback"
        Me.lblOpMode.valrevexGrpIndex = 2
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(390, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 290
        Me.Label5.Text = "DS1-P"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(294, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 279
        Me.Label6.Text = "DS1-Q"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(198, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 268
        Me.Label7.Text = "DS1-R"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(102, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 241
        Me.Label8.Text = "DS1-S"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbDs1Monitor
        '
        Me.grbDs1Monitor.Controls.Add(Me.clrBpvAll)
        Me.grbDs1Monitor.Controls.Add(Me.ClrBpvP)
        Me.grbDs1Monitor.Controls.Add(Me.ClrBpvQ)
        Me.grbDs1Monitor.Controls.Add(Me.clrBpvR)
        Me.grbDs1Monitor.Controls.Add(Me.clrBpvS)
        Me.grbDs1Monitor.Controls.Add(Me.BpvP)
        Me.grbDs1Monitor.Controls.Add(Me.BpvQ)
        Me.grbDs1Monitor.Controls.Add(Me.BpvR)
        Me.grbDs1Monitor.Controls.Add(Me.BpvS)
        Me.grbDs1Monitor.Controls.Add(Me.lblBpvCount)
        Me.grbDs1Monitor.Controls.Add(Me.Ds1StatusP)
        Me.grbDs1Monitor.Controls.Add(Me.Ds1StatusQ)
        Me.grbDs1Monitor.Controls.Add(Me.Ds1StatusR)
        Me.grbDs1Monitor.Controls.Add(Me.Ds1StatusS)
        Me.grbDs1Monitor.Controls.Add(Me.lblDs1Status)
        Me.grbDs1Monitor.Controls.Add(Me.Ds1AlmEnableP)
        Me.grbDs1Monitor.Controls.Add(Me.Ds1AlmEnableQ)
        Me.grbDs1Monitor.Controls.Add(Me.Ds1AlmEnableR)
        Me.grbDs1Monitor.Controls.Add(Me.Ds1AlmEnableS)
        Me.grbDs1Monitor.Controls.Add(Me.lblDs1AlmEnable)
        Me.grbDs1Monitor.Controls.Add(Me.Label1)
        Me.grbDs1Monitor.Controls.Add(Me.Label2)
        Me.grbDs1Monitor.Controls.Add(Me.Label3)
        Me.grbDs1Monitor.Controls.Add(Me.Label4)
        Me.grbDs1Monitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDs1Monitor.Location = New System.Drawing.Point(3, 219)
        Me.grbDs1Monitor.Name = "grbDs1Monitor"
        Me.grbDs1Monitor.Size = New System.Drawing.Size(487, 160)
        Me.grbDs1Monitor.TabIndex = 72
        Me.grbDs1Monitor.TabStop = False
        Me.grbDs1Monitor.Text = "DS1 Input Monitor"
        '
        'clrBpvAll
        '
        Me.clrBpvAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvAll.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvAll.ForeColor = System.Drawing.Color.Black
        Me.clrBpvAll.Location = New System.Drawing.Point(221, 129)
        Me.clrBpvAll.Name = "clrBpvAll"
        Me.clrBpvAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvAll.Size = New System.Drawing.Size(140, 22)
        Me.clrBpvAll.TabIndex = 324
        Me.clrBpvAll.Text = "Clear All BPV Counts"
        Me.clrBpvAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvAll.UseVisualStyleBackColor = False
        Me.clrBpvAll.valrevexAllowCheckedWhenDisabled = False
        Me.clrBpvAll.valrevexDisableBackColor = False
        Me.clrBpvAll.valrevexDisableText = False
        Me.clrBpvAll.valrevexDpName = "rstBpvAll"
        Me.clrBpvAll.valrevexGrpIndex = 2
        '
        'ClrBpvP
        '
        Me.ClrBpvP.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClrBpvP.BackColor = System.Drawing.SystemColors.Control
        Me.ClrBpvP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ClrBpvP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClrBpvP.ForeColor = System.Drawing.Color.Black
        Me.ClrBpvP.Location = New System.Drawing.Point(390, 103)
        Me.ClrBpvP.Name = "ClrBpvP"
        Me.ClrBpvP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClrBpvP.Size = New System.Drawing.Size(90, 22)
        Me.ClrBpvP.TabIndex = 323
        Me.ClrBpvP.Text = "Clear BPV"
        Me.ClrBpvP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClrBpvP.UseVisualStyleBackColor = False
        Me.ClrBpvP.valrevexAllowCheckedWhenDisabled = False
        Me.ClrBpvP.valrevexDisableBackColor = False
        Me.ClrBpvP.valrevexDisableText = False
        Me.ClrBpvP.valrevexDpArrayIndex = 3
        Me.ClrBpvP.valrevexDpName = "rstBpv"
        Me.ClrBpvP.valrevexGrpIndex = 2
        '
        'ClrBpvQ
        '
        Me.ClrBpvQ.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClrBpvQ.BackColor = System.Drawing.SystemColors.Control
        Me.ClrBpvQ.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ClrBpvQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClrBpvQ.ForeColor = System.Drawing.Color.Black
        Me.ClrBpvQ.Location = New System.Drawing.Point(294, 103)
        Me.ClrBpvQ.Name = "ClrBpvQ"
        Me.ClrBpvQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClrBpvQ.Size = New System.Drawing.Size(90, 22)
        Me.ClrBpvQ.TabIndex = 322
        Me.ClrBpvQ.Text = "Clear BPV"
        Me.ClrBpvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClrBpvQ.UseVisualStyleBackColor = False
        Me.ClrBpvQ.valrevexAllowCheckedWhenDisabled = False
        Me.ClrBpvQ.valrevexDisableBackColor = False
        Me.ClrBpvQ.valrevexDisableText = False
        Me.ClrBpvQ.valrevexDpArrayIndex = 2
        Me.ClrBpvQ.valrevexDpName = "rstBpv"
        Me.ClrBpvQ.valrevexGrpIndex = 2
        '
        'clrBpvR
        '
        Me.clrBpvR.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvR.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvR.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvR.ForeColor = System.Drawing.Color.Black
        Me.clrBpvR.Location = New System.Drawing.Point(198, 103)
        Me.clrBpvR.Name = "clrBpvR"
        Me.clrBpvR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvR.Size = New System.Drawing.Size(90, 22)
        Me.clrBpvR.TabIndex = 321
        Me.clrBpvR.Text = "Clear BPV"
        Me.clrBpvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvR.UseVisualStyleBackColor = False
        Me.clrBpvR.valrevexAllowCheckedWhenDisabled = False
        Me.clrBpvR.valrevexDisableBackColor = False
        Me.clrBpvR.valrevexDisableText = False
        Me.clrBpvR.valrevexDpArrayIndex = 1
        Me.clrBpvR.valrevexDpName = "rstBpv"
        Me.clrBpvR.valrevexGrpIndex = 2
        '
        'clrBpvS
        '
        Me.clrBpvS.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvS.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvS.ForeColor = System.Drawing.Color.Black
        Me.clrBpvS.Location = New System.Drawing.Point(102, 103)
        Me.clrBpvS.Name = "clrBpvS"
        Me.clrBpvS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvS.Size = New System.Drawing.Size(90, 22)
        Me.clrBpvS.TabIndex = 320
        Me.clrBpvS.Text = "Clear BPV"
        Me.clrBpvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvS.UseVisualStyleBackColor = False
        Me.clrBpvS.valrevexAllowCheckedWhenDisabled = False
        Me.clrBpvS.valrevexDisableBackColor = False
        Me.clrBpvS.valrevexDisableText = False
        Me.clrBpvS.valrevexDpName = "rstBpv"
        Me.clrBpvS.valrevexGrpIndex = 2
    End Sub

End Class
