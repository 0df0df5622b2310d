Partial Public Class Vid4

    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'XmtTestSB1
        '
        Me.XmtTestSB1.ValuesToKeep = Nothing
        Me.XmtTestSB1.valrevexDisableText = False
        Me.XmtTestSB1.valrevexDpAdditionalValue = Nothing
        Me.XmtTestSB1.valrevexDpArrayIndex = CType(2, Short)
        Me.XmtTestSB1.valrevexDpMax = 0
        Me.XmtTestSB1.valrevexDpMin = 0
        Me.XmtTestSB1.valrevexDpName = "XmtTest"
        Me.XmtTestSB1.valrevexGrpIndex = CType(4, Short)
        '
        'XmtTestSB2
        '
        Me.XmtTestSB2.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestSB2.ForeColor = System.Drawing.Color.Black
        Me.XmtTestSB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XmtTestSB2.ItemHeight = 13
        Me.XmtTestSB2.Location = New System.Drawing.Point(180, 220)
        Me.XmtTestSB2.MaxDropDownItems = 15
        Me.XmtTestSB2.Name = "XmtTestSB2"
        Me.XmtTestSB2.Size = New System.Drawing.Size(96, 21)
        Me.XmtTestSB2.TabIndex = 164
        Me.XmtTestSB2.ValuesToDiscard = Nothing
        Me.XmtTestSB2.ValuesToKeep = Nothing
        Me.XmtTestSB2.valrevexDisableText = False
        Me.XmtTestSB2.valrevexDpAdditionalValue = Nothing
        Me.XmtTestSB2.valrevexDpArrayIndex = CType(3, Short)
        Me.XmtTestSB2.valrevexDpMax = 0
        Me.XmtTestSB2.valrevexDpMin = 0
        Me.XmtTestSB2.valrevexDpName = "XmtTest"
        Me.XmtTestSB2.valrevexGrpIndex = CType(4, Short)
        '
        'XmtTestSB3
        '
        Me.XmtTestSB3.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestSB3.ForeColor = System.Drawing.Color.Black
        Me.XmtTestSB3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XmtTestSB3.ItemHeight = 13
        Me.XmtTestSB3.Location = New System.Drawing.Point(280, 220)
        Me.XmtTestSB3.MaxDropDownItems = 15
        Me.XmtTestSB3.Name = "XmtTestSB3"
        Me.XmtTestSB3.Size = New System.Drawing.Size(96, 21)
        Me.XmtTestSB3.TabIndex = 165
        Me.XmtTestSB3.ValuesToDiscard = Nothing
        Me.XmtTestSB3.ValuesToKeep = Nothing
        Me.XmtTestSB3.valrevexDisableText = False
        Me.XmtTestSB3.valrevexDpAdditionalValue = Nothing
        Me.XmtTestSB3.valrevexDpArrayIndex = CType(4, Short)
        Me.XmtTestSB3.valrevexDpMax = 0
        Me.XmtTestSB3.valrevexDpMin = 0
        Me.XmtTestSB3.valrevexDpName = "XmtTest"
        Me.XmtTestSB3.valrevexGrpIndex = CType(4, Short)
        '
        'XmtTestSB4
        '
        Me.XmtTestSB4.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestSB4.ForeColor = System.Drawing.Color.Black
        Me.XmtTestSB4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XmtTestSB4.ItemHeight = 13
        Me.XmtTestSB4.Location = New System.Drawing.Point(380, 220)
        Me.XmtTestSB4.MaxDropDownItems = 15
        Me.XmtTestSB4.Name = "XmtTestSB4"
        Me.XmtTestSB4.Size = New System.Drawing.Size(96, 21)
        Me.XmtTestSB4.TabIndex = 166
        Me.XmtTestSB4.ValuesToDiscard = Nothing
        Me.XmtTestSB4.ValuesToKeep = Nothing
        Me.XmtTestSB4.valrevexDisableText = False
        Me.XmtTestSB4.valrevexDpAdditionalValue = Nothing
        Me.XmtTestSB4.valrevexDpArrayIndex = CType(5, Short)
        Me.XmtTestSB4.valrevexDpMax = 0
        Me.XmtTestSB4.valrevexDpMin = 0
        Me.XmtTestSB4.valrevexDpName = "XmtTest"
        Me.XmtTestSB4.valrevexGrpIndex = CType(4, Short)
        '
        'HeadersEnabledSB1
        '
        Me.HeadersEnabledSB1.BackColor = System.Drawing.SystemColors.Window
        Me.HeadersEnabledSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadersEnabledSB1.ForeColor = System.Drawing.Color.Black
        Me.HeadersEnabledSB1.Location = New System.Drawing.Point(122, 242)
        Me.HeadersEnabledSB1.Name = "HeadersEnabledSB1"
        Me.HeadersEnabledSB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HeadersEnabledSB1.Size = New System.Drawing.Size(16, 21)
        Me.HeadersEnabledSB1.TabIndex = 179
        Me.HeadersEnabledSB1.UseVisualStyleBackColor = False
        Me.HeadersEnabledSB1.valrevexAllowCheckedWhenDisabled = False
        Me.HeadersEnabledSB1.valrevexDisableBackColor = False
        Me.HeadersEnabledSB1.valrevexDisableText = False
        Me.HeadersEnabledSB1.valrevexDpArrayIndex = CType(2, Short)
        Me.HeadersEnabledSB1.valrevexDpName = "HeadersEnabled"
        Me.HeadersEnabledSB1.valrevexGrpIndex = CType(4, Short)
        '
        'HeadersEnabledSB2
        '
        Me.HeadersEnabledSB2.BackColor = System.Drawing.SystemColors.Window
        Me.HeadersEnabledSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadersEnabledSB2.ForeColor = System.Drawing.Color.Black
        Me.HeadersEnabledSB2.Location = New System.Drawing.Point(222, 242)
        Me.HeadersEnabledSB2.Name = "HeadersEnabledSB2"
        Me.HeadersEnabledSB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HeadersEnabledSB2.Size = New System.Drawing.Size(16, 21)
        Me.HeadersEnabledSB2.TabIndex = 180
        Me.HeadersEnabledSB2.UseVisualStyleBackColor = False
        Me.HeadersEnabledSB2.valrevexAllowCheckedWhenDisabled = False
        Me.HeadersEnabledSB2.valrevexDisableBackColor = False
        Me.HeadersEnabledSB2.valrevexDisableText = False
        Me.HeadersEnabledSB2.valrevexDpArrayIndex = CType(3, Short)
        Me.HeadersEnabledSB2.valrevexDpName = "HeadersEnabled"
        Me.HeadersEnabledSB2.valrevexGrpIndex = CType(4, Short)
        '
        'HeadersEnabledSB3
        '
        Me.HeadersEnabledSB3.BackColor = System.Drawing.SystemColors.Window
        Me.HeadersEnabledSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadersEnabledSB3.ForeColor = System.Drawing.Color.Black
        Me.HeadersEnabledSB3.Location = New System.Drawing.Point(322, 242)
        Me.HeadersEnabledSB3.Name = "HeadersEnabledSB3"
        Me.HeadersEnabledSB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HeadersEnabledSB3.Size = New System.Drawing.Size(16, 21)
        Me.HeadersEnabledSB3.TabIndex = 181
        Me.HeadersEnabledSB3.UseVisualStyleBackColor = False
        Me.HeadersEnabledSB3.valrevexAllowCheckedWhenDisabled = False
        Me.HeadersEnabledSB3.valrevexDisableBackColor = False
        Me.HeadersEnabledSB3.valrevexDisableText = False
        Me.HeadersEnabledSB3.valrevexDpArrayIndex = CType(4, Short)
        Me.HeadersEnabledSB3.valrevexDpName = "HeadersEnabled"
        Me.HeadersEnabledSB3.valrevexGrpIndex = CType(4, Short)
        '
        'HeadersEnabledSB4
        '
        Me.HeadersEnabledSB4.BackColor = System.Drawing.SystemColors.Window
        Me.HeadersEnabledSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadersEnabledSB4.ForeColor = System.Drawing.Color.Black
        Me.HeadersEnabledSB4.Location = New System.Drawing.Point(421, 242)
        Me.HeadersEnabledSB4.Name = "HeadersEnabledSB4"
        Me.HeadersEnabledSB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HeadersEnabledSB4.Size = New System.Drawing.Size(16, 21)
        Me.HeadersEnabledSB4.TabIndex = 182
        Me.HeadersEnabledSB4.UseVisualStyleBackColor = False
        Me.HeadersEnabledSB4.valrevexAllowCheckedWhenDisabled = False
        Me.HeadersEnabledSB4.valrevexDisableBackColor = False
        Me.HeadersEnabledSB4.valrevexDisableText = False
        Me.HeadersEnabledSB4.valrevexDpArrayIndex = CType(5, Short)
        Me.HeadersEnabledSB4.valrevexDpName = "HeadersEnabled"
        Me.HeadersEnabledSB4.valrevexGrpIndex = CType(4, Short)
        '
        'EchoVnaSB1
        '
        Me.EchoVnaSB1.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSB1.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSB1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVnaSB1.Location = New System.Drawing.Point(80, 264)
        Me.EchoVnaSB1.Name = "EchoVnaSB1"
        Me.EchoVnaSB1.Size = New System.Drawing.Size(47, 21)
        Me.EchoVnaSB1.TabIndex = 143
        Me.EchoVnaSB1.Text = "-"
        Me.EchoVnaSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSB1.valrevexDisableBackColor = False
        Me.EchoVnaSB1.valrevexDisableText = False
        Me.EchoVnaSB1.valrevexDpArrayIndex = CType(2, Short)
        Me.EchoVnaSB1.valrevexDpName = "EchoVna"
        Me.EchoVnaSB1.valrevexGrpIndex = CType(4, Short)
        '
        'EchoVportSB1
        '
        Me.EchoVportSB1.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSB1.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSB1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVportSB1.Location = New System.Drawing.Point(129, 264)
        Me.EchoVportSB1.Name = "EchoVportSB1"
        Me.EchoVportSB1.Size = New System.Drawing.Size(47, 21)
        Me.EchoVportSB1.TabIndex = 210
        Me.EchoVportSB1.Text = "-"
        Me.EchoVportSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSB1.valrevexDisableBackColor = False
        Me.EchoVportSB1.valrevexDisableText = False
        Me.EchoVportSB1.valrevexDpArrayIndex = CType(2, Short)
        Me.EchoVportSB1.valrevexDpName = "EchoVport"
        Me.EchoVportSB1.valrevexGrpIndex = CType(4, Short)
        '
        'AgeSB1
        '
        Me.AgeSB1.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSB1.ForeColor = System.Drawing.Color.Black
        Me.AgeSB1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.AgeSB1.Location = New System.Drawing.Point(80, 286)
        Me.AgeSB1.Name = "AgeSB1"
        Me.AgeSB1.Size = New System.Drawing.Size(96, 21)
        Me.AgeSB1.TabIndex = 144
        Me.AgeSB1.Text = "-"
        Me.AgeSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSB1.valrevexDisableBackColor = False
        Me.AgeSB1.valrevexDisableText = False
        Me.AgeSB1.valrevexDpArrayIndex = CType(2, Short)
        Me.AgeSB1.valrevexDpName = "Age"
        Me.AgeSB1.valrevexGrpIndex = CType(4, Short)
        '
        'PeriodSB1
        '
        Me.PeriodSB1.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSB1.ForeColor = System.Drawing.Color.Black
        Me.PeriodSB1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PeriodSB1.Location = New System.Drawing.Point(80, 308)
        Me.PeriodSB1.Name = "PeriodSB1"
        Me.PeriodSB1.Size = New System.Drawing.Size(96, 21)
        Me.PeriodSB1.TabIndex = 145
        Me.PeriodSB1.Text = "-"
        Me.PeriodSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSB1.valrevexDisableBackColor = False
        Me.PeriodSB1.valrevexDisableText = False
        Me.PeriodSB1.valrevexDpArrayIndex = CType(2, Short)
        Me.PeriodSB1.valrevexDpName = "Period"
        Me.PeriodSB1.valrevexGrpIndex = CType(4, Short)
        '
        'EchoVnaSB2
        '
        Me.EchoVnaSB2.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSB2.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVnaSB2.Location = New System.Drawing.Point(180, 264)
        Me.EchoVnaSB2.Name = "EchoVnaSB2"
        Me.EchoVnaSB2.Size = New System.Drawing.Size(47, 21)
        Me.EchoVnaSB2.TabIndex = 146
        Me.EchoVnaSB2.Text = "-"
        Me.EchoVnaSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSB2.valrevexDisableBackColor = False
        Me.EchoVnaSB2.valrevexDisableText = False
        Me.EchoVnaSB2.valrevexDpArrayIndex = CType(3, Short)
        Me.EchoVnaSB2.valrevexDpName = "EchoVna"
        Me.EchoVnaSB2.valrevexGrpIndex = CType(4, Short)
        '
        'EchoVportSB2
        '
        Me.EchoVportSB2.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSB2.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVportSB2.Location = New System.Drawing.Point(229, 264)
        Me.EchoVportSB2.Name = "EchoVportSB2"
        Me.EchoVportSB2.Size = New System.Drawing.Size(47, 21)
        Me.EchoVportSB2.TabIndex = 211
        Me.EchoVportSB2.Text = "-"
        Me.EchoVportSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSB2.valrevexDisableBackColor = False
        Me.EchoVportSB2.valrevexDisableText = False
        Me.EchoVportSB2.valrevexDpArrayIndex = CType(3, Short)
        Me.EchoVportSB2.valrevexDpName = "EchoVport"
        Me.EchoVportSB2.valrevexGrpIndex = CType(4, Short)
        '
        'AgeSB2
        '
        Me.AgeSB2.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSB2.ForeColor = System.Drawing.Color.Black
        Me.AgeSB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.AgeSB2.Location = New System.Drawing.Point(180, 286)
        Me.AgeSB2.Name = "AgeSB2"
        Me.AgeSB2.Size = New System.Drawing.Size(96, 21)
        Me.AgeSB2.TabIndex = 147
        Me.AgeSB2.Text = "-"
        Me.AgeSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSB2.valrevexDisableBackColor = False
        Me.AgeSB2.valrevexDisableText = False
        Me.AgeSB2.valrevexDpArrayIndex = CType(3, Short)
        Me.AgeSB2.valrevexDpName = "Age"
        Me.AgeSB2.valrevexGrpIndex = CType(4, Short)
        '
        'PeriodSB2
        '
        Me.PeriodSB2.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSB2.ForeColor = System.Drawing.Color.Black
        Me.PeriodSB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PeriodSB2.Location = New System.Drawing.Point(180, 308)
        Me.PeriodSB2.Name = "PeriodSB2"
        Me.PeriodSB2.Size = New System.Drawing.Size(96, 21)
        Me.PeriodSB2.TabIndex = 148
        Me.PeriodSB2.Text = "-"
        Me.PeriodSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSB2.valrevexDisableBackColor = False
        Me.PeriodSB2.valrevexDisableText = False
        Me.PeriodSB2.valrevexDpArrayIndex = CType(3, Short)
        Me.PeriodSB2.valrevexDpName = "Period"
        Me.PeriodSB2.valrevexGrpIndex = CType(4, Short)
        '
        'EchoVnaSB3
        '
        Me.EchoVnaSB3.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSB3.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSB3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVnaSB3.Location = New System.Drawing.Point(280, 264)
        Me.EchoVnaSB3.Name = "EchoVnaSB3"
        Me.EchoVnaSB3.Size = New System.Drawing.Size(47, 21)
        Me.EchoVnaSB3.TabIndex = 149
        Me.EchoVnaSB3.Text = "-"
        Me.EchoVnaSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSB3.valrevexDisableBackColor = False
        Me.EchoVnaSB3.valrevexDisableText = False
        Me.EchoVnaSB3.valrevexDpArrayIndex = CType(4, Short)
        Me.EchoVnaSB3.valrevexDpName = "EchoVna"
        Me.EchoVnaSB3.valrevexGrpIndex = CType(4, Short)
        '
        'EchoVportSB3
        '
        Me.EchoVportSB3.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSB3.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSB3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVportSB3.Location = New System.Drawing.Point(329, 264)
        Me.EchoVportSB3.Name = "EchoVportSB3"
        Me.EchoVportSB3.Size = New System.Drawing.Size(47, 21)
        Me.EchoVportSB3.TabIndex = 212
        Me.EchoVportSB3.Text = "-"
        Me.EchoVportSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSB3.valrevexDisableBackColor = False
        Me.EchoVportSB3.valrevexDisableText = False
        Me.EchoVportSB3.valrevexDpArrayIndex = CType(4, Short)
        Me.EchoVportSB3.valrevexDpName = "EchoVport"
        Me.EchoVportSB3.valrevexGrpIndex = CType(4, Short)
        '
        'AgeSB3
        '
        Me.AgeSB3.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSB3.ForeColor = System.Drawing.Color.Black
        Me.AgeSB3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.AgeSB3.Location = New System.Drawing.Point(280, 286)
        Me.AgeSB3.Name = "AgeSB3"
        Me.AgeSB3.Size = New System.Drawing.Size(96, 21)
        Me.AgeSB3.TabIndex = 150
        Me.AgeSB3.Text = "-"
        Me.AgeSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSB3.valrevexDisableBackColor = False
        Me.AgeSB3.valrevexDisableText = False
        Me.AgeSB3.valrevexDpArrayIndex = CType(4, Short)
        Me.AgeSB3.valrevexDpName = "Age"
        Me.AgeSB3.valrevexGrpIndex = CType(4, Short)
        '
        'PeriodSB3
        '
        Me.PeriodSB3.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSB3.ForeColor = System.Drawing.Color.Black
        Me.PeriodSB3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PeriodSB3.Location = New System.Drawing.Point(280, 308)
        Me.PeriodSB3.Name = "PeriodSB3"
        Me.PeriodSB3.Size = New System.Drawing.Size(96, 21)
        Me.PeriodSB3.TabIndex = 151
        Me.PeriodSB3.Text = "-"
        Me.PeriodSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSB3.valrevexDisableBackColor = False
        Me.PeriodSB3.valrevexDisableText = False
        Me.PeriodSB3.valrevexDpArrayIndex = CType(4, Short)
        Me.PeriodSB3.valrevexDpName = "Period"
        Me.PeriodSB3.valrevexGrpIndex = CType(4, Short)
        '
        'EchoVnaSB4
        '
        Me.EchoVnaSB4.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSB4.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSB4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVnaSB4.Location = New System.Drawing.Point(380, 264)
        Me.EchoVnaSB4.Name = "EchoVnaSB4"
        Me.EchoVnaSB4.Size = New System.Drawing.Size(47, 21)
        Me.EchoVnaSB4.TabIndex = 152
        Me.EchoVnaSB4.Text = "-"
        Me.EchoVnaSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSB4.valrevexDisableBackColor = False
        Me.EchoVnaSB4.valrevexDisableText = False
        Me.EchoVnaSB4.valrevexDpArrayIndex = CType(5, Short)
        Me.EchoVnaSB4.valrevexDpName = "EchoVna"
        Me.EchoVnaSB4.valrevexGrpIndex = CType(4, Short)
        '
        'EchoVportSB4
        '
        Me.EchoVportSB4.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSB4.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSB4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVportSB4.Location = New System.Drawing.Point(429, 264)
        Me.EchoVportSB4.Name = "EchoVportSB4"
        Me.EchoVportSB4.Size = New System.Drawing.Size(47, 21)
        Me.EchoVportSB4.TabIndex = 213
        Me.EchoVportSB4.Text = "-"
        Me.EchoVportSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSB4.valrevexDisableBackColor = False
        Me.EchoVportSB4.valrevexDisableText = False
        Me.EchoVportSB4.valrevexDpArrayIndex = CType(5, Short)
        Me.EchoVportSB4.valrevexDpName = "EchoVport"
        Me.EchoVportSB4.valrevexGrpIndex = CType(4, Short)
        '
        'AgeSB4
        '
        Me.AgeSB4.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSB4.ForeColor = System.Drawing.Color.Black
        Me.AgeSB4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.AgeSB4.Location = New System.Drawing.Point(380, 286)
        Me.AgeSB4.Name = "AgeSB4"
        Me.AgeSB4.Size = New System.Drawing.Size(96, 21)
        Me.AgeSB4.TabIndex = 153
        Me.AgeSB4.Text = "-"
        Me.AgeSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSB4.valrevexDisableBackColor = False
        Me.AgeSB4.valrevexDisableText = False
        Me.AgeSB4.valrevexDpArrayIndex = CType(5, Short)
        Me.AgeSB4.valrevexDpName = "Age"
        Me.AgeSB4.valrevexGrpIndex = CType(4, Short)
        '
        'PeriodSB4
        '
        Me.PeriodSB4.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSB4.ForeColor = System.Drawing.Color.Black
        Me.PeriodSB4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PeriodSB4.Location = New System.Drawing.Point(380, 308)
        Me.PeriodSB4.Name = "PeriodSB4"
        Me.PeriodSB4.Size = New System.Drawing.Size(96, 21)
        Me.PeriodSB4.TabIndex = 154
        Me.PeriodSB4.Text = "-"
        Me.PeriodSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSB4.valrevexDisableBackColor = False
        Me.PeriodSB4.valrevexDisableText = False
        Me.PeriodSB4.valrevexDpArrayIndex = CType(5, Short)
        Me.PeriodSB4.valrevexDpName = "Period"
        Me.PeriodSB4.valrevexGrpIndex = CType(4, Short)
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(1, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(478, 2)
        Me.Label9.TabIndex = 270
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(77, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(2, 313)
        Me.Label10.TabIndex = 269
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(1, 212)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(478, 2)
        Me.Label13.TabIndex = 268
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(1, 133)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(478, 2)
        Me.Label14.TabIndex = 267
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(1, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(478, 2)
        Me.Label15.TabIndex = 266
        '
        'lblPeriodSB
        '
        Me.lblPeriodSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodSB.Location = New System.Drawing.Point(24, 308)
        Me.lblPeriodSB.Name = "lblPeriodSB"
        Me.lblPeriodSB.Size = New System.Drawing.Size(81, 21)
        Me.lblPeriodSB.TabIndex = 142
        Me.lblPeriodSB.Text = "Period"
        Me.lblPeriodSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriodSB.valrevexDpName = "Period"
        Me.lblPeriodSB.valrevexGrpIndex = CType(4, Short)
        '
        'lblAgeSB
        '
        Me.lblAgeSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSB.Location = New System.Drawing.Point(24, 286)
        Me.lblAgeSB.Name = "lblAgeSB"
        Me.lblAgeSB.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSB.TabIndex = 141
        Me.lblAgeSB.Text = "Age"
        Me.lblAgeSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeSB.valrevexDpName = "Age"
        Me.lblAgeSB.valrevexGrpIndex = CType(4, Short)
        '
        'lblEchoVnaSB
        '
        Me.lblEchoVnaSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaSB.Location = New System.Drawing.Point(7, 264)
        Me.lblEchoVnaSB.Name = "lblEchoVnaSB"
        Me.lblEchoVnaSB.Size = New System.Drawing.Size(97, 21)
        Me.lblEchoVnaSB.TabIndex = 140
        Me.lblEchoVnaSB.Text = "Last From"
        Me.lblEchoVnaSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaSB.valrevexDpName = "EchoVna"
        Me.lblEchoVnaSB.valrevexGrpIndex = CType(4, Short)
        '
        'lblDataPortsSB4
        '
        Me.lblDataPortsSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsSB4.Location = New System.Drawing.Point(384, 9)
        Me.lblDataPortsSB4.Name = "lblDataPortsSB4"
        Me.lblDataPortsSB4.Size = New System.Drawing.Size(90, 16)
        Me.lblDataPortsSB4.TabIndex = 50
        Me.lblDataPortsSB4.Text = "SB #4"
        Me.lblDataPortsSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDataPortsSB3
        '
        Me.lblDataPortsSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsSB3.Location = New System.Drawing.Point(282, 9)
        Me.lblDataPortsSB3.Name = "lblDataPortsSB3"
        Me.lblDataPortsSB3.Size = New System.Drawing.Size(90, 16)
        Me.lblDataPortsSB3.TabIndex = 45
        Me.lblDataPortsSB3.Text = "SB #3"
        Me.lblDataPortsSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDataPortsSB2
        '
        Me.lblDataPortsSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsSB2.Location = New System.Drawing.Point(184, 9)
        Me.lblDataPortsSB2.Name = "lblDataPortsSB2"
        Me.lblDataPortsSB2.Size = New System.Drawing.Size(90, 16)
        Me.lblDataPortsSB2.TabIndex = 40
        Me.lblDataPortsSB2.Text = "SB #2"
        Me.lblDataPortsSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDataPortsSB1
        '
        Me.lblDataPortsSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsSB1.Location = New System.Drawing.Point(96, 9)
        Me.lblDataPortsSB1.Name = "lblDataPortsSB1"
        Me.lblDataPortsSB1.Size = New System.Drawing.Size(90, 16)
        Me.lblDataPortsSB1.TabIndex = 35
        Me.lblDataPortsSB1.Text = "SB #1"
        Me.lblDataPortsSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeadersEnabledSB
        '
        Me.lblHeadersEnabledSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadersEnabledSB.Location = New System.Drawing.Point(7, 242)
        Me.lblHeadersEnabledSB.Name = "lblHeadersEnabledSB"
        Me.lblHeadersEnabledSB.Size = New System.Drawing.Size(97, 21)
        Me.lblHeadersEnabledSB.TabIndex = 71
        Me.lblHeadersEnabledSB.Text = "+Headers"
        Me.lblHeadersEnabledSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeadersEnabledSB.valrevexDpName = "HeadersEnabled"
        Me.lblHeadersEnabledSB.valrevexGrpIndex = CType(4, Short)
        '
        'lblXmtTestSB
        '
        Me.lblXmtTestSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtTestSB.Location = New System.Drawing.Point(7, 220)
        Me.lblXmtTestSB.Name = "lblXmtTestSB"
        Me.lblXmtTestSB.Size = New System.Drawing.Size(97, 21)
        Me.lblXmtTestSB.TabIndex = 70
        Me.lblXmtTestSB.Text = "Xmt Test"
        Me.lblXmtTestSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtTestSB.valrevexDpName = "XmtTest"
        Me.lblXmtTestSB.valrevexGrpIndex = CType(4, Short)
        '
        'lblHoldTimeSB
        '
        Me.lblHoldTimeSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoldTimeSB.Location = New System.Drawing.Point(7, 185)
        Me.lblHoldTimeSB.Name = "lblHoldTimeSB"
        Me.lblHoldTimeSB.Size = New System.Drawing.Size(97, 21)
        Me.lblHoldTimeSB.TabIndex = 69
        Me.lblHoldTimeSB.Text = "Hold Time"
        Me.lblHoldTimeSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHoldTimeSB.valrevexDpName = "HoldTime"
        Me.lblHoldTimeSB.valrevexGrpIndex = CType(3, Short)
        '
        'lblDataOutSB
        '
        Me.lblDataOutSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataOutSB.Location = New System.Drawing.Point(7, 163)
        Me.lblDataOutSB.Name = "lblDataOutSB"
        Me.lblDataOutSB.Size = New System.Drawing.Size(97, 21)
        Me.lblDataOutSB.TabIndex = 68
        Me.lblDataOutSB.Text = "Data Out"
        Me.lblDataOutSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDataOutSB.valrevexDpName = "DataOut"
        Me.lblDataOutSB.valrevexGrpIndex = CType(3, Short)
        '
        'lblTimeoutSB
        '
        Me.lblTimeoutSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeoutSB.Location = New System.Drawing.Point(7, 141)
        Me.lblTimeoutSB.Name = "lblTimeoutSB"
        Me.lblTimeoutSB.Size = New System.Drawing.Size(97, 21)
        Me.lblTimeoutSB.TabIndex = 67
        Me.lblTimeoutSB.Text = "Time Out"
        Me.lblTimeoutSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTimeoutSB.valrevexDpName = "Timeout"
        Me.lblTimeoutSB.valrevexGrpIndex = CType(3, Short)
        '
        'lblParityErrorCountSB
        '
        Me.lblParityErrorCountSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParityErrorCountSB.Location = New System.Drawing.Point(7, 106)
        Me.lblParityErrorCountSB.Name = "lblParityErrorCountSB"
        Me.lblParityErrorCountSB.Size = New System.Drawing.Size(97, 21)
        Me.lblParityErrorCountSB.TabIndex = 66
        Me.lblParityErrorCountSB.Text = "Parity Errors"
        Me.lblParityErrorCountSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParityErrorCountSB.valrevexDpName = "ParityErrorCount"
        Me.lblParityErrorCountSB.valrevexGrpIndex = CType(3, Short)
        '
        'lblBitRateSB
        '
        Me.lblBitRateSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBitRateSB.Location = New System.Drawing.Point(7, 62)
        Me.lblBitRateSB.Name = "lblBitRateSB"
        Me.lblBitRateSB.Size = New System.Drawing.Size(97, 21)
        Me.lblBitRateSB.TabIndex = 64
        Me.lblBitRateSB.Text = "Bit Rate"
        Me.lblBitRateSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBitRateSB.valrevexDpName = "BitRate"
        Me.lblBitRateSB.valrevexGrpIndex = CType(4, Short)
        '
        'lblInterfaceTypeDataSB
        '
        Me.lblInterfaceTypeDataSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeDataSB.Location = New System.Drawing.Point(7, 29)
        Me.lblInterfaceTypeDataSB.Name = "lblInterfaceTypeDataSB"
        Me.lblInterfaceTypeDataSB.Size = New System.Drawing.Size(97, 21)
        Me.lblInterfaceTypeDataSB.TabIndex = 61
        Me.lblInterfaceTypeDataSB.Text = "Interface"
        Me.lblInterfaceTypeDataSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeDataSB.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeDataSB.valrevexGrpIndex = CType(3, Short)
        '
        'lblParityStopBitsSB
        '
        Me.lblParityStopBitsSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParityStopBitsSB.Location = New System.Drawing.Point(38, 84)
        Me.lblParityStopBitsSB.Name = "lblParityStopBitsSB"
        Me.lblParityStopBitsSB.Size = New System.Drawing.Size(49, 22)
        Me.lblParityStopBitsSB.TabIndex = 205
        Me.lblParityStopBitsSB.Text = "/Stop"
        Me.lblParityStopBitsSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParityStopBitsSB.valrevexDpName = "ParityStopBits"
        Me.lblParityStopBitsSB.valrevexGrpIndex = CType(3, Short)
        '
        'lblParitySB
        '
        Me.lblParitySB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParitySB.Location = New System.Drawing.Point(7, 84)
        Me.lblParitySB.Name = "lblParitySB"
        Me.lblParitySB.Size = New System.Drawing.Size(49, 21)
        Me.lblParitySB.TabIndex = 204
        Me.lblParitySB.Text = "Parity"
        Me.lblParitySB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParitySB.valrevexDpName = "Parity"
        Me.lblParitySB.valrevexGrpIndex = CType(4, Short)
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(377, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(2, 313)
        Me.Label18.TabIndex = 273
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(277, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(2, 313)
        Me.Label19.TabIndex = 272
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(177, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(2, 313)
        Me.Label20.TabIndex = 271
        '
        'tpCioSB
        '
        Me.tpCioSB.Controls.Add(Me.tcCIO)
        Me.tpCioSB.Location = New System.Drawing.Point(4, 4)
        Me.tpCioSB.Name = "tpCioSB"
        Me.tpCioSB.Size = New System.Drawing.Size(485, 357)
        Me.tpCioSB.TabIndex = 5
        Me.tpCioSB.Text = "Contact IO"
        Me.tpCioSB.Visible = False
        '
        'tcCIO
        '
        Me.tcCIO.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tcCIO.Controls.Add(Me.tpCIOSB3)
        Me.tcCIO.Controls.Add(Me.tpCIOSB2)
        Me.tcCIO.Controls.Add(Me.tpCIOSB1)
        Me.tcCIO.Controls.Add(Me.tpCIOSB4)
        Me.tcCIO.ItemSize = New System.Drawing.Size(24, 19)
        Me.tcCIO.Location = New System.Drawing.Point(12, 9)
        Me.tcCIO.Multiline = True
        Me.tcCIO.Name = "tcCIO"
        Me.tcCIO.SelectedIndex = 0
        Me.tcCIO.Size = New System.Drawing.Size(464, 340)
        Me.tcCIO.TabIndex = 3
        '
        'tpCIOSB3
        '
        Me.tpCIOSB3.Controls.Add(Me.grbDeglitchSetup3)
        Me.tpCIOSB3.Controls.Add(Me.grbInterfaceSB3)
        Me.tpCIOSB3.Controls.Add(Me.grbSBPacketStatus3)
        Me.tpCIOSB3.Controls.Add(Me.grbCctSetup3)
        Me.tpCIOSB3.Location = New System.Drawing.Point(4, 4)
        Me.tpCIOSB3.Name = "tpCIOSB3"
        Me.tpCIOSB3.Size = New System.Drawing.Size(456, 313)
        Me.tpCIOSB3.TabIndex = 2
        Me.tpCIOSB3.Text = "Sub Board 3"
        Me.tpCIOSB3.Visible = False
        '
        'grbDeglitchSetup3
        '
        Me.grbDeglitchSetup3.Controls.Add(Me.grbUpdatePeriodSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.XTimeSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.UpdateOnPollSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.UpdateOnNewSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.UpdatePeriodicSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.lblXTimeSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.lblUpdateOnPollSB3)
        Me.grbDeglitchSetup3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDeglitchSetup3.Location = New System.Drawing.Point(1, 40)
        Me.grbDeglitchSetup3.Name = "grbDeglitchSetup3"
        Me.grbDeglitchSetup3.Size = New System.Drawing.Size(453, 114)
        Me.grbDeglitchSetup3.TabIndex = 292
        Me.grbDeglitchSetup3.TabStop = False
        Me.grbDeglitchSetup3.Text = "Deglitch Setup"
        Me.grbDeglitchSetup3.Visible = False
        '
        'grbUpdatePeriodSB3
        '
        Me.grbUpdatePeriodSB3.Controls.Add(Me.pUpdatePeriodSB3)
        Me.grbUpdatePeriodSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUpdatePeriodSB3.Location = New System.Drawing.Point(224, 64)
        Me.grbUpdatePeriodSB3.Name = "grbUpdatePeriodSB3"
        Me.grbUpdatePeriodSB3.Size = New System.Drawing.Size(224, 46)
        Me.grbUpdatePeriodSB3.TabIndex = 290
        Me.grbUpdatePeriodSB3.TabStop = False
        Me.grbUpdatePeriodSB3.Visible = False
        '
        'pUpdatePeriodSB3
        '
        Me.pUpdatePeriodSB3.Controls.Add(Me.rb1SB3)
        Me.pUpdatePeriodSB3.Controls.Add(Me.rb2SB3)
        Me.pUpdatePeriodSB3.Controls.Add(Me.rb3SB3)
        Me.pUpdatePeriodSB3.Controls.Add(Me.rb4SB3)
        Me.pUpdatePeriodSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pUpdatePeriodSB3.Location = New System.Drawing.Point(5, 8)
        Me.pUpdatePeriodSB3.Name = "pUpdatePeriodSB3"
        Me.pUpdatePeriodSB3.Size = New System.Drawing.Size(214, 36)
        Me.pUpdatePeriodSB3.TabIndex = 287
        Me.pUpdatePeriodSB3.valrevexDisableBackColor = True
        Me.pUpdatePeriodSB3.valrevexDisableText = False
        Me.pUpdatePeriodSB3.valrevexDpArrayIndex = CType(2, Short)
        Me.pUpdatePeriodSB3.valrevexDpName = "UpdatePeriod"
        Me.pUpdatePeriodSB3.valrevexGrpIndex = CType(5, Short)
        Me.pUpdatePeriodSB3.valrevexShowValueAsLabel = False
        Me.pUpdatePeriodSB3.valrevexUseOwnStatusColor = False
        '
        'rb1SB3
        '
        Me.rb1SB3.CausesValidation = False
        Me.rb1SB3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb1SB3.HiddenValue = Nothing
        Me.rb1SB3.Location = New System.Drawing.Point(2, 2)
        Me.rb1SB3.Name = "rb1SB3"
        Me.rb1SB3.SetColor = System.Drawing.Color.Empty
        Me.rb1SB3.SetNoCheck = False
        Me.rb1SB3.SetReadOnly = False
        Me.rb1SB3.Size = New System.Drawing.Size(98, 15)
        Me.rb1SB3.StatusColor = System.Drawing.SystemColors.Window
    End Sub

End Class
