Partial Public Class CIO
    Inherits UnitBaseControl

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        'CctMode8
        '
        Me.CctMode8.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode8.ForeColor = System.Drawing.Color.Black
        Me.CctMode8.Location = New System.Drawing.Point(207, 180)
        Me.CctMode8.Name = "CctMode8"
        Me.CctMode8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode8.Size = New System.Drawing.Size(16, 21)
        Me.CctMode8.TabIndex = 120
        Me.CctMode8.UseVisualStyleBackColor = False
        Me.CctMode8.valrevexDisableBackColor = False
        Me.CctMode8.valrevexDisableText = True
        Me.CctMode8.valrevexDpArrayIndex = 7
        Me.CctMode8.valrevexDpName = "Cct Mode"
        Me.CctMode8.valrevexGrpIndex = 1
        '
        'CctMode9
        '
        Me.CctMode9.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode9.ForeColor = System.Drawing.Color.Black
        Me.CctMode9.Location = New System.Drawing.Point(207, 205)
        Me.CctMode9.Name = "CctMode9"
        Me.CctMode9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode9.Size = New System.Drawing.Size(16, 21)
        Me.CctMode9.TabIndex = 129
        Me.CctMode9.UseVisualStyleBackColor = False
        Me.CctMode9.valrevexDisableBackColor = False
        Me.CctMode9.valrevexDisableText = True
        Me.CctMode9.valrevexDpArrayIndex = 8
        Me.CctMode9.valrevexDpName = "Cct Mode"
        Me.CctMode9.valrevexGrpIndex = 1
        '
        'CctMode10
        '
        Me.CctMode10.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode10.ForeColor = System.Drawing.Color.Black
        Me.CctMode10.Location = New System.Drawing.Point(207, 226)
        Me.CctMode10.Name = "CctMode10"
        Me.CctMode10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode10.Size = New System.Drawing.Size(16, 21)
        Me.CctMode10.TabIndex = 137
        Me.CctMode10.UseVisualStyleBackColor = False
        Me.CctMode10.valrevexDisableBackColor = False
        Me.CctMode10.valrevexDisableText = True
        Me.CctMode10.valrevexDpArrayIndex = 9
        Me.CctMode10.valrevexDpName = "Cct Mode"
        Me.CctMode10.valrevexGrpIndex = 1
        '
        'CctMode11
        '
        Me.CctMode11.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode11.ForeColor = System.Drawing.Color.Black
        Me.CctMode11.Location = New System.Drawing.Point(207, 247)
        Me.CctMode11.Name = "CctMode11"
        Me.CctMode11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode11.Size = New System.Drawing.Size(16, 21)
        Me.CctMode11.TabIndex = 145
        Me.CctMode11.UseVisualStyleBackColor = False
        Me.CctMode11.valrevexDisableBackColor = False
        Me.CctMode11.valrevexDisableText = True
        Me.CctMode11.valrevexDpArrayIndex = 10
        Me.CctMode11.valrevexDpName = "Cct Mode"
        Me.CctMode11.valrevexGrpIndex = 1
        '
        'CctMode12
        '
        Me.CctMode12.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode12.ForeColor = System.Drawing.Color.Black
        Me.CctMode12.Location = New System.Drawing.Point(207, 268)
        Me.CctMode12.Name = "CctMode12"
        Me.CctMode12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode12.Size = New System.Drawing.Size(16, 21)
        Me.CctMode12.TabIndex = 153
        Me.CctMode12.UseVisualStyleBackColor = False
        Me.CctMode12.valrevexDisableBackColor = False
        Me.CctMode12.valrevexDisableText = True
        Me.CctMode12.valrevexDpArrayIndex = 11
        Me.CctMode12.valrevexDpName = "Cct Mode"
        Me.CctMode12.valrevexGrpIndex = 1
        '
        'CctMode13
        '
        Me.CctMode13.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode13.ForeColor = System.Drawing.Color.Black
        Me.CctMode13.Location = New System.Drawing.Point(207, 293)
        Me.CctMode13.Name = "CctMode13"
        Me.CctMode13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode13.Size = New System.Drawing.Size(16, 21)
        Me.CctMode13.TabIndex = 162
        Me.CctMode13.UseVisualStyleBackColor = False
        Me.CctMode13.valrevexDisableBackColor = False
        Me.CctMode13.valrevexDisableText = True
        Me.CctMode13.valrevexDpArrayIndex = 12
        Me.CctMode13.valrevexDpName = "Cct Mode"
        Me.CctMode13.valrevexGrpIndex = 1
        '
        'CctMode14
        '
        Me.CctMode14.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode14.ForeColor = System.Drawing.Color.Black
        Me.CctMode14.Location = New System.Drawing.Point(207, 314)
        Me.CctMode14.Name = "CctMode14"
        Me.CctMode14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode14.Size = New System.Drawing.Size(16, 21)
        Me.CctMode14.TabIndex = 170
        Me.CctMode14.UseVisualStyleBackColor = False
        Me.CctMode14.valrevexDisableBackColor = False
        Me.CctMode14.valrevexDisableText = True
        Me.CctMode14.valrevexDpArrayIndex = 13
        Me.CctMode14.valrevexDpName = "Cct Mode"
        Me.CctMode14.valrevexGrpIndex = 1
        '
        'CctMode15
        '
        Me.CctMode15.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode15.ForeColor = System.Drawing.Color.Black
        Me.CctMode15.Location = New System.Drawing.Point(207, 335)
        Me.CctMode15.Name = "CctMode15"
        Me.CctMode15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode15.Size = New System.Drawing.Size(16, 21)
        Me.CctMode15.TabIndex = 178
        Me.CctMode15.UseVisualStyleBackColor = False
        Me.CctMode15.valrevexDisableBackColor = False
        Me.CctMode15.valrevexDisableText = True
        Me.CctMode15.valrevexDpArrayIndex = 14
        Me.CctMode15.valrevexDpName = "Cct Mode"
        Me.CctMode15.valrevexGrpIndex = 1
        '
        'CctMode16
        '
        Me.CctMode16.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode16.ForeColor = System.Drawing.Color.Black
        Me.CctMode16.Location = New System.Drawing.Point(207, 356)
        Me.CctMode16.Name = "CctMode16"
        Me.CctMode16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode16.Size = New System.Drawing.Size(16, 21)
        Me.CctMode16.TabIndex = 186
        Me.CctMode16.UseVisualStyleBackColor = False
        Me.CctMode16.valrevexDisableBackColor = False
        Me.CctMode16.valrevexDisableText = True
        Me.CctMode16.valrevexDpArrayIndex = 15
        Me.CctMode16.valrevexDpName = "Cct Mode"
        Me.CctMode16.valrevexGrpIndex = 1
        '
        'CctMode1
        '
        Me.CctMode1.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode1.ForeColor = System.Drawing.Color.Black
        Me.CctMode1.Location = New System.Drawing.Point(207, 29)
        Me.CctMode1.Name = "CctMode1"
        Me.CctMode1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode1.Size = New System.Drawing.Size(16, 21)
        Me.CctMode1.TabIndex = 63
        Me.CctMode1.UseVisualStyleBackColor = False
        Me.CctMode1.valrevexDisableBackColor = False
        Me.CctMode1.valrevexDisableText = True
        Me.CctMode1.valrevexDpName = "Cct Mode"
        Me.CctMode1.valrevexGrpIndex = 1
        '
        'CctDelay16
        '
        Me.CctDelay16.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay16.ForeColor = System.Drawing.Color.Black
        Me.CctDelay16.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay16.ItemHeight = 13
        Me.CctDelay16.Location = New System.Drawing.Point(308, 356)
        Me.CctDelay16.MaxDropDownItems = 15
        Me.CctDelay16.Name = "CctDelay16"
        Me.CctDelay16.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay16.TabIndex = 188
        Me.CctDelay16.Text = "-"
        Me.CctDelay16.valrevexDisableText = True
        Me.CctDelay16.valrevexDpAdditionalValue = "-"
        Me.CctDelay16.valrevexDpArrayIndex = 15
        Me.CctDelay16.valrevexDpMax = 0
        Me.CctDelay16.valrevexDpMin = 0
        Me.CctDelay16.valrevexDpName = "Cct Delay"
        Me.CctDelay16.valrevexGrpIndex = 1
        '
        'CctDelay15
        '
        Me.CctDelay15.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay15.ForeColor = System.Drawing.Color.Black
        Me.CctDelay15.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay15.ItemHeight = 13
        Me.CctDelay15.Location = New System.Drawing.Point(308, 335)
        Me.CctDelay15.MaxDropDownItems = 15
        Me.CctDelay15.Name = "CctDelay15"
        Me.CctDelay15.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay15.TabIndex = 180
        Me.CctDelay15.Text = "-"
        Me.CctDelay15.valrevexDisableText = True
        Me.CctDelay15.valrevexDpAdditionalValue = "-"
        Me.CctDelay15.valrevexDpArrayIndex = 14
        Me.CctDelay15.valrevexDpMax = 0
        Me.CctDelay15.valrevexDpMin = 0
        Me.CctDelay15.valrevexDpName = "Cct Delay"
        Me.CctDelay15.valrevexGrpIndex = 1
        '
        'CctDelay14
        '
        Me.CctDelay14.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay14.ForeColor = System.Drawing.Color.Black
        Me.CctDelay14.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay14.ItemHeight = 13
        Me.CctDelay14.Location = New System.Drawing.Point(308, 314)
        Me.CctDelay14.MaxDropDownItems = 15
        Me.CctDelay14.Name = "CctDelay14"
        Me.CctDelay14.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay14.TabIndex = 172
        Me.CctDelay14.Text = "-"
        Me.CctDelay14.valrevexDisableText = True
        Me.CctDelay14.valrevexDpAdditionalValue = "-"
        Me.CctDelay14.valrevexDpArrayIndex = 13
        Me.CctDelay14.valrevexDpMax = 0
        Me.CctDelay14.valrevexDpMin = 0
        Me.CctDelay14.valrevexDpName = "Cct Delay"
        Me.CctDelay14.valrevexGrpIndex = 1
        '
        'CctDelay13
        '
        Me.CctDelay13.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay13.ForeColor = System.Drawing.Color.Black
        Me.CctDelay13.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay13.ItemHeight = 13
        Me.CctDelay13.Location = New System.Drawing.Point(308, 293)
        Me.CctDelay13.MaxDropDownItems = 15
        Me.CctDelay13.Name = "CctDelay13"
        Me.CctDelay13.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay13.TabIndex = 164
        Me.CctDelay13.Text = "-"
        Me.CctDelay13.valrevexDisableText = True
        Me.CctDelay13.valrevexDpAdditionalValue = "-"
        Me.CctDelay13.valrevexDpArrayIndex = 12
        Me.CctDelay13.valrevexDpMax = 0
        Me.CctDelay13.valrevexDpMin = 0
        Me.CctDelay13.valrevexDpName = "Cct Delay"
        Me.CctDelay13.valrevexGrpIndex = 1
        '
        'CctDelay12
        '
        Me.CctDelay12.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay12.ForeColor = System.Drawing.Color.Black
        Me.CctDelay12.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay12.ItemHeight = 13
        Me.CctDelay12.Location = New System.Drawing.Point(308, 268)
        Me.CctDelay12.MaxDropDownItems = 15
        Me.CctDelay12.Name = "CctDelay12"
        Me.CctDelay12.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay12.TabIndex = 155
        Me.CctDelay12.Text = "-"
        Me.CctDelay12.valrevexDisableText = True
        Me.CctDelay12.valrevexDpAdditionalValue = "-"
        Me.CctDelay12.valrevexDpArrayIndex = 11
        Me.CctDelay12.valrevexDpMax = 0
        Me.CctDelay12.valrevexDpMin = 0
        Me.CctDelay12.valrevexDpName = "Cct Delay"
        Me.CctDelay12.valrevexGrpIndex = 1
        '
        'CctDelay11
        '
        Me.CctDelay11.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay11.ForeColor = System.Drawing.Color.Black
        Me.CctDelay11.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay11.ItemHeight = 13
        Me.CctDelay11.Location = New System.Drawing.Point(308, 247)
        Me.CctDelay11.MaxDropDownItems = 15
        Me.CctDelay11.Name = "CctDelay11"
        Me.CctDelay11.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay11.TabIndex = 147
        Me.CctDelay11.Text = "-"
        Me.CctDelay11.valrevexDisableText = True
        Me.CctDelay11.valrevexDpAdditionalValue = "-"
        Me.CctDelay11.valrevexDpArrayIndex = 10
        Me.CctDelay11.valrevexDpMax = 0
        Me.CctDelay11.valrevexDpMin = 0
        Me.CctDelay11.valrevexDpName = "Cct Delay"
        Me.CctDelay11.valrevexGrpIndex = 1
        '
        'CctDelay10
        '
        Me.CctDelay10.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay10.ForeColor = System.Drawing.Color.Black
        Me.CctDelay10.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay10.ItemHeight = 13
        Me.CctDelay10.Location = New System.Drawing.Point(308, 226)
        Me.CctDelay10.MaxDropDownItems = 15
        Me.CctDelay10.Name = "CctDelay10"
        Me.CctDelay10.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay10.TabIndex = 139
        Me.CctDelay10.Text = "-"
        Me.CctDelay10.valrevexDisableText = True
        Me.CctDelay10.valrevexDpAdditionalValue = "-"
        Me.CctDelay10.valrevexDpArrayIndex = 9
        Me.CctDelay10.valrevexDpMax = 0
        Me.CctDelay10.valrevexDpMin = 0
        Me.CctDelay10.valrevexDpName = "Cct Delay"
        Me.CctDelay10.valrevexGrpIndex = 1
        '
        'CctDelay9
        '
        Me.CctDelay9.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay9.ForeColor = System.Drawing.Color.Black
        Me.CctDelay9.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay9.ItemHeight = 13
        Me.CctDelay9.Location = New System.Drawing.Point(308, 205)
        Me.CctDelay9.MaxDropDownItems = 15
        Me.CctDelay9.Name = "CctDelay9"
        Me.CctDelay9.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay9.TabIndex = 131
        Me.CctDelay9.Text = "-"
        Me.CctDelay9.valrevexDisableText = True
        Me.CctDelay9.valrevexDpAdditionalValue = "-"
        Me.CctDelay9.valrevexDpArrayIndex = 8
        Me.CctDelay9.valrevexDpMax = 0
        Me.CctDelay9.valrevexDpMin = 0
        Me.CctDelay9.valrevexDpName = "Cct Delay"
        Me.CctDelay9.valrevexGrpIndex = 1
        '
        'CctDelay8
        '
        Me.CctDelay8.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay8.ForeColor = System.Drawing.Color.Black
        Me.CctDelay8.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay8.ItemHeight = 13
        Me.CctDelay8.Location = New System.Drawing.Point(308, 180)
        Me.CctDelay8.MaxDropDownItems = 15
        Me.CctDelay8.Name = "CctDelay8"
        Me.CctDelay8.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay8.TabIndex = 122
        Me.CctDelay8.Text = "-"
        Me.CctDelay8.valrevexDisableText = True
        Me.CctDelay8.valrevexDpAdditionalValue = "-"
        Me.CctDelay8.valrevexDpArrayIndex = 7
        Me.CctDelay8.valrevexDpMax = 0
        Me.CctDelay8.valrevexDpMin = 0
        Me.CctDelay8.valrevexDpName = "Cct Delay"
        Me.CctDelay8.valrevexGrpIndex = 1
        '
        'CctDelay7
        '
        Me.CctDelay7.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay7.ForeColor = System.Drawing.Color.Black
        Me.CctDelay7.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay7.ItemHeight = 13
        Me.CctDelay7.Location = New System.Drawing.Point(308, 159)
        Me.CctDelay7.MaxDropDownItems = 15
        Me.CctDelay7.Name = "CctDelay7"
        Me.CctDelay7.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay7.TabIndex = 114
        Me.CctDelay7.Text = "-"
        Me.CctDelay7.valrevexDisableText = True
        Me.CctDelay7.valrevexDpAdditionalValue = "-"
        Me.CctDelay7.valrevexDpArrayIndex = 6
        Me.CctDelay7.valrevexDpMax = 0
        Me.CctDelay7.valrevexDpMin = 0
        Me.CctDelay7.valrevexDpName = "Cct Delay"
        Me.CctDelay7.valrevexGrpIndex = 1
        '
        'CctDelay6
        '
        Me.CctDelay6.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay6.ForeColor = System.Drawing.Color.Black
        Me.CctDelay6.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay6.ItemHeight = 13
        Me.CctDelay6.Location = New System.Drawing.Point(308, 138)
        Me.CctDelay6.MaxDropDownItems = 15
        Me.CctDelay6.Name = "CctDelay6"
        Me.CctDelay6.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay6.TabIndex = 106
        Me.CctDelay6.Text = "-"
        Me.CctDelay6.valrevexDisableText = True
        Me.CctDelay6.valrevexDpAdditionalValue = "-"
        Me.CctDelay6.valrevexDpArrayIndex = 5
        Me.CctDelay6.valrevexDpMax = 0
        Me.CctDelay6.valrevexDpMin = 0
        Me.CctDelay6.valrevexDpName = "Cct Delay"
        Me.CctDelay6.valrevexGrpIndex = 1
        '
        'CctDelay5
        '
        Me.CctDelay5.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay5.ForeColor = System.Drawing.Color.Black
        Me.CctDelay5.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay5.ItemHeight = 13
        Me.CctDelay5.Location = New System.Drawing.Point(308, 117)
        Me.CctDelay5.MaxDropDownItems = 15
        Me.CctDelay5.Name = "CctDelay5"
        Me.CctDelay5.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay5.TabIndex = 98
        Me.CctDelay5.Text = "-"
        Me.CctDelay5.valrevexDisableText = True
        Me.CctDelay5.valrevexDpAdditionalValue = "-"
        Me.CctDelay5.valrevexDpArrayIndex = 4
        Me.CctDelay5.valrevexDpMax = 0
        Me.CctDelay5.valrevexDpMin = 0
        Me.CctDelay5.valrevexDpName = "Cct Delay"
        Me.CctDelay5.valrevexGrpIndex = 1
        '
        'CctDelay4
        '
        Me.CctDelay4.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay4.ForeColor = System.Drawing.Color.Black
        Me.CctDelay4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay4.ItemHeight = 13
        Me.CctDelay4.Location = New System.Drawing.Point(308, 92)
        Me.CctDelay4.MaxDropDownItems = 15
        Me.CctDelay4.Name = "CctDelay4"
        Me.CctDelay4.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay4.TabIndex = 89
        Me.CctDelay4.Text = "-"
        Me.CctDelay4.valrevexDisableText = True
        Me.CctDelay4.valrevexDpAdditionalValue = "-"
        Me.CctDelay4.valrevexDpArrayIndex = 3
        Me.CctDelay4.valrevexDpMax = 0
        Me.CctDelay4.valrevexDpMin = 0
        Me.CctDelay4.valrevexDpName = "Cct Delay"
        Me.CctDelay4.valrevexGrpIndex = 1
        '
        'CctDelay3
        '
        Me.CctDelay3.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay3.ForeColor = System.Drawing.Color.Black
        Me.CctDelay3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay3.ItemHeight = 13
        Me.CctDelay3.Location = New System.Drawing.Point(308, 71)
        Me.CctDelay3.MaxDropDownItems = 15
        Me.CctDelay3.Name = "CctDelay3"
        Me.CctDelay3.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay3.TabIndex = 81
        Me.CctDelay3.Text = "-"
        Me.CctDelay3.valrevexDisableText = True
        Me.CctDelay3.valrevexDpAdditionalValue = "-"
        Me.CctDelay3.valrevexDpArrayIndex = 2
        Me.CctDelay3.valrevexDpMax = 0
        Me.CctDelay3.valrevexDpMin = 0
        Me.CctDelay3.valrevexDpName = "Cct Delay"
        Me.CctDelay3.valrevexGrpIndex = 1
        '
        'CctDelay2
        '
        Me.CctDelay2.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay2.ForeColor = System.Drawing.Color.Black
        Me.CctDelay2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay2.ItemHeight = 13
        Me.CctDelay2.Location = New System.Drawing.Point(308, 50)
        Me.CctDelay2.MaxDropDownItems = 15
        Me.CctDelay2.Name = "CctDelay2"
        Me.CctDelay2.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay2.TabIndex = 73
        Me.CctDelay2.Text = "-"
        Me.CctDelay2.valrevexDisableText = True
        Me.CctDelay2.valrevexDpAdditionalValue = "-"
        Me.CctDelay2.valrevexDpArrayIndex = 1
        Me.CctDelay2.valrevexDpMax = 0
        Me.CctDelay2.valrevexDpMin = 0
        Me.CctDelay2.valrevexDpName = "Cct Delay"
        Me.CctDelay2.valrevexGrpIndex = 1
        '
        'CctDelay1
        '
        Me.CctDelay1.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelay1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelay1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelay1.ForeColor = System.Drawing.Color.Black
        Me.CctDelay1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctDelay1.ItemHeight = 13
        Me.CctDelay1.Location = New System.Drawing.Point(308, 29)
        Me.CctDelay1.MaxDropDownItems = 15
        Me.CctDelay1.Name = "CctDelay1"
        Me.CctDelay1.Size = New System.Drawing.Size(65, 21)
        Me.CctDelay1.TabIndex = 65
        Me.CctDelay1.Text = "-"
        Me.CctDelay1.valrevexDisableText = True
        Me.CctDelay1.valrevexDpAdditionalValue = "-"
        Me.CctDelay1.valrevexDpMax = 0
        Me.CctDelay1.valrevexDpMin = 0
        Me.CctDelay1.valrevexDpName = "Cct Delay"
        Me.CctDelay1.valrevexGrpIndex = 1
        '
        'InputStatus3
        '
        Me.InputStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus3.ForeColor = System.Drawing.Color.Black
        Me.InputStatus3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus3.Location = New System.Drawing.Point(244, 71)
        Me.InputStatus3.Name = "InputStatus3"
        Me.InputStatus3.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus3.TabIndex = 80
        Me.InputStatus3.Text = "-"
        Me.InputStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus3.valrevexDisableBackColor = False
        Me.InputStatus3.valrevexDisableText = True
        Me.InputStatus3.valrevexDpArrayIndex = 2
        Me.InputStatus3.valrevexDpName = "Input Status"
        Me.InputStatus3.valrevexGrpIndex = 1
        '
        'InputStatus4
        '
        Me.InputStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus4.ForeColor = System.Drawing.Color.Black
        Me.InputStatus4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus4.Location = New System.Drawing.Point(244, 92)
        Me.InputStatus4.Name = "InputStatus4"
        Me.InputStatus4.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus4.TabIndex = 88
        Me.InputStatus4.Text = "-"
        Me.InputStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus4.valrevexDisableBackColor = False
        Me.InputStatus4.valrevexDisableText = True
        Me.InputStatus4.valrevexDpArrayIndex = 3
        Me.InputStatus4.valrevexDpName = "Input Status"
        Me.InputStatus4.valrevexGrpIndex = 1
        '
        'InputStatus5
        '
        Me.InputStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus5.ForeColor = System.Drawing.Color.Black
        Me.InputStatus5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus5.Location = New System.Drawing.Point(244, 117)
        Me.InputStatus5.Name = "InputStatus5"
        Me.InputStatus5.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus5.TabIndex = 97
        Me.InputStatus5.Text = "-"
        Me.InputStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus5.valrevexDisableBackColor = False
        Me.InputStatus5.valrevexDisableText = True
        Me.InputStatus5.valrevexDpArrayIndex = 4
        Me.InputStatus5.valrevexDpName = "Input Status"
        Me.InputStatus5.valrevexGrpIndex = 1
        '
        'InputStatus6
        '
        Me.InputStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus6.ForeColor = System.Drawing.Color.Black
        Me.InputStatus6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus6.Location = New System.Drawing.Point(244, 138)
        Me.InputStatus6.Name = "InputStatus6"
        Me.InputStatus6.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus6.TabIndex = 105
        Me.InputStatus6.Text = "-"
        Me.InputStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus6.valrevexDisableBackColor = False
        Me.InputStatus6.valrevexDisableText = True
        Me.InputStatus6.valrevexDpArrayIndex = 5
        Me.InputStatus6.valrevexDpName = "Input Status"
        Me.InputStatus6.valrevexGrpIndex = 1
        '
        'InputStatus7
        '
        Me.InputStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus7.ForeColor = System.Drawing.Color.Black
        Me.InputStatus7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus7.Location = New System.Drawing.Point(244, 159)
        Me.InputStatus7.Name = "InputStatus7"
        Me.InputStatus7.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus7.TabIndex = 113
        Me.InputStatus7.Text = "-"
        Me.InputStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus7.valrevexDisableBackColor = False
        Me.InputStatus7.valrevexDisableText = True
        Me.InputStatus7.valrevexDpArrayIndex = 6
        Me.InputStatus7.valrevexDpName = "Input Status"
        Me.InputStatus7.valrevexGrpIndex = 1
        '
        'InputStatus8
        '
        Me.InputStatus8.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus8.ForeColor = System.Drawing.Color.Black
        Me.InputStatus8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus8.Location = New System.Drawing.Point(244, 180)
        Me.InputStatus8.Name = "InputStatus8"
        Me.InputStatus8.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus8.TabIndex = 121
        Me.InputStatus8.Text = "-"
        Me.InputStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus8.valrevexDisableBackColor = False
        Me.InputStatus8.valrevexDisableText = True
        Me.InputStatus8.valrevexDpArrayIndex = 7
        Me.InputStatus8.valrevexDpName = "Input Status"
        Me.InputStatus8.valrevexGrpIndex = 1
        '
        'InputStatus9
        '
        Me.InputStatus9.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus9.ForeColor = System.Drawing.Color.Black
        Me.InputStatus9.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus9.Location = New System.Drawing.Point(244, 205)
        Me.InputStatus9.Name = "InputStatus9"
        Me.InputStatus9.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus9.TabIndex = 130
        Me.InputStatus9.Text = "-"
        Me.InputStatus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus9.valrevexDisableBackColor = False
        Me.InputStatus9.valrevexDisableText = True
        Me.InputStatus9.valrevexDpArrayIndex = 8
        Me.InputStatus9.valrevexDpName = "Input Status"
        Me.InputStatus9.valrevexGrpIndex = 1
        '
        'InputStatus10
        '
        Me.InputStatus10.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus10.ForeColor = System.Drawing.Color.Black
        Me.InputStatus10.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus10.Location = New System.Drawing.Point(244, 226)
        Me.InputStatus10.Name = "InputStatus10"
        Me.InputStatus10.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus10.TabIndex = 138
        Me.InputStatus10.Text = "-"
        Me.InputStatus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus10.valrevexDisableBackColor = False
        Me.InputStatus10.valrevexDisableText = True
        Me.InputStatus10.valrevexDpArrayIndex = 9
        Me.InputStatus10.valrevexDpName = "Input Status"
        Me.InputStatus10.valrevexGrpIndex = 1
        '
        'InputStatus11
        '
        Me.InputStatus11.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus11.ForeColor = System.Drawing.Color.Black
        Me.InputStatus11.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus11.Location = New System.Drawing.Point(244, 247)
        Me.InputStatus11.Name = "InputStatus11"
        Me.InputStatus11.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus11.TabIndex = 146
        Me.InputStatus11.Text = "-"
        Me.InputStatus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus11.valrevexDisableBackColor = False
        Me.InputStatus11.valrevexDisableText = True
        Me.InputStatus11.valrevexDpArrayIndex = 10
        Me.InputStatus11.valrevexDpName = "Input Status"
        Me.InputStatus11.valrevexGrpIndex = 1
        '
        'InputStatus12
        '
        Me.InputStatus12.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus12.ForeColor = System.Drawing.Color.Black
        Me.InputStatus12.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus12.Location = New System.Drawing.Point(244, 268)
        Me.InputStatus12.Name = "InputStatus12"
        Me.InputStatus12.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus12.TabIndex = 154
        Me.InputStatus12.Text = "-"
        Me.InputStatus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus12.valrevexDisableBackColor = False
        Me.InputStatus12.valrevexDisableText = True
        Me.InputStatus12.valrevexDpArrayIndex = 11
        Me.InputStatus12.valrevexDpName = "Input Status"
        Me.InputStatus12.valrevexGrpIndex = 1
        '
        'InputStatus13
        '
        Me.InputStatus13.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus13.ForeColor = System.Drawing.Color.Black
        Me.InputStatus13.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus13.Location = New System.Drawing.Point(244, 293)
        Me.InputStatus13.Name = "InputStatus13"
        Me.InputStatus13.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus13.TabIndex = 163
        Me.InputStatus13.Text = "-"
        Me.InputStatus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus13.valrevexDisableBackColor = False
        Me.InputStatus13.valrevexDisableText = True
        Me.InputStatus13.valrevexDpArrayIndex = 12
        Me.InputStatus13.valrevexDpName = "Input Status"
        Me.InputStatus13.valrevexGrpIndex = 1
        '
        'InputStatus14
        '
        Me.InputStatus14.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus14.ForeColor = System.Drawing.Color.Black
        Me.InputStatus14.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus14.Location = New System.Drawing.Point(244, 314)
        Me.InputStatus14.Name = "InputStatus14"
        Me.InputStatus14.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus14.TabIndex = 171
        Me.InputStatus14.Text = "-"
        Me.InputStatus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus14.valrevexDisableBackColor = False
        Me.InputStatus14.valrevexDisableText = True
        Me.InputStatus14.valrevexDpArrayIndex = 13
        Me.InputStatus14.valrevexDpName = "Input Status"
        Me.InputStatus14.valrevexGrpIndex = 1
        '
        'InputStatus15
        '
        Me.InputStatus15.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus15.ForeColor = System.Drawing.Color.Black
        Me.InputStatus15.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus15.Location = New System.Drawing.Point(244, 335)
        Me.InputStatus15.Name = "InputStatus15"
        Me.InputStatus15.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus15.TabIndex = 179
        Me.InputStatus15.Text = "-"
        Me.InputStatus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus15.valrevexDisableBackColor = False
        Me.InputStatus15.valrevexDisableText = True
        Me.InputStatus15.valrevexDpArrayIndex = 14
        Me.InputStatus15.valrevexDpName = "Input Status"
        Me.InputStatus15.valrevexGrpIndex = 1
        '
        'InputStatus16
        '
        Me.InputStatus16.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus16.ForeColor = System.Drawing.Color.Black
        Me.InputStatus16.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus16.Location = New System.Drawing.Point(244, 356)
        Me.InputStatus16.Name = "InputStatus16"
        Me.InputStatus16.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus16.TabIndex = 187
        Me.InputStatus16.Text = "-"
        Me.InputStatus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus16.valrevexDisableBackColor = False
        Me.InputStatus16.valrevexDisableText = True
        Me.InputStatus16.valrevexDpArrayIndex = 15
        Me.InputStatus16.valrevexDpName = "Input Status"
        Me.InputStatus16.valrevexGrpIndex = 1
        '
        'InputStatus2
        '
        Me.InputStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus2.ForeColor = System.Drawing.Color.Black
        Me.InputStatus2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus2.Location = New System.Drawing.Point(244, 50)
        Me.InputStatus2.Name = "InputStatus2"
        Me.InputStatus2.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus2.TabIndex = 72
        Me.InputStatus2.Text = "-"
        Me.InputStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus2.valrevexDisableBackColor = False
        Me.InputStatus2.valrevexDisableText = True
        Me.InputStatus2.valrevexDpArrayIndex = 1
        Me.InputStatus2.valrevexDpName = "Input Status"
        Me.InputStatus2.valrevexGrpIndex = 1
        '
        'InputStatus1
        '
        Me.InputStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.InputStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputStatus1.ForeColor = System.Drawing.Color.Black
        Me.InputStatus1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InputStatus1.Location = New System.Drawing.Point(244, 29)
        Me.InputStatus1.Name = "InputStatus1"
        Me.InputStatus1.Size = New System.Drawing.Size(54, 21)
        Me.InputStatus1.TabIndex = 64
        Me.InputStatus1.Text = "-"
        Me.InputStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputStatus1.valrevexDisableBackColor = False
        Me.InputStatus1.valrevexDisableText = True
        Me.InputStatus1.valrevexDpName = "Input Status"
        Me.InputStatus1.valrevexGrpIndex = 1
        '
        'lblXmtStatus
        '
        Me.lblXmtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtStatus.Location = New System.Drawing.Point(376, 9)
        Me.lblXmtStatus.Name = "lblXmtStatus"
        Me.lblXmtStatus.Size = New System.Drawing.Size(64, 16)
        Me.lblXmtStatus.TabIndex = 57
        Me.lblXmtStatus.Text = "XMT State"
        Me.lblXmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXmtStatus.valrevexDpName = "Xmt Status"
        Me.lblXmtStatus.valrevexGrpIndex = 1

    End Sub

End Class
