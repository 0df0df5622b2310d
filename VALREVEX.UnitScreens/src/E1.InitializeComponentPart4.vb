Partial Public Class E1
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.E1StatusP.Location = New System.Drawing.Point(390, 50)
        Me.E1StatusP.Name = "E1StatusP"
        Me.E1StatusP.Size = New System.Drawing.Size(90, 21)
        Me.E1StatusP.TabIndex = 146
        Me.E1StatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E1StatusP.valrevexDisableBackColor = False
        Me.E1StatusP.valrevexDisableText = False
        Me.E1StatusP.valrevexDpName = "E1StatusP"
        Me.E1StatusP.valrevexGrpIndex = 1
        '
        'ClrBpvQ
        '
        Me.ClrBpvQ.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClrBpvQ.BackColor = System.Drawing.SystemColors.Control
        Me.ClrBpvQ.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ClrBpvQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClrBpvQ.ForeColor = System.Drawing.Color.Black
        Me.ClrBpvQ.Location = New System.Drawing.Point(294, 96)
        Me.ClrBpvQ.Name = "ClrBpvQ"
        Me.ClrBpvQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClrBpvQ.Size = New System.Drawing.Size(90, 22)
        Me.ClrBpvQ.TabIndex = 154
        Me.ClrBpvQ.Text = "Clear BPV"
        Me.ClrBpvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClrBpvQ.valrevexDisableBackColor = False
        Me.ClrBpvQ.valrevexDisableText = False
        Me.ClrBpvQ.valrevexDpName = "rstBpvQ"
        Me.ClrBpvQ.valrevexGrpIndex = 1
        '
        'BpvQ
        '
        Me.BpvQ.BackColor = System.Drawing.SystemColors.Control
        Me.BpvQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvQ.ForeColor = System.Drawing.Color.Black
        Me.BpvQ.FormatToType = ValrevexLabel.FormatType.Hexadecimal
        Me.BpvQ.Location = New System.Drawing.Point(294, 72)
        Me.BpvQ.Name = "BpvQ"
        Me.BpvQ.Size = New System.Drawing.Size(90, 21)
        Me.BpvQ.TabIndex = 150
        Me.BpvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvQ.valrevexDisableBackColor = False
        Me.BpvQ.valrevexDisableText = False
        Me.BpvQ.valrevexDpName = "BpvSecondsQ"
        Me.BpvQ.valrevexGrpIndex = 1
        '
        'E1StatusQ
        '
        Me.E1StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.E1StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1StatusQ.ForeColor = System.Drawing.Color.Black
        Me.E1StatusQ.FormatToType = ValrevexLabel.FormatType.Hexadecimal
        Me.E1StatusQ.Location = New System.Drawing.Point(294, 50)
        Me.E1StatusQ.Name = "E1StatusQ"
        Me.E1StatusQ.Size = New System.Drawing.Size(90, 21)
        Me.E1StatusQ.TabIndex = 145
        Me.E1StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E1StatusQ.valrevexDisableBackColor = False
        Me.E1StatusQ.valrevexDisableText = False
        Me.E1StatusQ.valrevexDpName = "E1StatusQ"
        Me.E1StatusQ.valrevexGrpIndex = 1
        '
        'clrBpvR
        '
        Me.clrBpvR.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvR.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvR.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvR.ForeColor = System.Drawing.Color.Black
        Me.clrBpvR.Location = New System.Drawing.Point(198, 96)
        Me.clrBpvR.Name = "clrBpvR"
        Me.clrBpvR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvR.Size = New System.Drawing.Size(90, 22)
        Me.clrBpvR.TabIndex = 153
        Me.clrBpvR.Text = "Clear BPV"
        Me.clrBpvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvR.valrevexDisableBackColor = False
        Me.clrBpvR.valrevexDisableText = False
        Me.clrBpvR.valrevexDpName = "rstBpvR"
        Me.clrBpvR.valrevexGrpIndex = 1
        '
        'BpvR
        '
        Me.BpvR.BackColor = System.Drawing.SystemColors.Control
        Me.BpvR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvR.ForeColor = System.Drawing.Color.Black
        Me.BpvR.FormatToType = ValrevexLabel.FormatType.Hexadecimal
        Me.BpvR.Location = New System.Drawing.Point(198, 72)
        Me.BpvR.Name = "BpvR"
        Me.BpvR.Size = New System.Drawing.Size(90, 21)
        Me.BpvR.TabIndex = 149
        Me.BpvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvR.valrevexDisableBackColor = False
        Me.BpvR.valrevexDisableText = False
        Me.BpvR.valrevexDpName = "BpvSecondsR"
        Me.BpvR.valrevexGrpIndex = 1
        '
        'E1StatusR
        '
        Me.E1StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.E1StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1StatusR.ForeColor = System.Drawing.Color.Black
        Me.E1StatusR.FormatToType = ValrevexLabel.FormatType.Hexadecimal
        Me.E1StatusR.Location = New System.Drawing.Point(198, 50)
        Me.E1StatusR.Name = "E1StatusR"
        Me.E1StatusR.Size = New System.Drawing.Size(90, 21)
        Me.E1StatusR.TabIndex = 144
        Me.E1StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E1StatusR.valrevexDisableBackColor = False
        Me.E1StatusR.valrevexDisableText = False
        Me.E1StatusR.valrevexDpName = "E1StatusR"
        Me.E1StatusR.valrevexGrpIndex = 1
        '
        'clrBpvAll
        '
        Me.clrBpvAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvAll.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvAll.ForeColor = System.Drawing.Color.Black
        Me.clrBpvAll.Location = New System.Drawing.Point(226, 124)
        Me.clrBpvAll.Name = "clrBpvAll"
        Me.clrBpvAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvAll.Size = New System.Drawing.Size(130, 22)
        Me.clrBpvAll.TabIndex = 156
        Me.clrBpvAll.Text = "Clear All BPV Counts"
        Me.clrBpvAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvAll.valrevexDisableBackColor = False
        Me.clrBpvAll.valrevexDisableText = False
        Me.clrBpvAll.valrevexDpName = "rstBpvAll"
        Me.clrBpvAll.valrevexGrpIndex = 1
        '
        'clrBpvS
        '
        Me.clrBpvS.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvS.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvS.ForeColor = System.Drawing.Color.Black
        Me.clrBpvS.Location = New System.Drawing.Point(102, 96)
        Me.clrBpvS.Name = "clrBpvS"
        Me.clrBpvS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvS.Size = New System.Drawing.Size(90, 22)
        Me.clrBpvS.TabIndex = 152
        Me.clrBpvS.Text = "Clear BPV"
        Me.clrBpvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvS.valrevexDisableBackColor = False
        Me.clrBpvS.valrevexDisableText = False
        Me.clrBpvS.valrevexDpName = "rstBpvS"
        Me.clrBpvS.valrevexGrpIndex = 1
        '
        'BpvS
        '
        Me.BpvS.BackColor = System.Drawing.SystemColors.Control
        Me.BpvS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvS.ForeColor = System.Drawing.Color.Black
        Me.BpvS.FormatToType = ValrevexLabel.FormatType.Hexadecimal
        Me.BpvS.Location = New System.Drawing.Point(102, 72)
        Me.BpvS.Name = "BpvS"
        Me.BpvS.Size = New System.Drawing.Size(90, 21)
        Me.BpvS.TabIndex = 148
        Me.BpvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvS.valrevexDisableBackColor = False
        Me.BpvS.valrevexDisableText = False
        Me.BpvS.valrevexDpName = "BpvSecondsS"
        Me.BpvS.valrevexGrpIndex = 1
        '
        'E1StatusS
        '
        Me.E1StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.E1StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1StatusS.ForeColor = System.Drawing.Color.Black
        Me.E1StatusS.FormatToType = ValrevexLabel.FormatType.Hexadecimal
        Me.E1StatusS.Location = New System.Drawing.Point(102, 50)
        Me.E1StatusS.Name = "E1StatusS"
        Me.E1StatusS.Size = New System.Drawing.Size(90, 21)
        Me.E1StatusS.TabIndex = 143
        Me.E1StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E1StatusS.valrevexDisableBackColor = False
        Me.E1StatusS.valrevexDisableText = False
        Me.E1StatusS.valrevexDpName = "E1StatusS"
        Me.E1StatusS.valrevexGrpIndex = 1
        '
        'lblBpvCount
        '
        Me.lblBpvCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBpvCount.Location = New System.Drawing.Point(8, 72)
        Me.lblBpvCount.Name = "lblBpvCount"
        Me.lblBpvCount.Size = New System.Drawing.Size(94, 21)
        Me.lblBpvCount.TabIndex = 147
        Me.lblBpvCount.Text = "BPV (Err. Sec.)"
        Me.lblBpvCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBpvCount.valrevexDpName = "BpvSecondsS"
        Me.lblBpvCount.valrevexGrpIndex = 1
        '
        'lblE1Status
        '
        Me.lblE1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1Status.Location = New System.Drawing.Point(8, 50)
        Me.lblE1Status.Name = "lblE1Status"
        Me.lblE1Status.Size = New System.Drawing.Size(94, 21)
        Me.lblE1Status.TabIndex = 142
        Me.lblE1Status.Text = "E1 Status"
        Me.lblE1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE1Status.valrevexDpName = "E1StatusS"
        Me.lblE1Status.valrevexGrpIndex = 1
        '
        'E1AlmEnableP
        '
        Me.E1AlmEnableP.BackColor = System.Drawing.SystemColors.Window
        Me.E1AlmEnableP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1AlmEnableP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1AlmEnableP.ForeColor = System.Drawing.Color.Black
        Me.E1AlmEnableP.FormatToType = ValrevexComboBox.FormatType.None
        Me.E1AlmEnableP.ItemHeight = 13
        Me.E1AlmEnableP.Location = New System.Drawing.Point(390, 28)
        Me.E1AlmEnableP.MaxDropDownItems = 15
        Me.E1AlmEnableP.Name = "E1AlmEnableP"
        Me.E1AlmEnableP.Size = New System.Drawing.Size(90, 21)
        Me.E1AlmEnableP.TabIndex = 141
        Me.E1AlmEnableP.valrevexDisableText = False
        Me.E1AlmEnableP.valrevexDpAdditionalValue = ""
        Me.E1AlmEnableP.valrevexDpArrayIndex = 3
        Me.E1AlmEnableP.valrevexDpMax = 0
        Me.E1AlmEnableP.valrevexDpMin = 0
        Me.E1AlmEnableP.valrevexDpName = "E1AlarmEnable"
        Me.E1AlmEnableP.valrevexGrpIndex = 1
        '
        'E1AlmEnableQ
        '
        Me.E1AlmEnableQ.BackColor = System.Drawing.SystemColors.Window
        Me.E1AlmEnableQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1AlmEnableQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1AlmEnableQ.ForeColor = System.Drawing.Color.Black
        Me.E1AlmEnableQ.FormatToType = ValrevexComboBox.FormatType.None
        Me.E1AlmEnableQ.ItemHeight = 13
        Me.E1AlmEnableQ.Location = New System.Drawing.Point(294, 28)
        Me.E1AlmEnableQ.MaxDropDownItems = 15
        Me.E1AlmEnableQ.Name = "E1AlmEnableQ"
        Me.E1AlmEnableQ.Size = New System.Drawing.Size(90, 21)
        Me.E1AlmEnableQ.TabIndex = 140
        Me.E1AlmEnableQ.valrevexDisableText = False
        Me.E1AlmEnableQ.valrevexDpAdditionalValue = ""
        Me.E1AlmEnableQ.valrevexDpArrayIndex = 2
        Me.E1AlmEnableQ.valrevexDpMax = 0
        Me.E1AlmEnableQ.valrevexDpMin = 0
        Me.E1AlmEnableQ.valrevexDpName = "E1AlarmEnable"
        Me.E1AlmEnableQ.valrevexGrpIndex = 1
        '
        'E1AlmEnableR
        '
        Me.E1AlmEnableR.BackColor = System.Drawing.SystemColors.Window
        Me.E1AlmEnableR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1AlmEnableR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1AlmEnableR.ForeColor = System.Drawing.Color.Black
        Me.E1AlmEnableR.FormatToType = ValrevexComboBox.FormatType.None
        Me.E1AlmEnableR.ItemHeight = 13
        Me.E1AlmEnableR.Location = New System.Drawing.Point(198, 28)
        Me.E1AlmEnableR.MaxDropDownItems = 15
        Me.E1AlmEnableR.Name = "E1AlmEnableR"
        Me.E1AlmEnableR.Size = New System.Drawing.Size(90, 21)
        Me.E1AlmEnableR.TabIndex = 139
        Me.E1AlmEnableR.valrevexDisableText = False
        Me.E1AlmEnableR.valrevexDpAdditionalValue = ""
        Me.E1AlmEnableR.valrevexDpArrayIndex = 1
        Me.E1AlmEnableR.valrevexDpMax = 0
        Me.E1AlmEnableR.valrevexDpMin = 0
        Me.E1AlmEnableR.valrevexDpName = "E1AlarmEnable"
        Me.E1AlmEnableR.valrevexGrpIndex = 1
        '
        'E1AlmEnableS
        '
        Me.E1AlmEnableS.BackColor = System.Drawing.SystemColors.Window
        Me.E1AlmEnableS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1AlmEnableS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1AlmEnableS.ForeColor = System.Drawing.Color.Black
        Me.E1AlmEnableS.FormatToType = ValrevexComboBox.FormatType.None
        Me.E1AlmEnableS.ItemHeight = 13
        Me.E1AlmEnableS.Location = New System.Drawing.Point(102, 28)
        Me.E1AlmEnableS.MaxDropDownItems = 15
        Me.E1AlmEnableS.Name = "E1AlmEnableS"
        Me.E1AlmEnableS.Size = New System.Drawing.Size(90, 21)
        Me.E1AlmEnableS.TabIndex = 138
        Me.E1AlmEnableS.valrevexDisableText = False
        Me.E1AlmEnableS.valrevexDpAdditionalValue = ""
        Me.E1AlmEnableS.valrevexDpMax = 0
        Me.E1AlmEnableS.valrevexDpMin = 0
        Me.E1AlmEnableS.valrevexDpName = "E1AlarmEnable"
        Me.E1AlmEnableS.valrevexGrpIndex = 1
        '
        'lblE1AlmEnable
        '
        Me.lblE1AlmEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1AlmEnable.Location = New System.Drawing.Point(8, 28)
        Me.lblE1AlmEnable.Name = "lblE1AlmEnable"
        Me.lblE1AlmEnable.Size = New System.Drawing.Size(108, 21)
        Me.lblE1AlmEnable.TabIndex = 137
        Me.lblE1AlmEnable.Text = "Alarm Enable"
        Me.lblE1AlmEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE1AlmEnable.valrevexDpName = "E1AlarmEnable"
        Me.lblE1AlmEnable.valrevexGrpIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(390, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 136
        Me.Label1.Text = "E1-P"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(294, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 135
        Me.Label2.Text = "E1-Q"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(198, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "E1-R"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(102, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 133
        Me.Label4.Text = "E1-S"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbJvtSel)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show TU-12"
        Me.TabJvtData.ToolTipText = "TU-12 Data Information"
        '
        'grbJvtSel
        '
        Me.grbJvtSel.Controls.Add(Me.JvtP)
        Me.grbJvtSel.Controls.Add(Me.JvtQ)
        Me.grbJvtSel.Controls.Add(Me.JvtR)
        Me.grbJvtSel.Controls.Add(Me.JvtS)
        Me.grbJvtSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtSel.Location = New System.Drawing.Point(10, 16)
        Me.grbJvtSel.Name = "grbJvtSel"
        Me.grbJvtSel.Size = New System.Drawing.Size(471, 44)
        Me.grbJvtSel.TabIndex = 7
        Me.grbJvtSel.TabStop = False
        Me.grbJvtSel.Text = "TU-12"
        '
        'JvtP
        '
        Me.JvtP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtP.Location = New System.Drawing.Point(366, 14)
        Me.JvtP.Name = "JvtP"
        Me.JvtP.Size = New System.Drawing.Size(46, 22)
        Me.JvtP.TabIndex = 160
        Me.JvtP.Text = "P"
        '
        'JvtQ
        '
        Me.JvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtQ.Location = New System.Drawing.Point(263, 14)
        Me.JvtQ.Name = "JvtQ"
        Me.JvtQ.Size = New System.Drawing.Size(46, 22)
        Me.JvtQ.TabIndex = 159
        Me.JvtQ.Text = "Q"
        '
        'JvtR
        '
        Me.JvtR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtR.Location = New System.Drawing.Point(160, 14)
        Me.JvtR.Name = "JvtR"
        Me.JvtR.Size = New System.Drawing.Size(46, 22)
        Me.JvtR.TabIndex = 158
        Me.JvtR.Text = "R"
        '
        'JvtS
        '
        Me.JvtS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JvtS.Location = New System.Drawing.Point(57, 14)
        Me.JvtS.Name = "JvtS"
        Me.JvtS.Size = New System.Drawing.Size(46, 22)
        Me.JvtS.TabIndex = 157
        Me.JvtS.Text = "S"
        '
        'pnlLegend
        '
        Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLegend.Controls.Add(Me.lblV5)
        Me.pnlLegend.Controls.Add(Me.lblV2)
        Me.pnlLegend.Controls.Add(Me.lblV1)
        Me.pnlLegend.Location = New System.Drawing.Point(10, 316)
        Me.pnlLegend.Name = "pnlLegend"
        Me.pnlLegend.Size = New System.Drawing.Size(471, 22)
        Me.pnlLegend.TabIndex = 162
        '
        'lblV5
        '
        Me.lblV5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV5.ForeColor = System.Drawing.Color.Blue
        Me.lblV5.Location = New System.Drawing.Point(300, 2)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(124, 16)
        Me.lblV5.TabIndex = 165
        Me.lblV5.Text = "V5 = Start of VC-12"
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV2
        '
        Me.lblV2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV2.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblV2.Location = New System.Drawing.Point(142, 2)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(114, 16)
        Me.lblV2.TabIndex = 164
        Me.lblV2.Text = "V2 = Pointer to V5"
        Me.lblV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV1
        '
        Me.lblV1.BackColor = System.Drawing.SystemColors.Control
        Me.lblV1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV1.ForeColor = System.Drawing.Color.Red
        Me.lblV1.Location = New System.Drawing.Point(44, 2)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(54, 16)
        Me.lblV1.TabIndex = 163
        Me.lblV1.Text = "V1 = 68"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbJvtData
        '
        Me.grbJvtData.Controls.Add(Me.JvtDataTable)
        Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
        Me.grbJvtData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtData.Location = New System.Drawing.Point(10, 72)
        Me.grbJvtData.Name = "grbJvtData"
        Me.grbJvtData.Size = New System.Drawing.Size(471, 232)
        Me.grbJvtData.TabIndex = 8
        Me.grbJvtData.TabStop = False
        Me.grbJvtData.Text = "TU-12 Multiframe"
        '
        'JvtDataTable
        '
        Me.JvtDataTable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.JvtDataTable.Location = New System.Drawing.Point(2, 14)
        Me.JvtDataTable.Name = "JvtDataTable"
        Me.JvtDataTable.Size = New System.Drawing.Size(463, 212)
        Me.JvtDataTable.TabIndex = 161
        Me.JvtDataTable.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.JvtDataTable.valrevexCustomMap = Nothing
        Me.JvtDataTable.valrevexDpName = "DataTable"
        Me.JvtDataTable.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.JvtDataTable.valrevexTifMode = ValrevexTtuData.TifModes.E1
        Me.JvtDataTable.valrevexV1Color = System.Drawing.Color.Red
        Me.JvtDataTable.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.JvtDataTable.valrevexV5Color = System.Drawing.Color.Blue
        '
        'lblNoAssigned
        '
        Me.lblNoAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssigned.Location = New System.Drawing.Point(135, 110)
        Me.lblNoAssigned.Name = "lblNoAssigned"
        Me.lblNoAssigned.Size = New System.Drawing.Size(200, 13)
        Me.lblNoAssigned.TabIndex = 479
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
        Me.UnitTemperature.FormatToType = ValrevexLabel.FormatType.Hexadecimal
        Me.UnitTemperature.Location = New System.Drawing.Point(128, 108)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(88, 22)
        Me.UnitTemperature.TabIndex = 33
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
        'E1
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "E1"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMonitor.ResumeLayout(False)
        Me.grbJvtS.ResumeLayout(False)
        Me.TabDS1Status.ResumeLayout(False)
        Me.grbE1Setup.ResumeLayout(False)
        Me.grbE1Test.ResumeLayout(False)
        Me.grbInputMonitor.ResumeLayout(False)
        Me.TabJvtData.ResumeLayout(False)
        Me.grbJvtSel.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
