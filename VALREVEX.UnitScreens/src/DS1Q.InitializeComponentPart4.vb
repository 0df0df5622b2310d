Partial Class DS1Q
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'BpvP
        '
        Me.BpvP.BackColor = System.Drawing.SystemColors.Control
        Me.BpvP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvP.ForeColor = System.Drawing.Color.Black
        Me.BpvP.FormatToType = valrevexLabel.FormatType.None
        Me.BpvP.Location = New System.Drawing.Point(390, 76)
        Me.BpvP.Name = "BpvP"
        Me.BpvP.Size = New System.Drawing.Size(90, 21)
        Me.BpvP.TabIndex = 319
        Me.BpvP.Text = "-"
        Me.BpvP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvP.valrevexDisableBackColor = False
        Me.BpvP.valrevexDisableText = False
        Me.BpvP.valrevexDpArrayIndex = 3
        Me.BpvP.valrevexDpName = "BpvSeconds"

        Me.BpvP.valrevexGrpIndex = 2
        '
        'BpvQ
        '
        Me.BpvQ.BackColor = System.Drawing.SystemColors.Control
        Me.BpvQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvQ.ForeColor = System.Drawing.Color.Black
        Me.BpvQ.FormatToType = valrevexLabel.FormatType.None
        Me.BpvQ.Location = New System.Drawing.Point(294, 76)
        Me.BpvQ.Name = "BpvQ"
        Me.BpvQ.Size = New System.Drawing.Size(90, 21)
        Me.BpvQ.TabIndex = 318
        Me.BpvQ.Text = "-"
        Me.BpvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvQ.valrevexDisableBackColor = False
        Me.BpvQ.valrevexDisableText = False
        Me.BpvQ.valrevexDpArrayIndex = 2
        Me.BpvQ.valrevexDpName = "BpvSeconds"

        Me.BpvQ.valrevexGrpIndex = 2
        '
        'BpvR
        '
        Me.BpvR.BackColor = System.Drawing.SystemColors.Control
        Me.BpvR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvR.ForeColor = System.Drawing.Color.Black
        Me.BpvR.FormatToType = valrevexLabel.FormatType.None
        Me.BpvR.Location = New System.Drawing.Point(198, 76)
        Me.BpvR.Name = "BpvR"
        Me.BpvR.Size = New System.Drawing.Size(90, 21)
        Me.BpvR.TabIndex = 317
        Me.BpvR.Text = "-"
        Me.BpvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvR.valrevexDisableBackColor = False
        Me.BpvR.valrevexDisableText = False
        Me.BpvR.valrevexDpArrayIndex = 1
        Me.BpvR.valrevexDpName = "BpvSeconds"

        Me.BpvR.valrevexGrpIndex = 2
        '
        'BpvS
        '
        Me.BpvS.BackColor = System.Drawing.SystemColors.Control
        Me.BpvS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvS.ForeColor = System.Drawing.Color.Black
        Me.BpvS.FormatToType = valrevexLabel.FormatType.None
        Me.BpvS.Location = New System.Drawing.Point(102, 76)
        Me.BpvS.Name = "BpvS"
        Me.BpvS.Size = New System.Drawing.Size(90, 21)
        Me.BpvS.TabIndex = 316
        Me.BpvS.Text = "-"
        Me.BpvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvS.valrevexDisableBackColor = False
        Me.BpvS.valrevexDisableText = False
        Me.BpvS.valrevexDpName = "BpvSeconds"

        Me.BpvS.valrevexGrpIndex = 2
        '
        'lblBpvCount
        '
        Me.lblBpvCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBpvCount.Location = New System.Drawing.Point(8, 76)
        Me.lblBpvCount.Name = "lblBpvCount"
        Me.lblBpvCount.Size = New System.Drawing.Size(94, 21)
        Me.lblBpvCount.TabIndex = 315
        Me.lblBpvCount.Text = "BPV (Err. Sec.)"
        Me.lblBpvCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBpvCount.valrevexDpName = "BpvSeconds"

        Me.lblBpvCount.valrevexGrpIndex = 2
        '
        'Ds1StatusP
        '
        Me.Ds1StatusP.BackColor = System.Drawing.SystemColors.Control
        Me.Ds1StatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ds1StatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1StatusP.ForeColor = System.Drawing.Color.Black
        Me.Ds1StatusP.FormatToType = valrevexLabel.FormatType.None
        Me.Ds1StatusP.Location = New System.Drawing.Point(390, 52)
        Me.Ds1StatusP.Name = "Ds1StatusP"
        Me.Ds1StatusP.Size = New System.Drawing.Size(90, 21)
        Me.Ds1StatusP.TabIndex = 314
        Me.Ds1StatusP.Text = "-"
        Me.Ds1StatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ds1StatusP.valrevexDisableBackColor = False
        Me.Ds1StatusP.valrevexDisableText = False
        Me.Ds1StatusP.valrevexDpName = "Ds1StatusP"

        Me.Ds1StatusP.valrevexGrpIndex = 2
        '
        'Ds1StatusQ
        '
        Me.Ds1StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.Ds1StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ds1StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1StatusQ.ForeColor = System.Drawing.Color.Black
        Me.Ds1StatusQ.FormatToType = valrevexLabel.FormatType.None
        Me.Ds1StatusQ.Location = New System.Drawing.Point(294, 52)
        Me.Ds1StatusQ.Name = "Ds1StatusQ"
        Me.Ds1StatusQ.Size = New System.Drawing.Size(90, 21)
        Me.Ds1StatusQ.TabIndex = 313
        Me.Ds1StatusQ.Text = "-"
        Me.Ds1StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ds1StatusQ.valrevexDisableBackColor = False
        Me.Ds1StatusQ.valrevexDisableText = False
        Me.Ds1StatusQ.valrevexDpName = "Ds1StatusQ"

        Me.Ds1StatusQ.valrevexGrpIndex = 2
        '
        'Ds1StatusR
        '
        Me.Ds1StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.Ds1StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ds1StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1StatusR.ForeColor = System.Drawing.Color.Black
        Me.Ds1StatusR.FormatToType = valrevexLabel.FormatType.None
        Me.Ds1StatusR.Location = New System.Drawing.Point(198, 52)
        Me.Ds1StatusR.Name = "Ds1StatusR"
        Me.Ds1StatusR.Size = New System.Drawing.Size(90, 21)
        Me.Ds1StatusR.TabIndex = 312
        Me.Ds1StatusR.Text = "-"
        Me.Ds1StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ds1StatusR.valrevexDisableBackColor = False
        Me.Ds1StatusR.valrevexDisableText = False
        Me.Ds1StatusR.valrevexDpName = "Ds1StatusR"

        Me.Ds1StatusR.valrevexGrpIndex = 2
        '
        'Ds1StatusS
        '
        Me.Ds1StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.Ds1StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ds1StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1StatusS.ForeColor = System.Drawing.Color.Black
        Me.Ds1StatusS.FormatToType = valrevexLabel.FormatType.None
        Me.Ds1StatusS.Location = New System.Drawing.Point(102, 52)
        Me.Ds1StatusS.Name = "Ds1StatusS"
        Me.Ds1StatusS.Size = New System.Drawing.Size(90, 21)
        Me.Ds1StatusS.TabIndex = 311
        Me.Ds1StatusS.Text = "-"
        Me.Ds1StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ds1StatusS.valrevexDisableBackColor = False
        Me.Ds1StatusS.valrevexDisableText = False
        Me.Ds1StatusS.valrevexDpName = "Ds1StatusS"

        Me.Ds1StatusS.valrevexGrpIndex = 2
        '
        'lblDs1Status
        '
        Me.lblDs1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs1Status.Location = New System.Drawing.Point(8, 52)
        Me.lblDs1Status.Name = "lblDs1Status"
        Me.lblDs1Status.Size = New System.Drawing.Size(94, 21)
        Me.lblDs1Status.TabIndex = 310
        Me.lblDs1Status.Text = "DS1 Status"
        Me.lblDs1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDs1Status.valrevexDpName = "Ds1StatusS"
        Me.lblDs1Status.valrevexGrpIndex = 2
        '
        'Ds1AlmEnableP
        '
        Me.Ds1AlmEnableP.BackColor = System.Drawing.SystemColors.Window
        Me.Ds1AlmEnableP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Ds1AlmEnableP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1AlmEnableP.ForeColor = System.Drawing.Color.Black
        Me.Ds1AlmEnableP.FormatToType = valrevexComboBox.FormatType.None
        Me.Ds1AlmEnableP.ItemHeight = 13
        Me.Ds1AlmEnableP.Location = New System.Drawing.Point(390, 28)
        Me.Ds1AlmEnableP.MaxDropDownItems = 15
        Me.Ds1AlmEnableP.Name = "Ds1AlmEnableP"
        Me.Ds1AlmEnableP.Size = New System.Drawing.Size(90, 21)
        Me.Ds1AlmEnableP.TabIndex = 309
        Me.Ds1AlmEnableP.ValuesToDiscard = Nothing
        Me.Ds1AlmEnableP.ValuesToKeep = Nothing
        Me.Ds1AlmEnableP.valrevexDisableText = False
        Me.Ds1AlmEnableP.valrevexDpAdditionalValue = ""
        Me.Ds1AlmEnableP.valrevexDpArrayIndex = 3
        Me.Ds1AlmEnableP.valrevexDpMax = 0
        Me.Ds1AlmEnableP.valrevexDpMin = 0
        Me.Ds1AlmEnableP.valrevexDpName = "Ds1AlarmEnable"

        Me.Ds1AlmEnableP.valrevexGrpIndex = 2
        '
        'Ds1AlmEnableQ
        '
        Me.Ds1AlmEnableQ.BackColor = System.Drawing.SystemColors.Window
        Me.Ds1AlmEnableQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Ds1AlmEnableQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1AlmEnableQ.ForeColor = System.Drawing.Color.Black
        Me.Ds1AlmEnableQ.FormatToType = valrevexComboBox.FormatType.None
        Me.Ds1AlmEnableQ.ItemHeight = 13
        Me.Ds1AlmEnableQ.Location = New System.Drawing.Point(294, 28)
        Me.Ds1AlmEnableQ.MaxDropDownItems = 15
        Me.Ds1AlmEnableQ.Name = "Ds1AlmEnableQ"
        Me.Ds1AlmEnableQ.Size = New System.Drawing.Size(90, 21)
        Me.Ds1AlmEnableQ.TabIndex = 308
        Me.Ds1AlmEnableQ.ValuesToDiscard = Nothing
        Me.Ds1AlmEnableQ.ValuesToKeep = Nothing
        Me.Ds1AlmEnableQ.valrevexDisableText = False
        Me.Ds1AlmEnableQ.valrevexDpAdditionalValue = ""
        Me.Ds1AlmEnableQ.valrevexDpArrayIndex = 2
        Me.Ds1AlmEnableQ.valrevexDpMax = 0
        Me.Ds1AlmEnableQ.valrevexDpMin = 0
        Me.Ds1AlmEnableQ.valrevexDpName = "Ds1AlarmEnable"

        Me.Ds1AlmEnableQ.valrevexGrpIndex = 2
        '
        'Ds1AlmEnableR
        '
        Me.Ds1AlmEnableR.BackColor = System.Drawing.SystemColors.Window
        Me.Ds1AlmEnableR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Ds1AlmEnableR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1AlmEnableR.ForeColor = System.Drawing.Color.Black
        Me.Ds1AlmEnableR.FormatToType = valrevexComboBox.FormatType.None
        Me.Ds1AlmEnableR.ItemHeight = 13
        Me.Ds1AlmEnableR.Location = New System.Drawing.Point(198, 28)
        Me.Ds1AlmEnableR.MaxDropDownItems = 15
        Me.Ds1AlmEnableR.Name = "Ds1AlmEnableR"
        Me.Ds1AlmEnableR.Size = New System.Drawing.Size(90, 21)
        Me.Ds1AlmEnableR.TabIndex = 307
        Me.Ds1AlmEnableR.ValuesToDiscard = Nothing
        Me.Ds1AlmEnableR.ValuesToKeep = Nothing
        Me.Ds1AlmEnableR.valrevexDisableText = False
        Me.Ds1AlmEnableR.valrevexDpAdditionalValue = ""
        Me.Ds1AlmEnableR.valrevexDpArrayIndex = 1
        Me.Ds1AlmEnableR.valrevexDpMax = 0
        Me.Ds1AlmEnableR.valrevexDpMin = 0
        Me.Ds1AlmEnableR.valrevexDpName = "Ds1AlarmEnable"

        Me.Ds1AlmEnableR.valrevexGrpIndex = 2
        '
        'Ds1AlmEnableS
        '
        Me.Ds1AlmEnableS.BackColor = System.Drawing.SystemColors.Window
        Me.Ds1AlmEnableS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Ds1AlmEnableS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds1AlmEnableS.ForeColor = System.Drawing.Color.Black
        Me.Ds1AlmEnableS.FormatToType = valrevexComboBox.FormatType.None
        Me.Ds1AlmEnableS.ItemHeight = 13
        Me.Ds1AlmEnableS.Location = New System.Drawing.Point(102, 28)
        Me.Ds1AlmEnableS.MaxDropDownItems = 15
        Me.Ds1AlmEnableS.Name = "Ds1AlmEnableS"
        Me.Ds1AlmEnableS.Size = New System.Drawing.Size(90, 21)
        Me.Ds1AlmEnableS.TabIndex = 306
        Me.Ds1AlmEnableS.ValuesToDiscard = Nothing
        Me.Ds1AlmEnableS.ValuesToKeep = Nothing
        Me.Ds1AlmEnableS.valrevexDisableText = False
        Me.Ds1AlmEnableS.valrevexDpAdditionalValue = ""
        Me.Ds1AlmEnableS.valrevexDpMax = 0
        Me.Ds1AlmEnableS.valrevexDpMin = 0
        Me.Ds1AlmEnableS.valrevexDpName = "Ds1AlarmEnable"

        Me.Ds1AlmEnableS.valrevexGrpIndex = 2
        '
        'lblDs1AlmEnable
        '
        Me.lblDs1AlmEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs1AlmEnable.Location = New System.Drawing.Point(8, 28)
        Me.lblDs1AlmEnable.Name = "lblDs1AlmEnable"
        Me.lblDs1AlmEnable.Size = New System.Drawing.Size(94, 21)
        Me.lblDs1AlmEnable.TabIndex = 305
        Me.lblDs1AlmEnable.Text = "Alarm Enable"
        Me.lblDs1AlmEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDs1AlmEnable.valrevexDpName = "Ds1AlarmEnable"
        Me.lblDs1AlmEnable.valrevexGrpIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(390, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 290
        Me.Label1.Text = "DS1-P"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(294, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 279
        Me.Label2.Text = "DS1-Q"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(198, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 268
        Me.Label3.Text = "DS1-R"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(102, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 241
        Me.Label4.Text = "DS1-S"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbJvtSel)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(495, 381)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show VT"
        Me.TabJvtData.ToolTipText = "JVT Traffic Data"
        '
        'grbJvtSel
        '
        Me.grbJvtSel.Controls.Add(Me.JvtP)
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
        'JvtP
        '
        Me.JvtP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtP.Location = New System.Drawing.Point(296, 14)
        Me.JvtP.Name = "JvtP"
        Me.JvtP.Size = New System.Drawing.Size(52, 22)
        Me.JvtP.TabIndex = 3
        Me.JvtP.Text = "JVT-P"
        '
        'JvtQ
        '
        Me.JvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtQ.Location = New System.Drawing.Point(208, 14)
        Me.JvtQ.Name = "JvtQ"
        Me.JvtQ.Size = New System.Drawing.Size(52, 22)
        Me.JvtQ.TabIndex = 2
        Me.JvtQ.Text = "JVT-Q"
        '
        'JvtR
        '
        Me.JvtR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtR.Location = New System.Drawing.Point(124, 14)
        Me.JvtR.Name = "JvtR"
        Me.JvtR.Size = New System.Drawing.Size(52, 22)
        Me.JvtR.TabIndex = 1
        Me.JvtR.Text = "JVT-R"
        '
        'JvtS
        '
        Me.JvtS.Checked = True
        Me.JvtS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtS.Location = New System.Drawing.Point(36, 14)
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
        Me.lblV1.BackColor = System.Drawing.SystemColors.Control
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
        Me.jvtDataTable.valrevexDpV5Location = ""
        Me.jvtDataTable.valrevexJifMode = valrevexJvtData.JifModes.DS1Q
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
        Me.lblNoAssigned.TabIndex = 477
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
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(128, 108)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(88, 22)
        Me.UnitTemperature.TabIndex = 33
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
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 108)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(121, 22)
        Me.lblUnitTemperature.TabIndex = 6
        Me.lblUnitTemperature.Text = "Unit Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'DS1Q
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "DS1Q"
        Me.Size = New System.Drawing.Size(505, 492)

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
        Me.TabDS1Status.ResumeLayout(False)
        Me.grbDs1X.ResumeLayout(False)
        Me.grbDs1Test.ResumeLayout(False)
        Me.grbDs1Monitor.ResumeLayout(False)
        Me.TabJvtData.ResumeLayout(False)
        Me.grbJvtSel.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#Region " Other Stuff "

    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents grbJvtSel As System.Windows.Forms.GroupBox
    Friend WithEvents JvtP As System.Windows.Forms.RadioButton
    Friend WithEvents JvtQ As System.Windows.Forms.RadioButton
    Friend WithEvents JvtR As System.Windows.Forms.RadioButton
    Friend WithEvents JvtS As System.Windows.Forms.RadioButton
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents grbJvtData As System.Windows.Forms.GroupBox
    Private WithEvents lblNoAssigned As System.Windows.Forms.Label
    Friend WithEvents UnitTemperature As VALREVEXControls.valrevexLabel
    Friend WithEvents lblUnitTemperature As VALREVEXControls.valrevexHeader

#End Region
End Class
