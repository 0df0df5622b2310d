Partial Class Stm16
    Inherits UnitBaseControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'BerP10
        '
        Me.BerP10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP10.ForeColor = System.Drawing.Color.Black
        Me.BerP10.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP10.Location = New System.Drawing.Point(177, 272)
        Me.BerP10.Name = "BerP10"
        Me.BerP10.Size = New System.Drawing.Size(70, 20)
        Me.BerP10.TabIndex = 279
        Me.BerP10.Text = "-"
        Me.BerP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP10.valrevexDisableBackColor = True
        Me.BerP10.valrevexDisableText = False
        Me.BerP10.valrevexDpArrayIndex = 9
        Me.BerP10.valrevexDpName = "BerP"
        Me.BerP10.valrevexGrpIndex = 4
        '
        'SesP9
        '
        Me.SesP9.BackColor = System.Drawing.SystemColors.Control
        Me.SesP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP9.ForeColor = System.Drawing.Color.Black
        Me.SesP9.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP9.Location = New System.Drawing.Point(380, 253)
        Me.SesP9.Name = "SesP9"
        Me.SesP9.Size = New System.Drawing.Size(60, 20)
        Me.SesP9.TabIndex = 274
        Me.SesP9.Text = "-"
        Me.SesP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP9.valrevexDisableBackColor = True
        Me.SesP9.valrevexDisableText = False
        Me.SesP9.valrevexDpArrayIndex = 8
        Me.SesP9.valrevexDpName = "SesP"
        Me.SesP9.valrevexGrpIndex = 4
        '
        'EsP9
        '
        Me.EsP9.BackColor = System.Drawing.SystemColors.Control
        Me.EsP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP9.ForeColor = System.Drawing.Color.Black
        Me.EsP9.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP9.Location = New System.Drawing.Point(321, 253)
        Me.EsP9.Name = "EsP9"
        Me.EsP9.Size = New System.Drawing.Size(60, 20)
        Me.EsP9.TabIndex = 273
        Me.EsP9.Text = "-"
        Me.EsP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP9.valrevexDisableBackColor = True
        Me.EsP9.valrevexDisableText = False
        Me.EsP9.valrevexDpArrayIndex = 8
        Me.EsP9.valrevexDpName = "EsP"
        Me.EsP9.valrevexGrpIndex = 4
        '
        'CvPfe9
        '
        Me.CvPfe9.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe9.ForeColor = System.Drawing.Color.Black
        Me.CvPfe9.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe9.Location = New System.Drawing.Point(521, 253)
        Me.CvPfe9.Name = "CvPfe9"
        Me.CvPfe9.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe9.TabIndex = 276
        Me.CvPfe9.Text = "-"
        Me.CvPfe9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe9.valrevexDisableBackColor = True
        Me.CvPfe9.valrevexDisableText = False
        Me.CvPfe9.valrevexDpArrayIndex = 8
        Me.CvPfe9.valrevexDpName = "CvPfe"
        Me.CvPfe9.valrevexGrpIndex = 4
        '
        'BerPfe9
        '
        Me.BerPfe9.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe9.ForeColor = System.Drawing.Color.Black
        Me.BerPfe9.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe9.Location = New System.Drawing.Point(452, 253)
        Me.BerPfe9.Name = "BerPfe9"
        Me.BerPfe9.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe9.TabIndex = 275
        Me.BerPfe9.Text = "-"
        Me.BerPfe9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe9.valrevexDisableBackColor = True
        Me.BerPfe9.valrevexDisableText = False
        Me.BerPfe9.valrevexDpArrayIndex = 8
        Me.BerPfe9.valrevexDpName = "BerPfe"
        Me.BerPfe9.valrevexGrpIndex = 4
        '
        'CvP9
        '
        Me.CvP9.BackColor = System.Drawing.SystemColors.Control
        Me.CvP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP9.ForeColor = System.Drawing.Color.Black
        Me.CvP9.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP9.Location = New System.Drawing.Point(246, 253)
        Me.CvP9.Name = "CvP9"
        Me.CvP9.Size = New System.Drawing.Size(76, 20)
        Me.CvP9.TabIndex = 272
        Me.CvP9.Text = "-"
        Me.CvP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP9.valrevexDisableBackColor = True
        Me.CvP9.valrevexDisableText = False
        Me.CvP9.valrevexDpArrayIndex = 8
        Me.CvP9.valrevexDpName = "CvP"
        Me.CvP9.valrevexGrpIndex = 4
        '
        'BerP9
        '
        Me.BerP9.BackColor = System.Drawing.SystemColors.Control
        Me.BerP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP9.ForeColor = System.Drawing.Color.Black
        Me.BerP9.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP9.Location = New System.Drawing.Point(177, 253)
        Me.BerP9.Name = "BerP9"
        Me.BerP9.Size = New System.Drawing.Size(70, 20)
        Me.BerP9.TabIndex = 271
        Me.BerP9.Text = "-"
        Me.BerP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP9.valrevexDisableBackColor = True
        Me.BerP9.valrevexDisableText = False
        Me.BerP9.valrevexDpArrayIndex = 8
        Me.BerP9.valrevexDpName = "BerP"
        Me.BerP9.valrevexGrpIndex = 4
        '
        'SesP8
        '
        Me.SesP8.BackColor = System.Drawing.SystemColors.Control
        Me.SesP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP8.ForeColor = System.Drawing.Color.Black
        Me.SesP8.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP8.Location = New System.Drawing.Point(380, 234)
        Me.SesP8.Name = "SesP8"
        Me.SesP8.Size = New System.Drawing.Size(60, 20)
        Me.SesP8.TabIndex = 266
        Me.SesP8.Text = "-"
        Me.SesP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP8.valrevexDisableBackColor = True
        Me.SesP8.valrevexDisableText = False
        Me.SesP8.valrevexDpArrayIndex = 7
        Me.SesP8.valrevexDpName = "SesP"
        Me.SesP8.valrevexGrpIndex = 4
        '
        'EsP8
        '
        Me.EsP8.BackColor = System.Drawing.SystemColors.Control
        Me.EsP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP8.ForeColor = System.Drawing.Color.Black
        Me.EsP8.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP8.Location = New System.Drawing.Point(321, 234)
        Me.EsP8.Name = "EsP8"
        Me.EsP8.Size = New System.Drawing.Size(60, 20)
        Me.EsP8.TabIndex = 265
        Me.EsP8.Text = "-"
        Me.EsP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP8.valrevexDisableBackColor = True
        Me.EsP8.valrevexDisableText = False
        Me.EsP8.valrevexDpArrayIndex = 7
        Me.EsP8.valrevexDpName = "EsP"
        Me.EsP8.valrevexGrpIndex = 4
        '
        'CvPfe8
        '
        Me.CvPfe8.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe8.ForeColor = System.Drawing.Color.Black
        Me.CvPfe8.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe8.Location = New System.Drawing.Point(521, 234)
        Me.CvPfe8.Name = "CvPfe8"
        Me.CvPfe8.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe8.TabIndex = 268
        Me.CvPfe8.Text = "-"
        Me.CvPfe8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe8.valrevexDisableBackColor = True
        Me.CvPfe8.valrevexDisableText = False
        Me.CvPfe8.valrevexDpArrayIndex = 7
        Me.CvPfe8.valrevexDpName = "CvPfe"
        Me.CvPfe8.valrevexGrpIndex = 4
        '
        'BerPfe8
        '
        Me.BerPfe8.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe8.ForeColor = System.Drawing.Color.Black
        Me.BerPfe8.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe8.Location = New System.Drawing.Point(452, 234)
        Me.BerPfe8.Name = "BerPfe8"
        Me.BerPfe8.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe8.TabIndex = 267
        Me.BerPfe8.Text = "-"
        Me.BerPfe8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe8.valrevexDisableBackColor = True
        Me.BerPfe8.valrevexDisableText = False
        Me.BerPfe8.valrevexDpArrayIndex = 7
        Me.BerPfe8.valrevexDpName = "BerPfe"
        Me.BerPfe8.valrevexGrpIndex = 4
        '
        'CvP8
        '
        Me.CvP8.BackColor = System.Drawing.SystemColors.Control
        Me.CvP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP8.ForeColor = System.Drawing.Color.Black
        Me.CvP8.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP8.Location = New System.Drawing.Point(246, 234)
        Me.CvP8.Name = "CvP8"
        Me.CvP8.Size = New System.Drawing.Size(76, 20)
        Me.CvP8.TabIndex = 264
        Me.CvP8.Text = "-"
        Me.CvP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP8.valrevexDisableBackColor = True
        Me.CvP8.valrevexDisableText = False
        Me.CvP8.valrevexDpArrayIndex = 7
        Me.CvP8.valrevexDpName = "CvP"
        Me.CvP8.valrevexGrpIndex = 4
        '
        'BerP8
        '
        Me.BerP8.BackColor = System.Drawing.SystemColors.Control
        Me.BerP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP8.ForeColor = System.Drawing.Color.Black
        Me.BerP8.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP8.Location = New System.Drawing.Point(177, 234)
        Me.BerP8.Name = "BerP8"
        Me.BerP8.Size = New System.Drawing.Size(70, 20)
        Me.BerP8.TabIndex = 263
        Me.BerP8.Text = "-"
        Me.BerP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP8.valrevexDisableBackColor = True
        Me.BerP8.valrevexDisableText = False
        Me.BerP8.valrevexDpArrayIndex = 7
        Me.BerP8.valrevexDpName = "BerP"
        Me.BerP8.valrevexGrpIndex = 4
        '
        'SesP7
        '
        Me.SesP7.BackColor = System.Drawing.SystemColors.Control
        Me.SesP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP7.ForeColor = System.Drawing.Color.Black
        Me.SesP7.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP7.Location = New System.Drawing.Point(380, 215)
        Me.SesP7.Name = "SesP7"
        Me.SesP7.Size = New System.Drawing.Size(60, 20)
        Me.SesP7.TabIndex = 258
        Me.SesP7.Text = "-"
        Me.SesP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP7.valrevexDisableBackColor = True
        Me.SesP7.valrevexDisableText = False
        Me.SesP7.valrevexDpArrayIndex = 6
        Me.SesP7.valrevexDpName = "SesP"
        Me.SesP7.valrevexGrpIndex = 4
        '
        'EsP7
        '
        Me.EsP7.BackColor = System.Drawing.SystemColors.Control
        Me.EsP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP7.ForeColor = System.Drawing.Color.Black
        Me.EsP7.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP7.Location = New System.Drawing.Point(321, 215)
        Me.EsP7.Name = "EsP7"
        Me.EsP7.Size = New System.Drawing.Size(60, 20)
        Me.EsP7.TabIndex = 257
        Me.EsP7.Text = "-"
        Me.EsP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP7.valrevexDisableBackColor = True
        Me.EsP7.valrevexDisableText = False
        Me.EsP7.valrevexDpArrayIndex = 6
        Me.EsP7.valrevexDpName = "EsP"
        Me.EsP7.valrevexGrpIndex = 4
        '
        'CvPfe7
        '
        Me.CvPfe7.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe7.ForeColor = System.Drawing.Color.Black
        Me.CvPfe7.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe7.Location = New System.Drawing.Point(521, 215)
        Me.CvPfe7.Name = "CvPfe7"
        Me.CvPfe7.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe7.TabIndex = 260
        Me.CvPfe7.Text = "-"
        Me.CvPfe7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe7.valrevexDisableBackColor = True
        Me.CvPfe7.valrevexDisableText = False
        Me.CvPfe7.valrevexDpArrayIndex = 6
        Me.CvPfe7.valrevexDpName = "CvPfe"
        Me.CvPfe7.valrevexGrpIndex = 4
        '
        'BerPfe7
        '
        Me.BerPfe7.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe7.ForeColor = System.Drawing.Color.Black
        Me.BerPfe7.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe7.Location = New System.Drawing.Point(452, 215)
        Me.BerPfe7.Name = "BerPfe7"
        Me.BerPfe7.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe7.TabIndex = 259
        Me.BerPfe7.Text = "-"
        Me.BerPfe7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe7.valrevexDisableBackColor = True
        Me.BerPfe7.valrevexDisableText = False
        Me.BerPfe7.valrevexDpArrayIndex = 6
        Me.BerPfe7.valrevexDpName = "BerPfe"
        Me.BerPfe7.valrevexGrpIndex = 4
        '
        'CvP7
        '
        Me.CvP7.BackColor = System.Drawing.SystemColors.Control
        Me.CvP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP7.ForeColor = System.Drawing.Color.Black
        Me.CvP7.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP7.Location = New System.Drawing.Point(246, 215)
        Me.CvP7.Name = "CvP7"
        Me.CvP7.Size = New System.Drawing.Size(76, 20)
        Me.CvP7.TabIndex = 256
        Me.CvP7.Text = "-"
        Me.CvP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP7.valrevexDisableBackColor = True
        Me.CvP7.valrevexDisableText = False
        Me.CvP7.valrevexDpArrayIndex = 6
        Me.CvP7.valrevexDpName = "CvP"
        Me.CvP7.valrevexGrpIndex = 4
        '
        'BerP7
        '
        Me.BerP7.BackColor = System.Drawing.SystemColors.Control
        Me.BerP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP7.ForeColor = System.Drawing.Color.Black
        Me.BerP7.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP7.Location = New System.Drawing.Point(177, 215)
        Me.BerP7.Name = "BerP7"
        Me.BerP7.Size = New System.Drawing.Size(70, 20)
        Me.BerP7.TabIndex = 255
        Me.BerP7.Text = "-"
        Me.BerP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP7.valrevexDisableBackColor = True
        Me.BerP7.valrevexDisableText = False
        Me.BerP7.valrevexDpArrayIndex = 6
        Me.BerP7.valrevexDpName = "BerP"
        Me.BerP7.valrevexGrpIndex = 4
        '
        'SesP6
        '
        Me.SesP6.BackColor = System.Drawing.SystemColors.Control
        Me.SesP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP6.ForeColor = System.Drawing.Color.Black
        Me.SesP6.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP6.Location = New System.Drawing.Point(380, 196)
        Me.SesP6.Name = "SesP6"
        Me.SesP6.Size = New System.Drawing.Size(60, 20)
        Me.SesP6.TabIndex = 250
        Me.SesP6.Text = "-"
        Me.SesP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP6.valrevexDisableBackColor = True
        Me.SesP6.valrevexDisableText = False
        Me.SesP6.valrevexDpArrayIndex = 5
        Me.SesP6.valrevexDpName = "SesP"
        Me.SesP6.valrevexGrpIndex = 4
        '
        'EsP6
        '
        Me.EsP6.BackColor = System.Drawing.SystemColors.Control
        Me.EsP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP6.ForeColor = System.Drawing.Color.Black
        Me.EsP6.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP6.Location = New System.Drawing.Point(321, 196)
        Me.EsP6.Name = "EsP6"
        Me.EsP6.Size = New System.Drawing.Size(60, 20)
        Me.EsP6.TabIndex = 249
        Me.EsP6.Text = "-"
        Me.EsP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP6.valrevexDisableBackColor = True
        Me.EsP6.valrevexDisableText = False
        Me.EsP6.valrevexDpArrayIndex = 5
        Me.EsP6.valrevexDpName = "EsP"
        Me.EsP6.valrevexGrpIndex = 4
        '
        'CvPfe6
        '
        Me.CvPfe6.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe6.ForeColor = System.Drawing.Color.Black
        Me.CvPfe6.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe6.Location = New System.Drawing.Point(521, 196)
        Me.CvPfe6.Name = "CvPfe6"
        Me.CvPfe6.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe6.TabIndex = 252
        Me.CvPfe6.Text = "-"
        Me.CvPfe6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe6.valrevexDisableBackColor = True
        Me.CvPfe6.valrevexDisableText = False
        Me.CvPfe6.valrevexDpArrayIndex = 5
        Me.CvPfe6.valrevexDpName = "CvPfe"
        Me.CvPfe6.valrevexGrpIndex = 4
        '
        'BerPfe6
        '
        Me.BerPfe6.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe6.ForeColor = System.Drawing.Color.Black
        Me.BerPfe6.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe6.Location = New System.Drawing.Point(452, 196)
        Me.BerPfe6.Name = "BerPfe6"
        Me.BerPfe6.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe6.TabIndex = 251
        Me.BerPfe6.Text = "-"
        Me.BerPfe6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe6.valrevexDisableBackColor = True
        Me.BerPfe6.valrevexDisableText = False
        Me.BerPfe6.valrevexDpArrayIndex = 5
        Me.BerPfe6.valrevexDpName = "BerPfe"
        Me.BerPfe6.valrevexGrpIndex = 4
        '
        'CvP6
        '
        Me.CvP6.BackColor = System.Drawing.SystemColors.Control
        Me.CvP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP6.ForeColor = System.Drawing.Color.Black
        Me.CvP6.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP6.Location = New System.Drawing.Point(246, 196)
        Me.CvP6.Name = "CvP6"
        Me.CvP6.Size = New System.Drawing.Size(76, 20)
        Me.CvP6.TabIndex = 248
        Me.CvP6.Text = "-"
        Me.CvP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP6.valrevexDisableBackColor = True
        Me.CvP6.valrevexDisableText = False
        Me.CvP6.valrevexDpArrayIndex = 5
        Me.CvP6.valrevexDpName = "CvP"
        Me.CvP6.valrevexGrpIndex = 4
        '
        'BerP6
        '
        Me.BerP6.BackColor = System.Drawing.SystemColors.Control
        Me.BerP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP6.ForeColor = System.Drawing.Color.Black
        Me.BerP6.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP6.Location = New System.Drawing.Point(177, 196)
        Me.BerP6.Name = "BerP6"
        Me.BerP6.Size = New System.Drawing.Size(70, 20)
        Me.BerP6.TabIndex = 247
        Me.BerP6.Text = "-"
        Me.BerP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP6.valrevexDisableBackColor = True
        Me.BerP6.valrevexDisableText = False
        Me.BerP6.valrevexDpArrayIndex = 5
        Me.BerP6.valrevexDpName = "BerP"
        Me.BerP6.valrevexGrpIndex = 4
        '
        'SesP5
        '
        Me.SesP5.BackColor = System.Drawing.SystemColors.Control
        Me.SesP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP5.ForeColor = System.Drawing.Color.Black
        Me.SesP5.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP5.Location = New System.Drawing.Point(380, 177)
        Me.SesP5.Name = "SesP5"
        Me.SesP5.Size = New System.Drawing.Size(60, 20)
        Me.SesP5.TabIndex = 242
        Me.SesP5.Text = "-"
        Me.SesP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP5.valrevexDisableBackColor = True
        Me.SesP5.valrevexDisableText = False
        Me.SesP5.valrevexDpArrayIndex = 4
        Me.SesP5.valrevexDpName = "SesP"
        Me.SesP5.valrevexGrpIndex = 4
        '
        'EsP5
        '
        Me.EsP5.BackColor = System.Drawing.SystemColors.Control
        Me.EsP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP5.ForeColor = System.Drawing.Color.Black
        Me.EsP5.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP5.Location = New System.Drawing.Point(321, 177)
        Me.EsP5.Name = "EsP5"
        Me.EsP5.Size = New System.Drawing.Size(60, 20)
        Me.EsP5.TabIndex = 241
        Me.EsP5.Text = "-"
        Me.EsP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP5.valrevexDisableBackColor = True
        Me.EsP5.valrevexDisableText = False
        Me.EsP5.valrevexDpArrayIndex = 4
        Me.EsP5.valrevexDpName = "EsP"
        Me.EsP5.valrevexGrpIndex = 4
        '
        'CvPfe5
        '
        Me.CvPfe5.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe5.ForeColor = System.Drawing.Color.Black
        Me.CvPfe5.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe5.Location = New System.Drawing.Point(521, 177)
        Me.CvPfe5.Name = "CvPfe5"
        Me.CvPfe5.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe5.TabIndex = 244
        Me.CvPfe5.Text = "-"
        Me.CvPfe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe5.valrevexDisableBackColor = True
        Me.CvPfe5.valrevexDisableText = False
        Me.CvPfe5.valrevexDpArrayIndex = 4
        Me.CvPfe5.valrevexDpName = "CvPfe"
        Me.CvPfe5.valrevexGrpIndex = 4
        '
        'BerPfe5
        '
        Me.BerPfe5.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe5.ForeColor = System.Drawing.Color.Black
        Me.BerPfe5.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe5.Location = New System.Drawing.Point(452, 177)
        Me.BerPfe5.Name = "BerPfe5"
        Me.BerPfe5.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe5.TabIndex = 243
        Me.BerPfe5.Text = "-"
        Me.BerPfe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe5.valrevexDisableBackColor = True
        Me.BerPfe5.valrevexDisableText = False
        Me.BerPfe5.valrevexDpArrayIndex = 4
        Me.BerPfe5.valrevexDpName = "BerPfe"
        Me.BerPfe5.valrevexGrpIndex = 4
        '
        'CvP5
        '
        Me.CvP5.BackColor = System.Drawing.SystemColors.Control
        Me.CvP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP5.ForeColor = System.Drawing.Color.Black
        Me.CvP5.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP5.Location = New System.Drawing.Point(246, 177)
        Me.CvP5.Name = "CvP5"
        Me.CvP5.Size = New System.Drawing.Size(76, 20)
        Me.CvP5.TabIndex = 240
        Me.CvP5.Text = "-"
        Me.CvP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP5.valrevexDisableBackColor = True
        Me.CvP5.valrevexDisableText = False
        Me.CvP5.valrevexDpArrayIndex = 4
        Me.CvP5.valrevexDpName = "CvP"
        Me.CvP5.valrevexGrpIndex = 4
        '
        'BerP5
        '
        Me.BerP5.BackColor = System.Drawing.SystemColors.Control
        Me.BerP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP5.ForeColor = System.Drawing.Color.Black
        Me.BerP5.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP5.Location = New System.Drawing.Point(177, 177)
        Me.BerP5.Name = "BerP5"
        Me.BerP5.Size = New System.Drawing.Size(70, 20)
        Me.BerP5.TabIndex = 239
        Me.BerP5.Text = "-"
        Me.BerP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP5.valrevexDisableBackColor = True
        Me.BerP5.valrevexDisableText = False
        Me.BerP5.valrevexDpArrayIndex = 4
        Me.BerP5.valrevexDpName = "BerP"
        Me.BerP5.valrevexGrpIndex = 4
        '
        'SesP4
        '
        Me.SesP4.BackColor = System.Drawing.SystemColors.Control
        Me.SesP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP4.ForeColor = System.Drawing.Color.Black
        Me.SesP4.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP4.Location = New System.Drawing.Point(380, 158)
        Me.SesP4.Name = "SesP4"
        Me.SesP4.Size = New System.Drawing.Size(60, 20)
        Me.SesP4.TabIndex = 234
        Me.SesP4.Text = "-"
        Me.SesP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP4.valrevexDisableBackColor = True
        Me.SesP4.valrevexDisableText = False
        Me.SesP4.valrevexDpArrayIndex = 3
        Me.SesP4.valrevexDpName = "SesP"
        Me.SesP4.valrevexGrpIndex = 4
        '
        'EsP4
        '
        Me.EsP4.BackColor = System.Drawing.SystemColors.Control
        Me.EsP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP4.ForeColor = System.Drawing.Color.Black
        Me.EsP4.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP4.Location = New System.Drawing.Point(321, 158)
        Me.EsP4.Name = "EsP4"
        Me.EsP4.Size = New System.Drawing.Size(60, 20)
        Me.EsP4.TabIndex = 233
        Me.EsP4.Text = "-"
        Me.EsP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP4.valrevexDisableBackColor = True
        Me.EsP4.valrevexDisableText = False
        Me.EsP4.valrevexDpArrayIndex = 3
        Me.EsP4.valrevexDpName = "EsP"
        Me.EsP4.valrevexGrpIndex = 4
        '
        'CvPfe4
        '
        Me.CvPfe4.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe4.ForeColor = System.Drawing.Color.Black
        Me.CvPfe4.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe4.Location = New System.Drawing.Point(521, 158)
        Me.CvPfe4.Name = "CvPfe4"
        Me.CvPfe4.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe4.TabIndex = 236
        Me.CvPfe4.Text = "-"
        Me.CvPfe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe4.valrevexDisableBackColor = True
        Me.CvPfe4.valrevexDisableText = False
        Me.CvPfe4.valrevexDpArrayIndex = 3
        Me.CvPfe4.valrevexDpName = "CvPfe"
        Me.CvPfe4.valrevexGrpIndex = 4
        '
        'BerPfe4
        '
        Me.BerPfe4.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe4.ForeColor = System.Drawing.Color.Black
        Me.BerPfe4.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe4.Location = New System.Drawing.Point(452, 158)
        Me.BerPfe4.Name = "BerPfe4"
        Me.BerPfe4.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe4.TabIndex = 235
        Me.BerPfe4.Text = "-"
        Me.BerPfe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe4.valrevexDisableBackColor = True
        Me.BerPfe4.valrevexDisableText = False
        Me.BerPfe4.valrevexDpArrayIndex = 3
        Me.BerPfe4.valrevexDpName = "BerPfe"
        Me.BerPfe4.valrevexGrpIndex = 4
        '
        'CvP4
        '
        Me.CvP4.BackColor = System.Drawing.SystemColors.Control
        Me.CvP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP4.ForeColor = System.Drawing.Color.Black
        Me.CvP4.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP4.Location = New System.Drawing.Point(246, 158)
        Me.CvP4.Name = "CvP4"
        Me.CvP4.Size = New System.Drawing.Size(76, 20)
        Me.CvP4.TabIndex = 232
        Me.CvP4.Text = "-"
        Me.CvP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP4.valrevexDisableBackColor = True
        Me.CvP4.valrevexDisableText = False
        Me.CvP4.valrevexDpArrayIndex = 3
        Me.CvP4.valrevexDpName = "CvP"
        Me.CvP4.valrevexGrpIndex = 4
        '
        'BerP4
        '
        Me.BerP4.BackColor = System.Drawing.SystemColors.Control
        Me.BerP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP4.ForeColor = System.Drawing.Color.Black
        Me.BerP4.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP4.Location = New System.Drawing.Point(177, 158)
        Me.BerP4.Name = "BerP4"
        Me.BerP4.Size = New System.Drawing.Size(70, 20)
        Me.BerP4.TabIndex = 231
        Me.BerP4.Text = "-"
        Me.BerP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP4.valrevexDisableBackColor = True
        Me.BerP4.valrevexDisableText = False
        Me.BerP4.valrevexDpArrayIndex = 3
        Me.BerP4.valrevexDpName = "BerP"
        Me.BerP4.valrevexGrpIndex = 4
        '
        'SesP3
        '
        Me.SesP3.BackColor = System.Drawing.SystemColors.Control
        Me.SesP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP3.ForeColor = System.Drawing.Color.Black
        Me.SesP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP3.Location = New System.Drawing.Point(380, 139)
        Me.SesP3.Name = "SesP3"
        Me.SesP3.Size = New System.Drawing.Size(60, 20)
        Me.SesP3.TabIndex = 226
        Me.SesP3.Text = "-"
        Me.SesP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP3.valrevexDisableBackColor = True
        Me.SesP3.valrevexDisableText = False
        Me.SesP3.valrevexDpArrayIndex = 2
        Me.SesP3.valrevexDpName = "SesP"
        Me.SesP3.valrevexGrpIndex = 4
        '
        'EsP3
        '
        Me.EsP3.BackColor = System.Drawing.SystemColors.Control
        Me.EsP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP3.ForeColor = System.Drawing.Color.Black
        Me.EsP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP3.Location = New System.Drawing.Point(321, 139)
        Me.EsP3.Name = "EsP3"
        Me.EsP3.Size = New System.Drawing.Size(60, 20)
        Me.EsP3.TabIndex = 225
        Me.EsP3.Text = "-"
        Me.EsP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP3.valrevexDisableBackColor = True
        Me.EsP3.valrevexDisableText = False
        Me.EsP3.valrevexDpArrayIndex = 2
        Me.EsP3.valrevexDpName = "EsP"
        Me.EsP3.valrevexGrpIndex = 4
        '
        'CvPfe3
        '
        Me.CvPfe3.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe3.ForeColor = System.Drawing.Color.Black
        Me.CvPfe3.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe3.Location = New System.Drawing.Point(521, 139)
        Me.CvPfe3.Name = "CvPfe3"
        Me.CvPfe3.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe3.TabIndex = 228
        Me.CvPfe3.Text = "-"
        Me.CvPfe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe3.valrevexDisableBackColor = True
        Me.CvPfe3.valrevexDisableText = False
        Me.CvPfe3.valrevexDpArrayIndex = 2
        Me.CvPfe3.valrevexDpName = "CvPfe"
        Me.CvPfe3.valrevexGrpIndex = 4
        '
        'BerPfe3
        '
        Me.BerPfe3.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe3.ForeColor = System.Drawing.Color.Black
        Me.BerPfe3.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerPfe3.Location = New System.Drawing.Point(452, 139)
        Me.BerPfe3.Name = "BerPfe3"
        Me.BerPfe3.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe3.TabIndex = 227
        Me.BerPfe3.Text = "-"
        Me.BerPfe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe3.valrevexDisableBackColor = True
        Me.BerPfe3.valrevexDisableText = False
        Me.BerPfe3.valrevexDpArrayIndex = 2
        Me.BerPfe3.valrevexDpName = "BerPfe"
        Me.BerPfe3.valrevexGrpIndex = 4
        '
        'CvP3
        '
        Me.CvP3.BackColor = System.Drawing.SystemColors.Control
        Me.CvP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP3.ForeColor = System.Drawing.Color.Black
        Me.CvP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvP3.Location = New System.Drawing.Point(246, 139)
        Me.CvP3.Name = "CvP3"
        Me.CvP3.Size = New System.Drawing.Size(76, 20)
        Me.CvP3.TabIndex = 224
        Me.CvP3.Text = "-"
        Me.CvP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP3.valrevexDisableBackColor = True
        Me.CvP3.valrevexDisableText = False
        Me.CvP3.valrevexDpArrayIndex = 2
        Me.CvP3.valrevexDpName = "CvP"
        Me.CvP3.valrevexGrpIndex = 4
        '
        'BerP3
        '
        Me.BerP3.BackColor = System.Drawing.SystemColors.Control
        Me.BerP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP3.ForeColor = System.Drawing.Color.Black
        Me.BerP3.FormatToType = valrevexLabel.FormatType.NONE
        Me.BerP3.Location = New System.Drawing.Point(177, 139)
        Me.BerP3.Name = "BerP3"
        Me.BerP3.Size = New System.Drawing.Size(70, 20)
        Me.BerP3.TabIndex = 223
        Me.BerP3.Text = "-"
        Me.BerP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP3.valrevexDisableBackColor = True
        Me.BerP3.valrevexDisableText = False
        Me.BerP3.valrevexDpArrayIndex = 2
        Me.BerP3.valrevexDpName = "BerP"
        Me.BerP3.valrevexGrpIndex = 4
        '
        'SesP2
        '
        Me.SesP2.BackColor = System.Drawing.SystemColors.Control
        Me.SesP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP2.ForeColor = System.Drawing.Color.Black
        Me.SesP2.FormatToType = valrevexLabel.FormatType.NONE
        Me.SesP2.Location = New System.Drawing.Point(380, 120)
        Me.SesP2.Name = "SesP2"
        Me.SesP2.Size = New System.Drawing.Size(60, 20)
        Me.SesP2.TabIndex = 218
        Me.SesP2.Text = "-"
        Me.SesP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP2.valrevexDisableBackColor = True
        Me.SesP2.valrevexDisableText = False
        Me.SesP2.valrevexDpArrayIndex = 1
        Me.SesP2.valrevexDpName = "SesP"
        Me.SesP2.valrevexGrpIndex = 4
        '
        'EsP2
        '
        Me.EsP2.BackColor = System.Drawing.SystemColors.Control
        Me.EsP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP2.ForeColor = System.Drawing.Color.Black
        Me.EsP2.FormatToType = valrevexLabel.FormatType.NONE
        Me.EsP2.Location = New System.Drawing.Point(321, 120)
        Me.EsP2.Name = "EsP2"
        Me.EsP2.Size = New System.Drawing.Size(60, 20)
        Me.EsP2.TabIndex = 217
        Me.EsP2.Text = "-"
        Me.EsP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP2.valrevexDisableBackColor = True
        Me.EsP2.valrevexDisableText = False
        Me.EsP2.valrevexDpArrayIndex = 1
        Me.EsP2.valrevexDpName = "EsP"
        Me.EsP2.valrevexGrpIndex = 4
        '
        'CvPfe2
        '
        Me.CvPfe2.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe2.ForeColor = System.Drawing.Color.Black
        Me.CvPfe2.FormatToType = valrevexLabel.FormatType.NONE
        Me.CvPfe2.Location = New System.Drawing.Point(521, 120)
        Me.CvPfe2.Name = "CvPfe2"
        Me.CvPfe2.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe2.TabIndex = 220
        Me.CvPfe2.Text = "-"
        Me.CvPfe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe2.valrevexDisableBackColor = True
        Me.CvPfe2.valrevexDisableText = False
        Me.CvPfe2.valrevexDpArrayIndex = 1
        Me.CvPfe2.valrevexDpName = "CvPfe"
        Me.CvPfe2.valrevexGrpIndex = 4
        '
        'BerPfe2
        '
        Me.BerPfe2.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
