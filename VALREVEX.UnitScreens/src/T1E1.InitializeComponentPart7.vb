Partial Class T1E1
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        'btnClearBpv5
        '
        Me.btnClearBpv5.Size = New System.Drawing.Size(80, 21)
        Me.btnClearBpv5.TabIndex = 275
        Me.btnClearBpv5.Text = "Clear BPV"
        Me.btnClearBpv5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearBpv5.UseVisualStyleBackColor = False
        Me.btnClearBpv5.valrevexAllowCheckedWhenDisabled = False
        Me.btnClearBpv5.valrevexDisableBackColor = False
        Me.btnClearBpv5.valrevexDisableText = False
        Me.btnClearBpv5.valrevexDpArrayIndex = 4
        Me.btnClearBpv5.valrevexDpName = "ClearBpv"
        Me.btnClearBpv5.valrevexGrpIndex = 2
        '
        'BpvSeconds7
        '
        Me.BpvSeconds7.BackColor = System.Drawing.SystemColors.Control
        Me.BpvSeconds7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvSeconds7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvSeconds7.ForeColor = System.Drawing.Color.Black
        Me.BpvSeconds7.FormatToType = valrevexLabel.FormatType.None
        Me.BpvSeconds7.Location = New System.Drawing.Point(587, 71)
        Me.BpvSeconds7.Name = "BpvSeconds7"
        Me.BpvSeconds7.Size = New System.Drawing.Size(80, 21)
        Me.BpvSeconds7.TabIndex = 270
        Me.BpvSeconds7.Text = "-"
        Me.BpvSeconds7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvSeconds7.valrevexDisableBackColor = False
        Me.BpvSeconds7.valrevexDisableText = False
        Me.BpvSeconds7.valrevexDpArrayIndex = 6
        Me.BpvSeconds7.valrevexDpName = "BpvSeconds"
        Me.BpvSeconds7.valrevexGrpIndex = 2
        '
        'BpvSeconds6
        '
        Me.BpvSeconds6.BackColor = System.Drawing.SystemColors.Control
        Me.BpvSeconds6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvSeconds6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvSeconds6.ForeColor = System.Drawing.Color.Black
        Me.BpvSeconds6.FormatToType = valrevexLabel.FormatType.None
        Me.BpvSeconds6.Location = New System.Drawing.Point(506, 71)
        Me.BpvSeconds6.Name = "BpvSeconds6"
        Me.BpvSeconds6.Size = New System.Drawing.Size(80, 21)
        Me.BpvSeconds6.TabIndex = 269
        Me.BpvSeconds6.Text = "-"
        Me.BpvSeconds6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvSeconds6.valrevexDisableBackColor = False
        Me.BpvSeconds6.valrevexDisableText = False
        Me.BpvSeconds6.valrevexDpArrayIndex = 5
        Me.BpvSeconds6.valrevexDpName = "BpvSeconds"
        Me.BpvSeconds6.valrevexGrpIndex = 2
        '
        'BpvSeconds5
        '
        Me.BpvSeconds5.BackColor = System.Drawing.SystemColors.Control
        Me.BpvSeconds5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvSeconds5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvSeconds5.ForeColor = System.Drawing.Color.Black
        Me.BpvSeconds5.FormatToType = valrevexLabel.FormatType.None
        Me.BpvSeconds5.Location = New System.Drawing.Point(425, 71)
        Me.BpvSeconds5.Name = "BpvSeconds5"
        Me.BpvSeconds5.Size = New System.Drawing.Size(80, 21)
        Me.BpvSeconds5.TabIndex = 268
        Me.BpvSeconds5.Text = "-"
        Me.BpvSeconds5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvSeconds5.valrevexDisableBackColor = False
        Me.BpvSeconds5.valrevexDisableText = False
        Me.BpvSeconds5.valrevexDpArrayIndex = 4
        Me.BpvSeconds5.valrevexDpName = "BpvSeconds"
        Me.BpvSeconds5.valrevexGrpIndex = 2
        '
        'T1E1Status7
        '
        Me.T1E1Status7.BackColor = System.Drawing.SystemColors.Control
        Me.T1E1Status7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1E1Status7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1E1Status7.ForeColor = System.Drawing.Color.Black
        Me.T1E1Status7.FormatToType = valrevexLabel.FormatType.None
        Me.T1E1Status7.Location = New System.Drawing.Point(587, 50)
        Me.T1E1Status7.Name = "T1E1Status7"
        Me.T1E1Status7.Size = New System.Drawing.Size(80, 21)
        Me.T1E1Status7.TabIndex = 262
        Me.T1E1Status7.Text = "-"
        Me.T1E1Status7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1E1Status7.valrevexDisableBackColor = False
        Me.T1E1Status7.valrevexDisableText = False
        Me.T1E1Status7.valrevexDpName = "T1E1Status7"
        Me.T1E1Status7.valrevexGrpIndex = 2
        '
        'T1E1Status6
        '
        Me.T1E1Status6.BackColor = System.Drawing.SystemColors.Control
        Me.T1E1Status6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1E1Status6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1E1Status6.ForeColor = System.Drawing.Color.Black
        Me.T1E1Status6.FormatToType = valrevexLabel.FormatType.None
        Me.T1E1Status6.Location = New System.Drawing.Point(506, 50)
        Me.T1E1Status6.Name = "T1E1Status6"
        Me.T1E1Status6.Size = New System.Drawing.Size(80, 21)
        Me.T1E1Status6.TabIndex = 261
        Me.T1E1Status6.Text = "-"
        Me.T1E1Status6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1E1Status6.valrevexDisableBackColor = False
        Me.T1E1Status6.valrevexDisableText = False
        Me.T1E1Status6.valrevexDpName = "T1E1Status6"
        Me.T1E1Status6.valrevexGrpIndex = 2
        '
        'T1E1Status5
        '
        Me.T1E1Status5.BackColor = System.Drawing.SystemColors.Control
        Me.T1E1Status5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1E1Status5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1E1Status5.ForeColor = System.Drawing.Color.Black
        Me.T1E1Status5.FormatToType = valrevexLabel.FormatType.None
        Me.T1E1Status5.Location = New System.Drawing.Point(425, 50)
        Me.T1E1Status5.Name = "T1E1Status5"
        Me.T1E1Status5.Size = New System.Drawing.Size(80, 21)
        Me.T1E1Status5.TabIndex = 260
        Me.T1E1Status5.Text = "-"
        Me.T1E1Status5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1E1Status5.valrevexDisableBackColor = False
        Me.T1E1Status5.valrevexDisableText = False
        Me.T1E1Status5.valrevexDpName = "T1E1Status5"
        Me.T1E1Status5.valrevexGrpIndex = 2
        '
        'AlarmEnable7
        '
        Me.AlarmEnable7.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmEnable7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmEnable7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmEnable7.ForeColor = System.Drawing.Color.Black
        Me.AlarmEnable7.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmEnable7.ItemHeight = 13
        Me.AlarmEnable7.Location = New System.Drawing.Point(587, 29)
        Me.AlarmEnable7.MaxDropDownItems = 15
        Me.AlarmEnable7.Name = "AlarmEnable7"
        Me.AlarmEnable7.Size = New System.Drawing.Size(80, 21)
        Me.AlarmEnable7.TabIndex = 254
        Me.AlarmEnable7.ValuesToDiscard = Nothing
        Me.AlarmEnable7.ValuesToKeep = Nothing
        Me.AlarmEnable7.valrevexDisableText = False
        Me.AlarmEnable7.valrevexDpAdditionalValue = ""
        Me.AlarmEnable7.valrevexDpArrayIndex = 6
        Me.AlarmEnable7.valrevexDpMax = 0
        Me.AlarmEnable7.valrevexDpMin = 0
        Me.AlarmEnable7.valrevexDpName = "AlarmEnable"
        Me.AlarmEnable7.valrevexGrpIndex = 2
        '
        'AlarmEnable6
        '
        Me.AlarmEnable6.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmEnable6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmEnable6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmEnable6.ForeColor = System.Drawing.Color.Black
        Me.AlarmEnable6.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmEnable6.ItemHeight = 13
        Me.AlarmEnable6.Location = New System.Drawing.Point(506, 29)
        Me.AlarmEnable6.MaxDropDownItems = 15
        Me.AlarmEnable6.Name = "AlarmEnable6"
        Me.AlarmEnable6.Size = New System.Drawing.Size(80, 21)
        Me.AlarmEnable6.TabIndex = 253
        Me.AlarmEnable6.ValuesToDiscard = Nothing
        Me.AlarmEnable6.ValuesToKeep = Nothing
        Me.AlarmEnable6.valrevexDisableText = False
        Me.AlarmEnable6.valrevexDpAdditionalValue = ""
        Me.AlarmEnable6.valrevexDpArrayIndex = 5
        Me.AlarmEnable6.valrevexDpMax = 0
        Me.AlarmEnable6.valrevexDpMin = 0
        Me.AlarmEnable6.valrevexDpName = "AlarmEnable"
        Me.AlarmEnable6.valrevexGrpIndex = 2
        '
        'AlarmEnable5
        '
        Me.AlarmEnable5.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmEnable5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmEnable5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmEnable5.ForeColor = System.Drawing.Color.Black
        Me.AlarmEnable5.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmEnable5.ItemHeight = 13
        Me.AlarmEnable5.Location = New System.Drawing.Point(425, 29)
        Me.AlarmEnable5.MaxDropDownItems = 15
        Me.AlarmEnable5.Name = "AlarmEnable5"
        Me.AlarmEnable5.Size = New System.Drawing.Size(80, 21)
        Me.AlarmEnable5.TabIndex = 252
        Me.AlarmEnable5.ValuesToDiscard = Nothing
        Me.AlarmEnable5.ValuesToKeep = Nothing
        Me.AlarmEnable5.valrevexDisableText = False
        Me.AlarmEnable5.valrevexDpAdditionalValue = ""
        Me.AlarmEnable5.valrevexDpArrayIndex = 4
        Me.AlarmEnable5.valrevexDpMax = 0
        Me.AlarmEnable5.valrevexDpMin = 0
        Me.AlarmEnable5.valrevexDpName = "AlarmEnable"
        Me.AlarmEnable5.valrevexGrpIndex = 2
        '
        'lblT1E1Monitor_7
        '
        Me.lblT1E1Monitor_7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Monitor_7.Location = New System.Drawing.Point(587, 13)
        Me.lblT1E1Monitor_7.Name = "lblT1E1Monitor_7"
        Me.lblT1E1Monitor_7.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Monitor_7.TabIndex = 246
        Me.lblT1E1Monitor_7.Text = "T1/E1 #7"
        Me.lblT1E1Monitor_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Monitor_6
        '
        Me.lblT1E1Monitor_6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Monitor_6.Location = New System.Drawing.Point(506, 13)
        Me.lblT1E1Monitor_6.Name = "lblT1E1Monitor_6"
        Me.lblT1E1Monitor_6.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Monitor_6.TabIndex = 245
        Me.lblT1E1Monitor_6.Text = "T1/E1 #6"
        Me.lblT1E1Monitor_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Monitor_5
        '
        Me.lblT1E1Monitor_5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Monitor_5.Location = New System.Drawing.Point(425, 13)
        Me.lblT1E1Monitor_5.Name = "lblT1E1Monitor_5"
        Me.lblT1E1Monitor_5.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Monitor_5.TabIndex = 244
        Me.lblT1E1Monitor_5.Text = "T1/E1 #5"
        Me.lblT1E1Monitor_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClearBpvAll
        '
        Me.btnClearBpvAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnClearBpvAll.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearBpvAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClearBpvAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClearBpvAll.ForeColor = System.Drawing.Color.Black
        Me.btnClearBpvAll.Location = New System.Drawing.Point(317, 125)
        Me.btnClearBpvAll.Name = "btnClearBpvAll"
        Me.btnClearBpvAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearBpvAll.Size = New System.Drawing.Size(140, 21)
        Me.btnClearBpvAll.TabIndex = 278
        Me.btnClearBpvAll.Text = "Clear All BPV Counts"
        Me.btnClearBpvAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearBpvAll.UseVisualStyleBackColor = False
        Me.btnClearBpvAll.valrevexAllowCheckedWhenDisabled = False
        Me.btnClearBpvAll.valrevexDisableBackColor = False
        Me.btnClearBpvAll.valrevexDisableText = False
        Me.btnClearBpvAll.valrevexDpName = "ClearBpvAll"
        Me.btnClearBpvAll.valrevexGrpIndex = 2
        '
        'btnClearBpv4
        '
        Me.btnClearBpv4.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnClearBpv4.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearBpv4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClearBpv4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClearBpv4.ForeColor = System.Drawing.Color.Black
        Me.btnClearBpv4.Location = New System.Drawing.Point(344, 96)
        Me.btnClearBpv4.Name = "btnClearBpv4"
        Me.btnClearBpv4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearBpv4.Size = New System.Drawing.Size(80, 21)
        Me.btnClearBpv4.TabIndex = 274
        Me.btnClearBpv4.Text = "Clear BPV"
        Me.btnClearBpv4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearBpv4.UseVisualStyleBackColor = False
        Me.btnClearBpv4.valrevexAllowCheckedWhenDisabled = False
        Me.btnClearBpv4.valrevexDisableBackColor = False
        Me.btnClearBpv4.valrevexDisableText = False
        Me.btnClearBpv4.valrevexDpArrayIndex = 3
        Me.btnClearBpv4.valrevexDpName = "ClearBpv"
        Me.btnClearBpv4.valrevexGrpIndex = 2
        '
        'btnClearBpv3
        '
        Me.btnClearBpv3.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnClearBpv3.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearBpv3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClearBpv3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClearBpv3.ForeColor = System.Drawing.Color.Black
        Me.btnClearBpv3.Location = New System.Drawing.Point(263, 96)
        Me.btnClearBpv3.Name = "btnClearBpv3"
        Me.btnClearBpv3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearBpv3.Size = New System.Drawing.Size(80, 21)
        Me.btnClearBpv3.TabIndex = 273
        Me.btnClearBpv3.Text = "Clear BPV"
        Me.btnClearBpv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearBpv3.UseVisualStyleBackColor = False
        Me.btnClearBpv3.valrevexAllowCheckedWhenDisabled = False
        Me.btnClearBpv3.valrevexDisableBackColor = False
        Me.btnClearBpv3.valrevexDisableText = False
        Me.btnClearBpv3.valrevexDpArrayIndex = 2
        Me.btnClearBpv3.valrevexDpName = "ClearBpv"
        Me.btnClearBpv3.valrevexGrpIndex = 2
        '
        'btnClearBpv2
        '
        Me.btnClearBpv2.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnClearBpv2.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearBpv2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClearBpv2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClearBpv2.ForeColor = System.Drawing.Color.Black
        Me.btnClearBpv2.Location = New System.Drawing.Point(182, 96)
        Me.btnClearBpv2.Name = "btnClearBpv2"
        Me.btnClearBpv2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearBpv2.Size = New System.Drawing.Size(80, 21)
        Me.btnClearBpv2.TabIndex = 272
        Me.btnClearBpv2.Text = "Clear BPV"
        Me.btnClearBpv2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearBpv2.UseVisualStyleBackColor = False
        Me.btnClearBpv2.valrevexAllowCheckedWhenDisabled = False
        Me.btnClearBpv2.valrevexDisableBackColor = False
        Me.btnClearBpv2.valrevexDisableText = False
        Me.btnClearBpv2.valrevexDpArrayIndex = 1
        Me.btnClearBpv2.valrevexDpName = "ClearBpv"
        Me.btnClearBpv2.valrevexGrpIndex = 2
        '
        'btnClearBpv1
        '
        Me.btnClearBpv1.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnClearBpv1.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearBpv1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClearBpv1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClearBpv1.ForeColor = System.Drawing.Color.Black
        Me.btnClearBpv1.Location = New System.Drawing.Point(101, 96)
        Me.btnClearBpv1.Name = "btnClearBpv1"
        Me.btnClearBpv1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearBpv1.Size = New System.Drawing.Size(80, 21)
        Me.btnClearBpv1.TabIndex = 271
        Me.btnClearBpv1.Text = "Clear BPV"
        Me.btnClearBpv1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearBpv1.UseVisualStyleBackColor = False
        Me.btnClearBpv1.valrevexAllowCheckedWhenDisabled = False
        Me.btnClearBpv1.valrevexDisableBackColor = False
        Me.btnClearBpv1.valrevexDisableText = False
        Me.btnClearBpv1.valrevexDpName = "ClearBpv"
        Me.btnClearBpv1.valrevexGrpIndex = 2
        '
        'BpvSeconds4
        '
        Me.BpvSeconds4.BackColor = System.Drawing.SystemColors.Control
        Me.BpvSeconds4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvSeconds4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvSeconds4.ForeColor = System.Drawing.Color.Black
        Me.BpvSeconds4.FormatToType = valrevexLabel.FormatType.None
        Me.BpvSeconds4.Location = New System.Drawing.Point(344, 70)
        Me.BpvSeconds4.Name = "BpvSeconds4"
        Me.BpvSeconds4.Size = New System.Drawing.Size(80, 21)
        Me.BpvSeconds4.TabIndex = 267
        Me.BpvSeconds4.Text = "-"
        Me.BpvSeconds4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvSeconds4.valrevexDisableBackColor = False
        Me.BpvSeconds4.valrevexDisableText = False
        Me.BpvSeconds4.valrevexDpArrayIndex = 3
        Me.BpvSeconds4.valrevexDpName = "BpvSeconds"
        Me.BpvSeconds4.valrevexGrpIndex = 2
        '
        'BpvSeconds3
        '
        Me.BpvSeconds3.BackColor = System.Drawing.SystemColors.Control
        Me.BpvSeconds3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvSeconds3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvSeconds3.ForeColor = System.Drawing.Color.Black
        Me.BpvSeconds3.FormatToType = valrevexLabel.FormatType.None
        Me.BpvSeconds3.Location = New System.Drawing.Point(263, 70)
        Me.BpvSeconds3.Name = "BpvSeconds3"
        Me.BpvSeconds3.Size = New System.Drawing.Size(80, 21)
        Me.BpvSeconds3.TabIndex = 266
        Me.BpvSeconds3.Text = "-"
        Me.BpvSeconds3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvSeconds3.valrevexDisableBackColor = False
        Me.BpvSeconds3.valrevexDisableText = False
        Me.BpvSeconds3.valrevexDpArrayIndex = 2
        Me.BpvSeconds3.valrevexDpName = "BpvSeconds"
        Me.BpvSeconds3.valrevexGrpIndex = 2
        '
        'BpvSeconds2
        '
        Me.BpvSeconds2.BackColor = System.Drawing.SystemColors.Control
        Me.BpvSeconds2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvSeconds2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvSeconds2.ForeColor = System.Drawing.Color.Black
        Me.BpvSeconds2.FormatToType = valrevexLabel.FormatType.None
        Me.BpvSeconds2.Location = New System.Drawing.Point(182, 70)
        Me.BpvSeconds2.Name = "BpvSeconds2"
        Me.BpvSeconds2.Size = New System.Drawing.Size(80, 21)
        Me.BpvSeconds2.TabIndex = 265
        Me.BpvSeconds2.Text = "-"
        Me.BpvSeconds2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvSeconds2.valrevexDisableBackColor = False
        Me.BpvSeconds2.valrevexDisableText = False
        Me.BpvSeconds2.valrevexDpArrayIndex = 1
        Me.BpvSeconds2.valrevexDpName = "BpvSeconds"
        Me.BpvSeconds2.valrevexGrpIndex = 2
        '
        'BpvSeconds1
        '
        Me.BpvSeconds1.BackColor = System.Drawing.SystemColors.Control
        Me.BpvSeconds1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvSeconds1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvSeconds1.ForeColor = System.Drawing.Color.Black
        Me.BpvSeconds1.FormatToType = valrevexLabel.FormatType.None
        Me.BpvSeconds1.Location = New System.Drawing.Point(101, 70)
        Me.BpvSeconds1.Name = "BpvSeconds1"
        Me.BpvSeconds1.Size = New System.Drawing.Size(80, 21)
        Me.BpvSeconds1.TabIndex = 264
        Me.BpvSeconds1.Text = "-"
        Me.BpvSeconds1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvSeconds1.valrevexDisableBackColor = False
        Me.BpvSeconds1.valrevexDisableText = False
        Me.BpvSeconds1.valrevexDpName = "BpvSeconds"
        Me.BpvSeconds1.valrevexGrpIndex = 2
        '
        'lblBpvSeconds
        '
        Me.lblBpvSeconds.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBpvSeconds.Location = New System.Drawing.Point(6, 70)
        Me.lblBpvSeconds.Name = "lblBpvSeconds"
        Me.lblBpvSeconds.Size = New System.Drawing.Size(94, 21)
        Me.lblBpvSeconds.TabIndex = 263
        Me.lblBpvSeconds.Text = "BPV (Err. Sec.)"
        Me.lblBpvSeconds.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBpvSeconds.valrevexDpName = "BpvSeconds"
        Me.lblBpvSeconds.valrevexGrpIndex = 2
        '
        'T1E1Status4
        '
        Me.T1E1Status4.BackColor = System.Drawing.SystemColors.Control
        Me.T1E1Status4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1E1Status4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1E1Status4.ForeColor = System.Drawing.Color.Black
        Me.T1E1Status4.FormatToType = valrevexLabel.FormatType.None
        Me.T1E1Status4.Location = New System.Drawing.Point(344, 49)
        Me.T1E1Status4.Name = "T1E1Status4"
        Me.T1E1Status4.Size = New System.Drawing.Size(80, 21)
        Me.T1E1Status4.TabIndex = 259
        Me.T1E1Status4.Text = "-"
        Me.T1E1Status4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1E1Status4.valrevexDisableBackColor = False
        Me.T1E1Status4.valrevexDisableText = False
        Me.T1E1Status4.valrevexDpName = "T1E1Status4"
        Me.T1E1Status4.valrevexGrpIndex = 2
        '
        'T1E1Status3
        '
        Me.T1E1Status3.BackColor = System.Drawing.SystemColors.Control
        Me.T1E1Status3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1E1Status3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1E1Status3.ForeColor = System.Drawing.Color.Black
        Me.T1E1Status3.FormatToType = valrevexLabel.FormatType.None
        Me.T1E1Status3.Location = New System.Drawing.Point(263, 49)
        Me.T1E1Status3.Name = "T1E1Status3"
        Me.T1E1Status3.Size = New System.Drawing.Size(80, 21)
        Me.T1E1Status3.TabIndex = 258
        Me.T1E1Status3.Text = "-"
        Me.T1E1Status3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1E1Status3.valrevexDisableBackColor = False
        Me.T1E1Status3.valrevexDisableText = False
        Me.T1E1Status3.valrevexDpName = "T1E1Status3"
        Me.T1E1Status3.valrevexGrpIndex = 2
        '
        'T1E1Status2
        '
        Me.T1E1Status2.BackColor = System.Drawing.SystemColors.Control
        Me.T1E1Status2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1E1Status2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1E1Status2.ForeColor = System.Drawing.Color.Black
        Me.T1E1Status2.FormatToType = valrevexLabel.FormatType.None
        Me.T1E1Status2.Location = New System.Drawing.Point(182, 49)
        Me.T1E1Status2.Name = "T1E1Status2"
        Me.T1E1Status2.Size = New System.Drawing.Size(80, 21)
        Me.T1E1Status2.TabIndex = 257
        Me.T1E1Status2.Text = "-"
        Me.T1E1Status2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1E1Status2.valrevexDisableBackColor = False
        Me.T1E1Status2.valrevexDisableText = False
        Me.T1E1Status2.valrevexDpName = "T1E1Status2"
        Me.T1E1Status2.valrevexGrpIndex = 2
        '
        'T1E1Status1
        '
        Me.T1E1Status1.BackColor = System.Drawing.SystemColors.Control
        Me.T1E1Status1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1E1Status1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1E1Status1.ForeColor = System.Drawing.Color.Black
        Me.T1E1Status1.FormatToType = valrevexLabel.FormatType.None
        Me.T1E1Status1.Location = New System.Drawing.Point(101, 49)
        Me.T1E1Status1.Name = "T1E1Status1"
        Me.T1E1Status1.Size = New System.Drawing.Size(80, 21)
        Me.T1E1Status1.TabIndex = 256
        Me.T1E1Status1.Text = "-"
        Me.T1E1Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1E1Status1.valrevexDisableBackColor = False
        Me.T1E1Status1.valrevexDisableText = False
        Me.T1E1Status1.valrevexDpName = "T1E1Status1"
        Me.T1E1Status1.valrevexGrpIndex = 2
        '
        'lblT1E1Status
        '
        Me.lblT1E1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1E1Status.Location = New System.Drawing.Point(6, 49)
        Me.lblT1E1Status.Name = "lblT1E1Status"
        Me.lblT1E1Status.Size = New System.Drawing.Size(94, 21)
        Me.lblT1E1Status.TabIndex = 255
        Me.lblT1E1Status.Text = "Status"
        Me.lblT1E1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT1E1Status.valrevexDpName = "T1E1Status1"
        Me.lblT1E1Status.valrevexGrpIndex = 2
        '
        'AlarmEnable4
        '
        Me.AlarmEnable4.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmEnable4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmEnable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmEnable4.ForeColor = System.Drawing.Color.Black
        Me.AlarmEnable4.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmEnable4.ItemHeight = 13
        Me.AlarmEnable4.Location = New System.Drawing.Point(344, 28)
        Me.AlarmEnable4.MaxDropDownItems = 15
        Me.AlarmEnable4.Name = "AlarmEnable4"
        Me.AlarmEnable4.Size = New System.Drawing.Size(80, 21)
        Me.AlarmEnable4.TabIndex = 251
        Me.AlarmEnable4.ValuesToDiscard = Nothing
        Me.AlarmEnable4.ValuesToKeep = Nothing
        Me.AlarmEnable4.valrevexDisableText = False
        Me.AlarmEnable4.valrevexDpAdditionalValue = ""
        Me.AlarmEnable4.valrevexDpArrayIndex = 3
        Me.AlarmEnable4.valrevexDpMax = 0
        Me.AlarmEnable4.valrevexDpMin = 0
        Me.AlarmEnable4.valrevexDpName = "AlarmEnable"
        Me.AlarmEnable4.valrevexGrpIndex = 2
        '
        'AlarmEnable3
        '
        Me.AlarmEnable3.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmEnable3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmEnable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmEnable3.ForeColor = System.Drawing.Color.Black
        Me.AlarmEnable3.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmEnable3.ItemHeight = 13
        Me.AlarmEnable3.Location = New System.Drawing.Point(263, 28)
        Me.AlarmEnable3.MaxDropDownItems = 15
        Me.AlarmEnable3.Name = "AlarmEnable3"
        Me.AlarmEnable3.Size = New System.Drawing.Size(80, 21)
        Me.AlarmEnable3.TabIndex = 250
        Me.AlarmEnable3.ValuesToDiscard = Nothing
        Me.AlarmEnable3.ValuesToKeep = Nothing
        Me.AlarmEnable3.valrevexDisableText = False
        Me.AlarmEnable3.valrevexDpAdditionalValue = ""
        Me.AlarmEnable3.valrevexDpArrayIndex = 2
        Me.AlarmEnable3.valrevexDpMax = 0
        Me.AlarmEnable3.valrevexDpMin = 0
        Me.AlarmEnable3.valrevexDpName = "AlarmEnable"
        Me.AlarmEnable3.valrevexGrpIndex = 2
        '
        'AlarmEnable2
        '
        Me.AlarmEnable2.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmEnable2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmEnable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmEnable2.ForeColor = System.Drawing.Color.Black
        Me.AlarmEnable2.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmEnable2.ItemHeight = 13
        Me.AlarmEnable2.Location = New System.Drawing.Point(182, 28)
        Me.AlarmEnable2.MaxDropDownItems = 15
        Me.AlarmEnable2.Name = "AlarmEnable2"
        Me.AlarmEnable2.Size = New System.Drawing.Size(80, 21)
        Me.AlarmEnable2.TabIndex = 249
        Me.AlarmEnable2.ValuesToDiscard = Nothing
        Me.AlarmEnable2.ValuesToKeep = Nothing
        Me.AlarmEnable2.valrevexDisableText = False
        Me.AlarmEnable2.valrevexDpAdditionalValue = ""
        Me.AlarmEnable2.valrevexDpArrayIndex = 1
        Me.AlarmEnable2.valrevexDpMax = 0
        Me.AlarmEnable2.valrevexDpMin = 0
        Me.AlarmEnable2.valrevexDpName = "AlarmEnable"
        Me.AlarmEnable2.valrevexGrpIndex = 2
        '
        'AlarmEnable1
        '
        Me.AlarmEnable1.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmEnable1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmEnable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmEnable1.ForeColor = System.Drawing.Color.Black
        Me.AlarmEnable1.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmEnable1.ItemHeight = 13
        Me.AlarmEnable1.Location = New System.Drawing.Point(101, 28)
        Me.AlarmEnable1.MaxDropDownItems = 15
        Me.AlarmEnable1.Name = "AlarmEnable1"
        Me.AlarmEnable1.Size = New System.Drawing.Size(80, 21)
        Me.AlarmEnable1.TabIndex = 248
        Me.AlarmEnable1.ValuesToDiscard = Nothing
        Me.AlarmEnable1.ValuesToKeep = Nothing
        Me.AlarmEnable1.valrevexDisableText = False
        Me.AlarmEnable1.valrevexDpAdditionalValue = ""
        Me.AlarmEnable1.valrevexDpMax = 0
        Me.AlarmEnable1.valrevexDpMin = 0
        Me.AlarmEnable1.valrevexDpName = "AlarmEnable"
        Me.AlarmEnable1.valrevexGrpIndex = 2
        '
        'lblAlmEnable
        '
        Me.lblAlmEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmEnable.Location = New System.Drawing.Point(6, 28)
        Me.lblAlmEnable.Name = "lblAlmEnable"
        Me.lblAlmEnable.Size = New System.Drawing.Size(94, 21)
        Me.lblAlmEnable.TabIndex = 247
        Me.lblAlmEnable.Text = "Alarm Enable"
        Me.lblAlmEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlmEnable.valrevexDpName = "AlarmEnable"
        Me.lblAlmEnable.valrevexGrpIndex = 2
        '
        'lblT1E1Monitor_4
        '
        Me.lblT1E1Monitor_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Monitor_4.Location = New System.Drawing.Point(344, 12)
        Me.lblT1E1Monitor_4.Name = "lblT1E1Monitor_4"

    End Sub

End Class
