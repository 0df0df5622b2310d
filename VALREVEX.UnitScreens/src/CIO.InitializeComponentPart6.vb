Partial Class CIO
    Inherits UnitBaseControl

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        'CctFailMode1
        Me.CctFailMode1.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.CctFailMode1.ItemHeight = 13
        Me.CctFailMode1.Location = New System.Drawing.Point(336, 29)
        Me.CctFailMode1.MaxDropDownItems = 15
        Me.CctFailMode1.Name = "CctFailMode1"
        Me.CctFailMode1.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode1.TabIndex = 205
        Me.CctFailMode1.Text = "-"
        Me.CctFailMode1.valrevexDisableText = True
        Me.CctFailMode1.valrevexDpAdditionalValue = "-"
        Me.CctFailMode1.valrevexDpMax = 0
        Me.CctFailMode1.valrevexDpMin = 0
        Me.CctFailMode1.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode1.valrevexGrpIndex = 1
        '
        'CctModeOut2
        '
        Me.CctModeOut2.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut2.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut2.Location = New System.Drawing.Point(216, 50)
        Me.CctModeOut2.Name = "CctModeOut2"
        Me.CctModeOut2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut2.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut2.TabIndex = 210
        Me.CctModeOut2.UseVisualStyleBackColor = False
        Me.CctModeOut2.valrevexDisableBackColor = False
        Me.CctModeOut2.valrevexDisableText = True
        Me.CctModeOut2.valrevexDpArrayIndex = 1
        Me.CctModeOut2.valrevexDpName = "Cct Mode"
        Me.CctModeOut2.valrevexGrpIndex = 1
        '
        'CctModeOut3
        '
        Me.CctModeOut3.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut3.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut3.Location = New System.Drawing.Point(216, 71)
        Me.CctModeOut3.Name = "CctModeOut3"
        Me.CctModeOut3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut3.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut3.TabIndex = 217
        Me.CctModeOut3.UseVisualStyleBackColor = False
        Me.CctModeOut3.valrevexDisableBackColor = False
        Me.CctModeOut3.valrevexDisableText = True
        Me.CctModeOut3.valrevexDpArrayIndex = 2
        Me.CctModeOut3.valrevexDpName = "Cct Mode"
        Me.CctModeOut3.valrevexGrpIndex = 1
        '
        'CctModeOut4
        '
        Me.CctModeOut4.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut4.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut4.Location = New System.Drawing.Point(216, 92)
        Me.CctModeOut4.Name = "CctModeOut4"
        Me.CctModeOut4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut4.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut4.TabIndex = 224
        Me.CctModeOut4.UseVisualStyleBackColor = False
        Me.CctModeOut4.valrevexDisableBackColor = False
        Me.CctModeOut4.valrevexDisableText = True
        Me.CctModeOut4.valrevexDpArrayIndex = 3
        Me.CctModeOut4.valrevexDpName = "Cct Mode"
        Me.CctModeOut4.valrevexGrpIndex = 1
        '
        'CctModeOut5
        '
        Me.CctModeOut5.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut5.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut5.Location = New System.Drawing.Point(216, 117)
        Me.CctModeOut5.Name = "CctModeOut5"
        Me.CctModeOut5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut5.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut5.TabIndex = 233
        Me.CctModeOut5.UseVisualStyleBackColor = False
        Me.CctModeOut5.valrevexDisableBackColor = False
        Me.CctModeOut5.valrevexDisableText = True
        Me.CctModeOut5.valrevexDpArrayIndex = 4
        Me.CctModeOut5.valrevexDpName = "Cct Mode"
        Me.CctModeOut5.valrevexGrpIndex = 1
        '
        'CctModeOut6
        '
        Me.CctModeOut6.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut6.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut6.Location = New System.Drawing.Point(216, 138)
        Me.CctModeOut6.Name = "CctModeOut6"
        Me.CctModeOut6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut6.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut6.TabIndex = 240
        Me.CctModeOut6.UseVisualStyleBackColor = False
        Me.CctModeOut6.valrevexDisableBackColor = False
        Me.CctModeOut6.valrevexDisableText = True
        Me.CctModeOut6.valrevexDpArrayIndex = 5
        Me.CctModeOut6.valrevexDpName = "Cct Mode"
        Me.CctModeOut6.valrevexGrpIndex = 1
        '
        'CctModeOut7
        '
        Me.CctModeOut7.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut7.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut7.Location = New System.Drawing.Point(216, 159)
        Me.CctModeOut7.Name = "CctModeOut7"
        Me.CctModeOut7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut7.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut7.TabIndex = 247
        Me.CctModeOut7.UseVisualStyleBackColor = False
        Me.CctModeOut7.valrevexDisableBackColor = False
        Me.CctModeOut7.valrevexDisableText = True
        Me.CctModeOut7.valrevexDpArrayIndex = 6
        Me.CctModeOut7.valrevexDpName = "Cct Mode"
        Me.CctModeOut7.valrevexGrpIndex = 1
        '
        'CctModeOut8
        '
        Me.CctModeOut8.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut8.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut8.Location = New System.Drawing.Point(216, 180)
        Me.CctModeOut8.Name = "CctModeOut8"
        Me.CctModeOut8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut8.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut8.TabIndex = 254
        Me.CctModeOut8.UseVisualStyleBackColor = False
        Me.CctModeOut8.valrevexDisableBackColor = False
        Me.CctModeOut8.valrevexDisableText = True
        Me.CctModeOut8.valrevexDpArrayIndex = 7
        Me.CctModeOut8.valrevexDpName = "Cct Mode"
        Me.CctModeOut8.valrevexGrpIndex = 1
        '
        'CctModeOut9
        '
        Me.CctModeOut9.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut9.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut9.Location = New System.Drawing.Point(216, 205)
        Me.CctModeOut9.Name = "CctModeOut9"
        Me.CctModeOut9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut9.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut9.TabIndex = 263
        Me.CctModeOut9.UseVisualStyleBackColor = False
        Me.CctModeOut9.valrevexDisableBackColor = False
        Me.CctModeOut9.valrevexDisableText = True
        Me.CctModeOut9.valrevexDpArrayIndex = 8
        Me.CctModeOut9.valrevexDpName = "Cct Mode"
        Me.CctModeOut9.valrevexGrpIndex = 1
        '
        'CctModeOut10
        '
        Me.CctModeOut10.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut10.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut10.Location = New System.Drawing.Point(216, 226)
        Me.CctModeOut10.Name = "CctModeOut10"
        Me.CctModeOut10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut10.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut10.TabIndex = 270
        Me.CctModeOut10.UseVisualStyleBackColor = False
        Me.CctModeOut10.valrevexDisableBackColor = False
        Me.CctModeOut10.valrevexDisableText = True
        Me.CctModeOut10.valrevexDpArrayIndex = 9
        Me.CctModeOut10.valrevexDpName = "Cct Mode"
        Me.CctModeOut10.valrevexGrpIndex = 1
        '
        'CctModeOut11
        '
        Me.CctModeOut11.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut11.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut11.Location = New System.Drawing.Point(216, 247)
        Me.CctModeOut11.Name = "CctModeOut11"
        Me.CctModeOut11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut11.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut11.TabIndex = 277
        Me.CctModeOut11.UseVisualStyleBackColor = False
        Me.CctModeOut11.valrevexDisableBackColor = False
        Me.CctModeOut11.valrevexDisableText = True
        Me.CctModeOut11.valrevexDpArrayIndex = 10
        Me.CctModeOut11.valrevexDpName = "Cct Mode"
        Me.CctModeOut11.valrevexGrpIndex = 1
        '
        'CctModeOut12
        '
        Me.CctModeOut12.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut12.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut12.Location = New System.Drawing.Point(216, 268)
        Me.CctModeOut12.Name = "CctModeOut12"
        Me.CctModeOut12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut12.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut12.TabIndex = 284
        Me.CctModeOut12.UseVisualStyleBackColor = False
        Me.CctModeOut12.valrevexDisableBackColor = False
        Me.CctModeOut12.valrevexDisableText = True
        Me.CctModeOut12.valrevexDpArrayIndex = 11
        Me.CctModeOut12.valrevexDpName = "Cct Mode"
        Me.CctModeOut12.valrevexGrpIndex = 1
        '
        'CctModeOut13
        '
        Me.CctModeOut13.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut13.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut13.Location = New System.Drawing.Point(216, 293)
        Me.CctModeOut13.Name = "CctModeOut13"
        Me.CctModeOut13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut13.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut13.TabIndex = 293
        Me.CctModeOut13.UseVisualStyleBackColor = False
        Me.CctModeOut13.valrevexDisableBackColor = False
        Me.CctModeOut13.valrevexDisableText = True
        Me.CctModeOut13.valrevexDpArrayIndex = 12
        Me.CctModeOut13.valrevexDpName = "Cct Mode"
        Me.CctModeOut13.valrevexGrpIndex = 1
        '
        'CctModeOut14
        '
        Me.CctModeOut14.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut14.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut14.Location = New System.Drawing.Point(216, 314)
        Me.CctModeOut14.Name = "CctModeOut14"
        Me.CctModeOut14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut14.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut14.TabIndex = 300
        Me.CctModeOut14.UseVisualStyleBackColor = False
        Me.CctModeOut14.valrevexDisableBackColor = False
        Me.CctModeOut14.valrevexDisableText = True
        Me.CctModeOut14.valrevexDpArrayIndex = 13
        Me.CctModeOut14.valrevexDpName = "Cct Mode"
        Me.CctModeOut14.valrevexGrpIndex = 1
        '
        'CctModeOut15
        '
        Me.CctModeOut15.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut15.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut15.Location = New System.Drawing.Point(216, 335)
        Me.CctModeOut15.Name = "CctModeOut15"
        Me.CctModeOut15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut15.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut15.TabIndex = 307
        Me.CctModeOut15.UseVisualStyleBackColor = False
        Me.CctModeOut15.valrevexDisableBackColor = False
        Me.CctModeOut15.valrevexDisableText = True
        Me.CctModeOut15.valrevexDpArrayIndex = 14
        Me.CctModeOut15.valrevexDpName = "Cct Mode"
        Me.CctModeOut15.valrevexGrpIndex = 1
        '
        'CctModeOut16
        '
        Me.CctModeOut16.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut16.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut16.Location = New System.Drawing.Point(216, 356)
        Me.CctModeOut16.Name = "CctModeOut16"
        Me.CctModeOut16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut16.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut16.TabIndex = 314
        Me.CctModeOut16.UseVisualStyleBackColor = False
        Me.CctModeOut16.valrevexDisableBackColor = False
        Me.CctModeOut16.valrevexDisableText = True
        Me.CctModeOut16.valrevexDpArrayIndex = 15
        Me.CctModeOut16.valrevexDpName = "Cct Mode"
        Me.CctModeOut16.valrevexGrpIndex = 1
        '
        'CctModeOut1
        '
        Me.CctModeOut1.BackColor = System.Drawing.SystemColors.Control
        Me.CctModeOut1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctModeOut1.ForeColor = System.Drawing.Color.Black
        Me.CctModeOut1.Location = New System.Drawing.Point(216, 29)
        Me.CctModeOut1.Name = "CctModeOut1"
        Me.CctModeOut1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctModeOut1.Size = New System.Drawing.Size(16, 21)
        Me.CctModeOut1.TabIndex = 203
        Me.CctModeOut1.UseVisualStyleBackColor = False
        Me.CctModeOut1.valrevexDisableBackColor = False
        Me.CctModeOut1.valrevexDisableText = True
        Me.CctModeOut1.valrevexDpName = "Cct Mode"
        Me.CctModeOut1.valrevexGrpIndex = 1
        '
        'CctDelayOut16
        '
        Me.CctDelayOut16.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut16.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut16.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut16.ItemHeight = 13
        Me.CctDelayOut16.Location = New System.Drawing.Point(128, 356)
        Me.CctDelayOut16.MaxDropDownItems = 15
        Me.CctDelayOut16.Name = "CctDelayOut16"
        Me.CctDelayOut16.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut16.TabIndex = 313
        Me.CctDelayOut16.Text = "-"
        Me.CctDelayOut16.valrevexDisableText = True
        Me.CctDelayOut16.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut16.valrevexDpArrayIndex = 15
        Me.CctDelayOut16.valrevexDpMax = 0
        Me.CctDelayOut16.valrevexDpMin = 0
        Me.CctDelayOut16.valrevexDpName = "Cct Delay"
        Me.CctDelayOut16.valrevexGrpIndex = 1
        '
        'CctDelayOut15
        '
        Me.CctDelayOut15.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut15.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut15.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut15.ItemHeight = 13
        Me.CctDelayOut15.Location = New System.Drawing.Point(128, 335)
        Me.CctDelayOut15.MaxDropDownItems = 15
        Me.CctDelayOut15.Name = "CctDelayOut15"
        Me.CctDelayOut15.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut15.TabIndex = 306
        Me.CctDelayOut15.Text = "-"
        Me.CctDelayOut15.valrevexDisableText = True
        Me.CctDelayOut15.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut15.valrevexDpArrayIndex = 14
        Me.CctDelayOut15.valrevexDpMax = 0
        Me.CctDelayOut15.valrevexDpMin = 0
        Me.CctDelayOut15.valrevexDpName = "Cct Delay"
        Me.CctDelayOut15.valrevexGrpIndex = 1
        '
        'CctDelayOut14
        '
        Me.CctDelayOut14.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut14.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut14.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut14.ItemHeight = 13
        Me.CctDelayOut14.Location = New System.Drawing.Point(128, 314)
        Me.CctDelayOut14.MaxDropDownItems = 15
        Me.CctDelayOut14.Name = "CctDelayOut14"
        Me.CctDelayOut14.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut14.TabIndex = 299
        Me.CctDelayOut14.Text = "-"
        Me.CctDelayOut14.valrevexDisableText = True
        Me.CctDelayOut14.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut14.valrevexDpArrayIndex = 13
        Me.CctDelayOut14.valrevexDpMax = 0
        Me.CctDelayOut14.valrevexDpMin = 0
        Me.CctDelayOut14.valrevexDpName = "Cct Delay"
        Me.CctDelayOut14.valrevexGrpIndex = 1
        '
        'CctDelayOut13
        '
        Me.CctDelayOut13.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut13.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut13.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut13.ItemHeight = 13
        Me.CctDelayOut13.Location = New System.Drawing.Point(128, 293)
        Me.CctDelayOut13.MaxDropDownItems = 15
        Me.CctDelayOut13.Name = "CctDelayOut13"
        Me.CctDelayOut13.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut13.TabIndex = 292
        Me.CctDelayOut13.Text = "-"
        Me.CctDelayOut13.valrevexDisableText = True
        Me.CctDelayOut13.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut13.valrevexDpArrayIndex = 12
        Me.CctDelayOut13.valrevexDpMax = 0
        Me.CctDelayOut13.valrevexDpMin = 0
        Me.CctDelayOut13.valrevexDpName = "Cct Delay"
        Me.CctDelayOut13.valrevexGrpIndex = 1
        '
        'CctDelayOut12
        '
        Me.CctDelayOut12.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut12.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut12.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut12.ItemHeight = 13
        Me.CctDelayOut12.Location = New System.Drawing.Point(128, 268)
        Me.CctDelayOut12.MaxDropDownItems = 15
        Me.CctDelayOut12.Name = "CctDelayOut12"
        Me.CctDelayOut12.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut12.TabIndex = 283
        Me.CctDelayOut12.Text = "-"
        Me.CctDelayOut12.valrevexDisableText = True
        Me.CctDelayOut12.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut12.valrevexDpArrayIndex = 11
        Me.CctDelayOut12.valrevexDpMax = 0
        Me.CctDelayOut12.valrevexDpMin = 0
        Me.CctDelayOut12.valrevexDpName = "Cct Delay"
        Me.CctDelayOut12.valrevexGrpIndex = 1
        '
        'CctDelayOut11
        '
        Me.CctDelayOut11.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut11.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut11.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut11.ItemHeight = 13
        Me.CctDelayOut11.Location = New System.Drawing.Point(128, 247)
        Me.CctDelayOut11.MaxDropDownItems = 15
        Me.CctDelayOut11.Name = "CctDelayOut11"
        Me.CctDelayOut11.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut11.TabIndex = 276
        Me.CctDelayOut11.Text = "-"
        Me.CctDelayOut11.valrevexDisableText = True
        Me.CctDelayOut11.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut11.valrevexDpArrayIndex = 10
        Me.CctDelayOut11.valrevexDpMax = 0
        Me.CctDelayOut11.valrevexDpMin = 0
        Me.CctDelayOut11.valrevexDpName = "Cct Delay"
        Me.CctDelayOut11.valrevexGrpIndex = 1
        '
        'CctDelayOut10
        '
        Me.CctDelayOut10.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut10.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut10.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut10.ItemHeight = 13
        Me.CctDelayOut10.Location = New System.Drawing.Point(128, 226)
        Me.CctDelayOut10.MaxDropDownItems = 15
        Me.CctDelayOut10.Name = "CctDelayOut10"
        Me.CctDelayOut10.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut10.TabIndex = 269
        Me.CctDelayOut10.Text = "-"
        Me.CctDelayOut10.valrevexDisableText = True
        Me.CctDelayOut10.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut10.valrevexDpArrayIndex = 9
        Me.CctDelayOut10.valrevexDpMax = 0
        Me.CctDelayOut10.valrevexDpMin = 0
        Me.CctDelayOut10.valrevexDpName = "Cct Delay"
        Me.CctDelayOut10.valrevexGrpIndex = 1
        '
        'CctDelayOut9
        '
        Me.CctDelayOut9.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut9.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut9.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut9.ItemHeight = 13
        Me.CctDelayOut9.Location = New System.Drawing.Point(128, 205)
        Me.CctDelayOut9.MaxDropDownItems = 15
        Me.CctDelayOut9.Name = "CctDelayOut9"
        Me.CctDelayOut9.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut9.TabIndex = 262
        Me.CctDelayOut9.Text = "-"
        Me.CctDelayOut9.valrevexDisableText = True
        Me.CctDelayOut9.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut9.valrevexDpArrayIndex = 8
        Me.CctDelayOut9.valrevexDpMax = 0
        Me.CctDelayOut9.valrevexDpMin = 0
        Me.CctDelayOut9.valrevexDpName = "Cct Delay"
        Me.CctDelayOut9.valrevexGrpIndex = 1
        '
        'CctDelayOut8
        '
        Me.CctDelayOut8.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut8.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut8.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut8.ItemHeight = 13
        Me.CctDelayOut8.Location = New System.Drawing.Point(128, 180)
        Me.CctDelayOut8.MaxDropDownItems = 15
        Me.CctDelayOut8.Name = "CctDelayOut8"
        Me.CctDelayOut8.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut8.TabIndex = 253
        Me.CctDelayOut8.Text = "-"
        Me.CctDelayOut8.valrevexDisableText = True
        Me.CctDelayOut8.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut8.valrevexDpArrayIndex = 7
        Me.CctDelayOut8.valrevexDpMax = 0
        Me.CctDelayOut8.valrevexDpMin = 0
        Me.CctDelayOut8.valrevexDpName = "Cct Delay"
        Me.CctDelayOut8.valrevexGrpIndex = 1
        '
        'CctDelayOut7
        '
        Me.CctDelayOut7.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut7.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut7.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut7.ItemHeight = 13
        Me.CctDelayOut7.Location = New System.Drawing.Point(128, 159)
        Me.CctDelayOut7.MaxDropDownItems = 15
        Me.CctDelayOut7.Name = "CctDelayOut7"
        Me.CctDelayOut7.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut7.TabIndex = 246
        Me.CctDelayOut7.Text = "-"
        Me.CctDelayOut7.valrevexDisableText = True
        Me.CctDelayOut7.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut7.valrevexDpArrayIndex = 6
        Me.CctDelayOut7.valrevexDpMax = 0
        Me.CctDelayOut7.valrevexDpMin = 0
        Me.CctDelayOut7.valrevexDpName = "Cct Delay"
        Me.CctDelayOut7.valrevexGrpIndex = 1
        '
        'CctDelayOut6
        '
        Me.CctDelayOut6.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut6.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut6.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut6.ItemHeight = 13
        Me.CctDelayOut6.Location = New System.Drawing.Point(128, 138)
        Me.CctDelayOut6.MaxDropDownItems = 15
        Me.CctDelayOut6.Name = "CctDelayOut6"
        Me.CctDelayOut6.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut6.TabIndex = 239
        Me.CctDelayOut6.Text = "-"
        Me.CctDelayOut6.valrevexDisableText = True
        Me.CctDelayOut6.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut6.valrevexDpArrayIndex = 5
        Me.CctDelayOut6.valrevexDpMax = 0
        Me.CctDelayOut6.valrevexDpMin = 0
        Me.CctDelayOut6.valrevexDpName = "Cct Delay"
        Me.CctDelayOut6.valrevexGrpIndex = 1
        '
        'CctDelayOut5
        '
        Me.CctDelayOut5.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut5.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut5.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut5.ItemHeight = 13
        Me.CctDelayOut5.Location = New System.Drawing.Point(128, 117)
        Me.CctDelayOut5.MaxDropDownItems = 15
        Me.CctDelayOut5.Name = "CctDelayOut5"
        Me.CctDelayOut5.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut5.TabIndex = 232
        Me.CctDelayOut5.Text = "-"
        Me.CctDelayOut5.valrevexDisableText = True
        Me.CctDelayOut5.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut5.valrevexDpArrayIndex = 4
        Me.CctDelayOut5.valrevexDpMax = 0
        Me.CctDelayOut5.valrevexDpMin = 0
        Me.CctDelayOut5.valrevexDpName = "Cct Delay"
        Me.CctDelayOut5.valrevexGrpIndex = 1
        '
        'CctDelayOut4
        '
        Me.CctDelayOut4.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut4.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut4.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut4.ItemHeight = 13
        Me.CctDelayOut4.Location = New System.Drawing.Point(128, 92)
        Me.CctDelayOut4.MaxDropDownItems = 15
        Me.CctDelayOut4.Name = "CctDelayOut4"
        Me.CctDelayOut4.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut4.TabIndex = 223
        Me.CctDelayOut4.Text = "-"
        Me.CctDelayOut4.valrevexDisableText = True
        Me.CctDelayOut4.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut4.valrevexDpArrayIndex = 3
        Me.CctDelayOut4.valrevexDpMax = 0
        Me.CctDelayOut4.valrevexDpMin = 0
        Me.CctDelayOut4.valrevexDpName = "Cct Delay"
        Me.CctDelayOut4.valrevexGrpIndex = 1
        '
        'CctDelayOut3
        '
        Me.CctDelayOut3.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut3.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut3.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut3.ItemHeight = 13
        Me.CctDelayOut3.Location = New System.Drawing.Point(128, 71)
        Me.CctDelayOut3.MaxDropDownItems = 15
        Me.CctDelayOut3.Name = "CctDelayOut3"
        Me.CctDelayOut3.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut3.TabIndex = 216
        Me.CctDelayOut3.Text = "-"
        Me.CctDelayOut3.valrevexDisableText = True
        Me.CctDelayOut3.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut3.valrevexDpArrayIndex = 2
        Me.CctDelayOut3.valrevexDpMax = 0
        Me.CctDelayOut3.valrevexDpMin = 0
        Me.CctDelayOut3.valrevexDpName = "Cct Delay"
        Me.CctDelayOut3.valrevexGrpIndex = 1
        '
        'CctDelayOut2
        '
        Me.CctDelayOut2.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut2.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut2.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut2.ItemHeight = 13
        Me.CctDelayOut2.Location = New System.Drawing.Point(128, 50)
        Me.CctDelayOut2.MaxDropDownItems = 15
        Me.CctDelayOut2.Name = "CctDelayOut2"
        Me.CctDelayOut2.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut2.TabIndex = 209
        Me.CctDelayOut2.Text = "-"
        Me.CctDelayOut2.valrevexDisableText = True
        Me.CctDelayOut2.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut2.valrevexDpArrayIndex = 1
        Me.CctDelayOut2.valrevexDpMax = 0
        Me.CctDelayOut2.valrevexDpMin = 0
        Me.CctDelayOut2.valrevexDpName = "Cct Delay"
        Me.CctDelayOut2.valrevexGrpIndex = 1
        '
        'CctDelayOut1
        '
        Me.CctDelayOut1.BackColor = System.Drawing.SystemColors.Control
        Me.CctDelayOut1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctDelayOut1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctDelayOut1.ForeColor = System.Drawing.Color.Black
        Me.CctDelayOut1.FormatToType = valrevexComboBox.FormatType.None
        Me.CctDelayOut1.ItemHeight = 13
        Me.CctDelayOut1.Location = New System.Drawing.Point(128, 29)
        Me.CctDelayOut1.MaxDropDownItems = 15
        Me.CctDelayOut1.Name = "CctDelayOut1"
        Me.CctDelayOut1.Size = New System.Drawing.Size(65, 21)
        Me.CctDelayOut1.TabIndex = 202
        Me.CctDelayOut1.Text = "-"
        Me.CctDelayOut1.valrevexDisableText = True
        Me.CctDelayOut1.valrevexDpAdditionalValue = "-"
        Me.CctDelayOut1.valrevexDpMax = 0
        Me.CctDelayOut1.valrevexDpMin = 0
        Me.CctDelayOut1.valrevexDpName = "Cct Delay"
        Me.CctDelayOut1.valrevexGrpIndex = 1
        '
        'lblRcvStatus
        '
        Me.lblRcvStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvStatus.Location = New System.Drawing.Point(56, 9)
        Me.lblRcvStatus.Name = "lblRcvStatus"
        Me.lblRcvStatus.Size = New System.Drawing.Size(64, 16)
        Me.lblRcvStatus.TabIndex = 193
        Me.lblRcvStatus.Text = "RCV State"
        Me.lblRcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRcvStatus.valrevexDpName = "Rcv Status"
        Me.lblRcvStatus.valrevexGrpIndex = 1
        '
        'RcvStatus3
        '
        Me.RcvStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus3.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus3.Location = New System.Drawing.Point(56, 71)
        Me.RcvStatus3.Name = "RcvStatus3"
        Me.RcvStatus3.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus3.TabIndex = 215
        Me.RcvStatus3.Text = "-"
        Me.RcvStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus3.valrevexDisableBackColor = False
        Me.RcvStatus3.valrevexDisableText = True
        Me.RcvStatus3.valrevexDpArrayIndex = 2
        Me.RcvStatus3.valrevexDpName = "Rcv Status"
        Me.RcvStatus3.valrevexGrpIndex = 1
        '
        'RcvStatus4
        '
        Me.RcvStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus4.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus4.Location = New System.Drawing.Point(56, 92)
        Me.RcvStatus4.Name = "RcvStatus4"
        Me.RcvStatus4.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus4.TabIndex = 222
        Me.RcvStatus4.Text = "-"
        Me.RcvStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus4.valrevexDisableBackColor = False
        Me.RcvStatus4.valrevexDisableText = True
        Me.RcvStatus4.valrevexDpArrayIndex = 3
        Me.RcvStatus4.valrevexDpName = "Rcv Status"
        Me.RcvStatus4.valrevexGrpIndex = 1
        '
        'RcvStatus5
        '
        Me.RcvStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus5.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus5.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus5.Location = New System.Drawing.Point(56, 117)
        Me.RcvStatus5.Name = "RcvStatus5"
        Me.RcvStatus5.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus5.TabIndex = 231
        Me.RcvStatus5.Text = "-"
        Me.RcvStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus5.valrevexDisableBackColor = False
        Me.RcvStatus5.valrevexDisableText = True
        Me.RcvStatus5.valrevexDpArrayIndex = 4
        Me.RcvStatus5.valrevexDpName = "Rcv Status"
        Me.RcvStatus5.valrevexGrpIndex = 1
        '
        'RcvStatus6
        '
        Me.RcvStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus6.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus6.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus6.Location = New System.Drawing.Point(56, 138)
        Me.RcvStatus6.Name = "RcvStatus6"
        Me.RcvStatus6.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus6.TabIndex = 238
        Me.RcvStatus6.Text = "-"
        Me.RcvStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus6.valrevexDisableBackColor = False
        Me.RcvStatus6.valrevexDisableText = True
        Me.RcvStatus6.valrevexDpArrayIndex = 5
        Me.RcvStatus6.valrevexDpName = "Rcv Status"
        Me.RcvStatus6.valrevexGrpIndex = 1
        '
        'RcvStatus7
        '
        Me.RcvStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus7.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus7.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus7.Location = New System.Drawing.Point(56, 159)
        Me.RcvStatus7.Name = "RcvStatus7"
        Me.RcvStatus7.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus7.TabIndex = 245
        Me.RcvStatus7.Text = "-"
        Me.RcvStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus7.valrevexDisableBackColor = False
        Me.RcvStatus7.valrevexDisableText = True
        Me.RcvStatus7.valrevexDpArrayIndex = 6
        Me.RcvStatus7.valrevexDpName = "Rcv Status"
        Me.RcvStatus7.valrevexGrpIndex = 1
        '
        'RcvStatus8
        '
        Me.RcvStatus8.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus8.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus8.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus8.Location = New System.Drawing.Point(56, 180)
        Me.RcvStatus8.Name = "RcvStatus8"
        Me.RcvStatus8.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus8.TabIndex = 252
        Me.RcvStatus8.Text = "-"
        Me.RcvStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus8.valrevexDisableBackColor = False
        Me.RcvStatus8.valrevexDisableText = True
        Me.RcvStatus8.valrevexDpArrayIndex = 7
        Me.RcvStatus8.valrevexDpName = "Rcv Status"
        Me.RcvStatus8.valrevexGrpIndex = 1
        '
        'RcvStatus9
        '
        Me.RcvStatus9.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus9.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus9.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus9.Location = New System.Drawing.Point(56, 205)
        Me.RcvStatus9.Name = "RcvStatus9"
        Me.RcvStatus9.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus9.TabIndex = 261
        Me.RcvStatus9.Text = "-"
        Me.RcvStatus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus9.valrevexDisableBackColor = False
        Me.RcvStatus9.valrevexDisableText = True
        Me.RcvStatus9.valrevexDpArrayIndex = 8
        Me.RcvStatus9.valrevexDpName = "Rcv Status"
        Me.RcvStatus9.valrevexGrpIndex = 1
        '
        'RcvStatus10
        '
        Me.RcvStatus10.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus10.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus10.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus10.Location = New System.Drawing.Point(56, 226)
        Me.RcvStatus10.Name = "RcvStatus10"
        Me.RcvStatus10.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus10.TabIndex = 268
        Me.RcvStatus10.Text = "-"
        Me.RcvStatus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus10.valrevexDisableBackColor = False
        Me.RcvStatus10.valrevexDisableText = True
        Me.RcvStatus10.valrevexDpArrayIndex = 9
        Me.RcvStatus10.valrevexDpName = "Rcv Status"
        Me.RcvStatus10.valrevexGrpIndex = 1
        '
        'RcvStatus11
        '
        Me.RcvStatus11.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus11.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus11.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus11.Location = New System.Drawing.Point(56, 247)
        Me.RcvStatus11.Name = "RcvStatus11"
        Me.RcvStatus11.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus11.TabIndex = 275
        Me.RcvStatus11.Text = "-"
        Me.RcvStatus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus11.valrevexDisableBackColor = False
        Me.RcvStatus11.valrevexDisableText = True
        Me.RcvStatus11.valrevexDpArrayIndex = 10
        Me.RcvStatus11.valrevexDpName = "Rcv Status"
        Me.RcvStatus11.valrevexGrpIndex = 1
        '
        'RcvStatus12
        '
        Me.RcvStatus12.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
