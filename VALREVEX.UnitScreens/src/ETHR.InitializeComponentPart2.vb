Partial Public Class ETHR : Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.FBer7.Name = "FBer7"
        Me.FBer7.Size = New System.Drawing.Size(54, 21)
        Me.FBer7.TabIndex = 82
        Me.FBer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FBer7.valrevexDisableBackColor = False
        Me.FBer7.valrevexDisableText = False
        Me.FBer7.valrevexDpArrayIndex = 6
        Me.FBer7.valrevexDpName = "Bip2FebeBer"
        Me.FBer7.valrevexGrpIndex = 1
        '
        'LBer7
        '
        Me.LBer7.BackColor = System.Drawing.SystemColors.Control
        Me.LBer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBer7.ForeColor = System.Drawing.Color.Black
        Me.LBer7.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LBer7.Location = New System.Drawing.Point(257, 168)
        Me.LBer7.Name = "LBer7"
        Me.LBer7.Size = New System.Drawing.Size(54, 21)
        Me.LBer7.TabIndex = 80
        Me.LBer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBer7.valrevexDisableBackColor = False
        Me.LBer7.valrevexDisableText = False
        Me.LBer7.valrevexDpArrayIndex = 6
        Me.LBer7.valrevexDpName = "Bip2Ber"
        Me.LBer7.valrevexGrpIndex = 1
        '
        'RcvByte7
        '
        Me.RcvByte7.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte7.ForeColor = System.Drawing.Color.Black
        Me.RcvByte7.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvByte7.Location = New System.Drawing.Point(227, 168)
        Me.RcvByte7.Name = "RcvByte7"
        Me.RcvByte7.Size = New System.Drawing.Size(30, 21)
        Me.RcvByte7.TabIndex = 79
        Me.RcvByte7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte7.valrevexDisableBackColor = False
        Me.RcvByte7.valrevexDisableText = False
        Me.RcvByte7.valrevexDpName = "JvtRcvByte7"
        Me.RcvByte7.valrevexGrpIndex = 1
        '
        'Status7
        '
        Me.Status7.BackColor = System.Drawing.SystemColors.Control
        Me.Status7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status7.ForeColor = System.Drawing.Color.Black
        Me.Status7.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Status7.Location = New System.Drawing.Point(106, 168)
        Me.Status7.Name = "Status7"
        Me.Status7.Size = New System.Drawing.Size(74, 21)
        Me.Status7.TabIndex = 77
        Me.Status7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status7.valrevexDisableBackColor = False
        Me.Status7.valrevexDisableText = False
        Me.Status7.valrevexDpArrayIndex = 6
        Me.Status7.valrevexDpName = "JvtStatus"
        Me.Status7.valrevexGrpIndex = 1
        '
        'Vt7
        '
        Me.Vt7.BackColor = System.Drawing.SystemColors.Control
        Me.Vt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt7.ForeColor = System.Drawing.Color.Black
        Me.Vt7.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Vt7.Location = New System.Drawing.Point(70, 168)
        Me.Vt7.Name = "Vt7"
        Me.Vt7.Size = New System.Drawing.Size(36, 21)
        Me.Vt7.TabIndex = 76
        Me.Vt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt7.valrevexDisableBackColor = False
        Me.Vt7.valrevexDisableText = False
        Me.Vt7.valrevexDpArrayIndex = 6
        Me.Vt7.valrevexDpName = "JvtVt"
        Me.Vt7.valrevexGrpIndex = 1
        '
        'FCnt6
        '
        Me.FCnt6.BackColor = System.Drawing.SystemColors.Control
        Me.FCnt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FCnt6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCnt6.ForeColor = System.Drawing.Color.Black
        Me.FCnt6.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FCnt6.Location = New System.Drawing.Point(409, 147)
        Me.FCnt6.Name = "FCnt6"
        Me.FCnt6.Size = New System.Drawing.Size(44, 21)
        Me.FCnt6.TabIndex = 73
        Me.FCnt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FCnt6.valrevexDisableBackColor = False
        Me.FCnt6.valrevexDisableText = False
        Me.FCnt6.valrevexDpArrayIndex = 5
        Me.FCnt6.valrevexDpName = "Bip2FebeCount"
        Me.FCnt6.valrevexGrpIndex = 1
        '
        'LCnt6
        '
        Me.LCnt6.BackColor = System.Drawing.SystemColors.Control
        Me.LCnt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCnt6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCnt6.ForeColor = System.Drawing.Color.Black
        Me.LCnt6.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LCnt6.Location = New System.Drawing.Point(311, 147)
        Me.LCnt6.Name = "LCnt6"
        Me.LCnt6.Size = New System.Drawing.Size(44, 21)
        Me.LCnt6.TabIndex = 71
        Me.LCnt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCnt6.valrevexDisableBackColor = False
        Me.LCnt6.valrevexDisableText = False
        Me.LCnt6.valrevexDpArrayIndex = 5
        Me.LCnt6.valrevexDpName = "Bip2Count"
        Me.LCnt6.valrevexGrpIndex = 1
        '
        'FBer6
        '
        Me.FBer6.BackColor = System.Drawing.SystemColors.Control
        Me.FBer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FBer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBer6.ForeColor = System.Drawing.Color.Black
        Me.FBer6.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FBer6.Location = New System.Drawing.Point(355, 147)
        Me.FBer6.Name = "FBer6"
        Me.FBer6.Size = New System.Drawing.Size(54, 21)
        Me.FBer6.TabIndex = 72
        Me.FBer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FBer6.valrevexDisableBackColor = False
        Me.FBer6.valrevexDisableText = False
        Me.FBer6.valrevexDpArrayIndex = 5
        Me.FBer6.valrevexDpName = "Bip2FebeBer"
        Me.FBer6.valrevexGrpIndex = 1
        '
        'LBer6
        '
        Me.LBer6.BackColor = System.Drawing.SystemColors.Control
        Me.LBer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBer6.ForeColor = System.Drawing.Color.Black
        Me.LBer6.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LBer6.Location = New System.Drawing.Point(257, 147)
        Me.LBer6.Name = "LBer6"
        Me.LBer6.Size = New System.Drawing.Size(54, 21)
        Me.LBer6.TabIndex = 70
        Me.LBer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBer6.valrevexDisableBackColor = False
        Me.LBer6.valrevexDisableText = False
        Me.LBer6.valrevexDpArrayIndex = 5
        Me.LBer6.valrevexDpName = "Bip2Ber"
        Me.LBer6.valrevexGrpIndex = 1
        '
        'RcvByte6
        '
        Me.RcvByte6.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte6.ForeColor = System.Drawing.Color.Black
        Me.RcvByte6.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvByte6.Location = New System.Drawing.Point(227, 147)
        Me.RcvByte6.Name = "RcvByte6"
        Me.RcvByte6.Size = New System.Drawing.Size(30, 21)
        Me.RcvByte6.TabIndex = 69
        Me.RcvByte6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte6.valrevexDisableBackColor = False
        Me.RcvByte6.valrevexDisableText = False
        Me.RcvByte6.valrevexDpName = "JvtRcvByte6"
        Me.RcvByte6.valrevexGrpIndex = 1
        '
        'Status6
        '
        Me.Status6.BackColor = System.Drawing.SystemColors.Control
        Me.Status6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status6.ForeColor = System.Drawing.Color.Black
        Me.Status6.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Status6.Location = New System.Drawing.Point(106, 147)
        Me.Status6.Name = "Status6"
        Me.Status6.Size = New System.Drawing.Size(74, 21)
        Me.Status6.TabIndex = 67
        Me.Status6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status6.valrevexDisableBackColor = False
        Me.Status6.valrevexDisableText = False
        Me.Status6.valrevexDpArrayIndex = 5
        Me.Status6.valrevexDpName = "JvtStatus"
        Me.Status6.valrevexGrpIndex = 1
        '
        'Vt6
        '
        Me.Vt6.BackColor = System.Drawing.SystemColors.Control
        Me.Vt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt6.ForeColor = System.Drawing.Color.Black
        Me.Vt6.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Vt6.Location = New System.Drawing.Point(70, 147)
        Me.Vt6.Name = "Vt6"
        Me.Vt6.Size = New System.Drawing.Size(36, 21)
        Me.Vt6.TabIndex = 66
        Me.Vt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt6.valrevexDisableBackColor = False
        Me.Vt6.valrevexDisableText = False
        Me.Vt6.valrevexDpArrayIndex = 5
        Me.Vt6.valrevexDpName = "JvtVt"
        Me.Vt6.valrevexGrpIndex = 1
        '
        'FCnt5
        '
        Me.FCnt5.BackColor = System.Drawing.SystemColors.Control
        Me.FCnt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FCnt5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCnt5.ForeColor = System.Drawing.Color.Black
        Me.FCnt5.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FCnt5.Location = New System.Drawing.Point(409, 126)
        Me.FCnt5.Name = "FCnt5"
        Me.FCnt5.Size = New System.Drawing.Size(44, 21)
        Me.FCnt5.TabIndex = 63
        Me.FCnt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FCnt5.valrevexDisableBackColor = False
        Me.FCnt5.valrevexDisableText = False
        Me.FCnt5.valrevexDpArrayIndex = 4
        Me.FCnt5.valrevexDpName = "Bip2FebeCount"
        Me.FCnt5.valrevexGrpIndex = 1
        '
        'LCnt5
        '
        Me.LCnt5.BackColor = System.Drawing.SystemColors.Control
        Me.LCnt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCnt5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCnt5.ForeColor = System.Drawing.Color.Black
        Me.LCnt5.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LCnt5.Location = New System.Drawing.Point(311, 126)
        Me.LCnt5.Name = "LCnt5"
        Me.LCnt5.Size = New System.Drawing.Size(44, 21)
        Me.LCnt5.TabIndex = 61
        Me.LCnt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCnt5.valrevexDisableBackColor = False
        Me.LCnt5.valrevexDisableText = False
        Me.LCnt5.valrevexDpArrayIndex = 4
        Me.LCnt5.valrevexDpName = "Bip2Count"
        Me.LCnt5.valrevexGrpIndex = 1
        '
        'FBer5
        '
        Me.FBer5.BackColor = System.Drawing.SystemColors.Control
        Me.FBer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FBer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBer5.ForeColor = System.Drawing.Color.Black
        Me.FBer5.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FBer5.Location = New System.Drawing.Point(355, 126)
        Me.FBer5.Name = "FBer5"
        Me.FBer5.Size = New System.Drawing.Size(54, 21)
        Me.FBer5.TabIndex = 62
        Me.FBer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FBer5.valrevexDisableBackColor = False
        Me.FBer5.valrevexDisableText = False
        Me.FBer5.valrevexDpArrayIndex = 4
        Me.FBer5.valrevexDpName = "Bip2FebeBer"
        Me.FBer5.valrevexGrpIndex = 1
        '
        'LBer5
        '
        Me.LBer5.BackColor = System.Drawing.SystemColors.Control
        Me.LBer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBer5.ForeColor = System.Drawing.Color.Black
        Me.LBer5.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LBer5.Location = New System.Drawing.Point(257, 126)
        Me.LBer5.Name = "LBer5"
        Me.LBer5.Size = New System.Drawing.Size(54, 21)
        Me.LBer5.TabIndex = 60
        Me.LBer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBer5.valrevexDisableBackColor = False
        Me.LBer5.valrevexDisableText = False
        Me.LBer5.valrevexDpArrayIndex = 4
        Me.LBer5.valrevexDpName = "Bip2Ber"
        Me.LBer5.valrevexGrpIndex = 1
        '
        'RcvByte5
        '
        Me.RcvByte5.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte5.ForeColor = System.Drawing.Color.Black
        Me.RcvByte5.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvByte5.Location = New System.Drawing.Point(227, 126)
        Me.RcvByte5.Name = "RcvByte5"
        Me.RcvByte5.Size = New System.Drawing.Size(30, 21)
        Me.RcvByte5.TabIndex = 59
        Me.RcvByte5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte5.valrevexDisableBackColor = False
        Me.RcvByte5.valrevexDisableText = False
        Me.RcvByte5.valrevexDpName = "JvtRcvByte5"
        Me.RcvByte5.valrevexGrpIndex = 1
        '
        'Status5
        '
        Me.Status5.BackColor = System.Drawing.SystemColors.Control
        Me.Status5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status5.ForeColor = System.Drawing.Color.Black
        Me.Status5.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Status5.Location = New System.Drawing.Point(106, 126)
        Me.Status5.Name = "Status5"
        Me.Status5.Size = New System.Drawing.Size(74, 21)
        Me.Status5.TabIndex = 57
        Me.Status5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status5.valrevexDisableBackColor = False
        Me.Status5.valrevexDisableText = False
        Me.Status5.valrevexDpArrayIndex = 4
        Me.Status5.valrevexDpName = "JvtStatus"
        Me.Status5.valrevexGrpIndex = 1
        '
        'Vt5
        '
        Me.Vt5.BackColor = System.Drawing.SystemColors.Control
        Me.Vt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt5.ForeColor = System.Drawing.Color.Black
        Me.Vt5.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Vt5.Location = New System.Drawing.Point(70, 126)
        Me.Vt5.Name = "Vt5"
        Me.Vt5.Size = New System.Drawing.Size(36, 21)
        Me.Vt5.TabIndex = 56
        Me.Vt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt5.valrevexDisableBackColor = False
        Me.Vt5.valrevexDisableText = False
        Me.Vt5.valrevexDpArrayIndex = 4
        Me.Vt5.valrevexDpName = "JvtVt"
        Me.Vt5.valrevexGrpIndex = 1
        '
        'FCnt4
        '
        Me.FCnt4.BackColor = System.Drawing.SystemColors.Control
        Me.FCnt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FCnt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCnt4.ForeColor = System.Drawing.Color.Black
        Me.FCnt4.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FCnt4.Location = New System.Drawing.Point(409, 105)
        Me.FCnt4.Name = "FCnt4"
        Me.FCnt4.Size = New System.Drawing.Size(44, 21)
        Me.FCnt4.TabIndex = 53
        Me.FCnt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FCnt4.valrevexDisableBackColor = False
        Me.FCnt4.valrevexDisableText = False
        Me.FCnt4.valrevexDpArrayIndex = 3
        Me.FCnt4.valrevexDpName = "Bip2FebeCount"
        Me.FCnt4.valrevexGrpIndex = 1
        '
        'LCnt4
        '
        Me.LCnt4.BackColor = System.Drawing.SystemColors.Control
        Me.LCnt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCnt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCnt4.ForeColor = System.Drawing.Color.Black
        Me.LCnt4.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LCnt4.Location = New System.Drawing.Point(311, 105)
        Me.LCnt4.Name = "LCnt4"
        Me.LCnt4.Size = New System.Drawing.Size(44, 21)
        Me.LCnt4.TabIndex = 51
        Me.LCnt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCnt4.valrevexDisableBackColor = False
        Me.LCnt4.valrevexDisableText = False
        Me.LCnt4.valrevexDpArrayIndex = 3
        Me.LCnt4.valrevexDpName = "Bip2Count"
        Me.LCnt4.valrevexGrpIndex = 1
        '
        'FBer4
        '
        Me.FBer4.BackColor = System.Drawing.SystemColors.Control
        Me.FBer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FBer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBer4.ForeColor = System.Drawing.Color.Black
        Me.FBer4.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FBer4.Location = New System.Drawing.Point(355, 105)
        Me.FBer4.Name = "FBer4"
        Me.FBer4.Size = New System.Drawing.Size(54, 21)
        Me.FBer4.TabIndex = 52
        Me.FBer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FBer4.valrevexDisableBackColor = False
        Me.FBer4.valrevexDisableText = False
        Me.FBer4.valrevexDpArrayIndex = 3
        Me.FBer4.valrevexDpName = "Bip2FebeBer"
        Me.FBer4.valrevexGrpIndex = 1
        '
        'LBer4
        '
        Me.LBer4.BackColor = System.Drawing.SystemColors.Control
        Me.LBer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBer4.ForeColor = System.Drawing.Color.Black
        Me.LBer4.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LBer4.Location = New System.Drawing.Point(257, 105)
        Me.LBer4.Name = "LBer4"
        Me.LBer4.Size = New System.Drawing.Size(54, 21)
        Me.LBer4.TabIndex = 50
        Me.LBer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBer4.valrevexDisableBackColor = False
        Me.LBer4.valrevexDisableText = False
        Me.LBer4.valrevexDpArrayIndex = 3
        Me.LBer4.valrevexDpName = "Bip2Ber"
        Me.LBer4.valrevexGrpIndex = 1
        '
        'RcvByte4
        '
        Me.RcvByte4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte4.ForeColor = System.Drawing.Color.Black
        Me.RcvByte4.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvByte4.Location = New System.Drawing.Point(227, 105)
        Me.RcvByte4.Name = "RcvByte4"
        Me.RcvByte4.Size = New System.Drawing.Size(30, 21)
        Me.RcvByte4.TabIndex = 49
        Me.RcvByte4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte4.valrevexDisableBackColor = False
        Me.RcvByte4.valrevexDisableText = False
        Me.RcvByte4.valrevexDpName = "JvtRcvByte4"
        Me.RcvByte4.valrevexGrpIndex = 1
        '
        'Status4
        '
        Me.Status4.BackColor = System.Drawing.SystemColors.Control
        Me.Status4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status4.ForeColor = System.Drawing.Color.Black
        Me.Status4.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Status4.Location = New System.Drawing.Point(106, 105)
        Me.Status4.Name = "Status4"
        Me.Status4.Size = New System.Drawing.Size(74, 21)
        Me.Status4.TabIndex = 47
        Me.Status4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status4.valrevexDisableBackColor = False
        Me.Status4.valrevexDisableText = False
        Me.Status4.valrevexDpArrayIndex = 3
        Me.Status4.valrevexDpName = "JvtStatus"
        Me.Status4.valrevexGrpIndex = 1
        '
        'Vt4
        '
        Me.Vt4.BackColor = System.Drawing.SystemColors.Control
        Me.Vt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt4.ForeColor = System.Drawing.Color.Black
        Me.Vt4.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Vt4.Location = New System.Drawing.Point(70, 105)
        Me.Vt4.Name = "Vt4"
        Me.Vt4.Size = New System.Drawing.Size(36, 21)
        Me.Vt4.TabIndex = 46
        Me.Vt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt4.valrevexDisableBackColor = False
        Me.Vt4.valrevexDisableText = False
        Me.Vt4.valrevexDpArrayIndex = 3
        Me.Vt4.valrevexDpName = "JvtVt"
        Me.Vt4.valrevexGrpIndex = 1
        '
        'FCnt3
        '
        Me.FCnt3.BackColor = System.Drawing.SystemColors.Control
        Me.FCnt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FCnt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCnt3.ForeColor = System.Drawing.Color.Black
        Me.FCnt3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FCnt3.Location = New System.Drawing.Point(409, 84)
        Me.FCnt3.Name = "FCnt3"
        Me.FCnt3.Size = New System.Drawing.Size(44, 21)
        Me.FCnt3.TabIndex = 43
        Me.FCnt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FCnt3.valrevexDisableBackColor = False
        Me.FCnt3.valrevexDisableText = False
        Me.FCnt3.valrevexDpArrayIndex = 2
        Me.FCnt3.valrevexDpName = "Bip2FebeCount"
        Me.FCnt3.valrevexGrpIndex = 1
        '
        'LCnt3
        '
        Me.LCnt3.BackColor = System.Drawing.SystemColors.Control
        Me.LCnt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCnt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCnt3.ForeColor = System.Drawing.Color.Black
        Me.LCnt3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LCnt3.Location = New System.Drawing.Point(311, 84)
        Me.LCnt3.Name = "LCnt3"
        Me.LCnt3.Size = New System.Drawing.Size(44, 21)
        Me.LCnt3.TabIndex = 41
        Me.LCnt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCnt3.valrevexDisableBackColor = False
        Me.LCnt3.valrevexDisableText = False
        Me.LCnt3.valrevexDpArrayIndex = 2
        Me.LCnt3.valrevexDpName = "Bip2Count"
        Me.LCnt3.valrevexGrpIndex = 1
        '
        'FBer3
        '
        Me.FBer3.BackColor = System.Drawing.SystemColors.Control
        Me.FBer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FBer3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBer3.ForeColor = System.Drawing.Color.Black
        Me.FBer3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FBer3.Location = New System.Drawing.Point(355, 84)
        Me.FBer3.Name = "FBer3"
        Me.FBer3.Size = New System.Drawing.Size(54, 21)
        Me.FBer3.TabIndex = 42
        Me.FBer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FBer3.valrevexDisableBackColor = False
        Me.FBer3.valrevexDisableText = False
        Me.FBer3.valrevexDpArrayIndex = 2
        Me.FBer3.valrevexDpName = "Bip2FebeBer"
        Me.FBer3.valrevexGrpIndex = 1
        '
        'LBer3
        '
        Me.LBer3.BackColor = System.Drawing.SystemColors.Control
        Me.LBer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBer3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBer3.ForeColor = System.Drawing.Color.Black
        Me.LBer3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LBer3.Location = New System.Drawing.Point(257, 84)
        Me.LBer3.Name = "LBer3"
        Me.LBer3.Size = New System.Drawing.Size(54, 21)
        Me.LBer3.TabIndex = 40
        Me.LBer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBer3.valrevexDisableBackColor = False
        Me.LBer3.valrevexDisableText = False
        Me.LBer3.valrevexDpArrayIndex = 2
        Me.LBer3.valrevexDpName = "Bip2Ber"
        Me.LBer3.valrevexGrpIndex = 1
        '
        'RcvByte3
        '
        Me.RcvByte3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte3.ForeColor = System.Drawing.Color.Black
        Me.RcvByte3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvByte3.Location = New System.Drawing.Point(227, 84)
        Me.RcvByte3.Name = "RcvByte3"
        Me.RcvByte3.Size = New System.Drawing.Size(30, 21)
        Me.RcvByte3.TabIndex = 39
        Me.RcvByte3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte3.valrevexDisableBackColor = False
        Me.RcvByte3.valrevexDisableText = False
        Me.RcvByte3.valrevexDpName = "JvtRcvByte3"
        Me.RcvByte3.valrevexGrpIndex = 1
        '
        'Status3
        '
        Me.Status3.BackColor = System.Drawing.SystemColors.Control
        Me.Status3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status3.ForeColor = System.Drawing.Color.Black
        Me.Status3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Status3.Location = New System.Drawing.Point(106, 84)
        Me.Status3.Name = "Status3"
        Me.Status3.Size = New System.Drawing.Size(74, 21)
        Me.Status3.TabIndex = 37
        Me.Status3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status3.valrevexDisableBackColor = False
        Me.Status3.valrevexDisableText = False
        Me.Status3.valrevexDpArrayIndex = 2
        Me.Status3.valrevexDpName = "JvtStatus"
        Me.Status3.valrevexGrpIndex = 1
        '
        'Vt3
        '
        Me.Vt3.BackColor = System.Drawing.SystemColors.Control
        Me.Vt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt3.ForeColor = System.Drawing.Color.Black
        Me.Vt3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Vt3.Location = New System.Drawing.Point(70, 84)
        Me.Vt3.Name = "Vt3"
        Me.Vt3.Size = New System.Drawing.Size(36, 21)
        Me.Vt3.TabIndex = 36
        Me.Vt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt3.valrevexDisableBackColor = False
        Me.Vt3.valrevexDisableText = False
        Me.Vt3.valrevexDpArrayIndex = 2
        Me.Vt3.valrevexDpName = "JvtVt"
        Me.Vt3.valrevexGrpIndex = 1
        '
        'FCnt2
        '
        Me.FCnt2.BackColor = System.Drawing.SystemColors.Control
        Me.FCnt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FCnt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCnt2.ForeColor = System.Drawing.Color.Black
        Me.FCnt2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FCnt2.Location = New System.Drawing.Point(409, 63)
        Me.FCnt2.Name = "FCnt2"
        Me.FCnt2.Size = New System.Drawing.Size(44, 21)
        Me.FCnt2.TabIndex = 33
        Me.FCnt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FCnt2.valrevexDisableBackColor = False
        Me.FCnt2.valrevexDisableText = False
        Me.FCnt2.valrevexDpArrayIndex = 1
        Me.FCnt2.valrevexDpName = "Bip2FebeCount"
        Me.FCnt2.valrevexGrpIndex = 1
        '
        'LCnt2
        '
        Me.LCnt2.BackColor = System.Drawing.SystemColors.Control
        Me.LCnt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCnt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCnt2.ForeColor = System.Drawing.Color.Black
        Me.LCnt2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LCnt2.Location = New System.Drawing.Point(311, 63)
        Me.LCnt2.Name = "LCnt2"
        Me.LCnt2.Size = New System.Drawing.Size(44, 21)
        Me.LCnt2.TabIndex = 31
        Me.LCnt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCnt2.valrevexDisableBackColor = False
        Me.LCnt2.valrevexDisableText = False
        Me.LCnt2.valrevexDpArrayIndex = 1
        Me.LCnt2.valrevexDpName = "Bip2Count"
        Me.LCnt2.valrevexGrpIndex = 1
        '
        'FBer2
        '
        Me.FBer2.BackColor = System.Drawing.SystemColors.Control
        Me.FBer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FBer2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBer2.ForeColor = System.Drawing.Color.Black
        Me.FBer2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FBer2.Location = New System.Drawing.Point(355, 63)
        Me.FBer2.Name = "FBer2"
        Me.FBer2.Size = New System.Drawing.Size(54, 21)
        Me.FBer2.TabIndex = 32
        Me.FBer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FBer2.valrevexDisableBackColor = False
        Me.FBer2.valrevexDisableText = False
        Me.FBer2.valrevexDpArrayIndex = 1
        Me.FBer2.valrevexDpName = "Bip2FebeBer"
        Me.FBer2.valrevexGrpIndex = 1
        '
        'LBer2
        '
        Me.LBer2.BackColor = System.Drawing.SystemColors.Control
        Me.LBer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBer2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBer2.ForeColor = System.Drawing.Color.Black
        Me.LBer2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LBer2.Location = New System.Drawing.Point(257, 63)
        Me.LBer2.Name = "LBer2"
        Me.LBer2.Size = New System.Drawing.Size(54, 21)
        Me.LBer2.TabIndex = 30
        Me.LBer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBer2.valrevexDisableBackColor = False
        Me.LBer2.valrevexDisableText = False
        Me.LBer2.valrevexDpArrayIndex = 1
        Me.LBer2.valrevexDpName = "Bip2Ber"
        Me.LBer2.valrevexGrpIndex = 1
        '
        'RcvByte2
        '
        Me.RcvByte2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte2.ForeColor = System.Drawing.Color.Black
        Me.RcvByte2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvByte2.Location = New System.Drawing.Point(227, 63)
        Me.RcvByte2.Name = "RcvByte2"
        Me.RcvByte2.Size = New System.Drawing.Size(30, 21)
        Me.RcvByte2.TabIndex = 29
        Me.RcvByte2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte2.valrevexDisableBackColor = False
        Me.RcvByte2.valrevexDisableText = False
        Me.RcvByte2.valrevexDpName = "JvtRcvByte2"
        Me.RcvByte2.valrevexGrpIndex = 1
        '
        'Status2
        '
        Me.Status2.BackColor = System.Drawing.SystemColors.Control
        Me.Status2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status2.ForeColor = System.Drawing.Color.Black
        Me.Status2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Status2.Location = New System.Drawing.Point(106, 63)
        Me.Status2.Name = "Status2"
        Me.Status2.Size = New System.Drawing.Size(74, 21)
        Me.Status2.TabIndex = 27
        Me.Status2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status2.valrevexDisableBackColor = False
        Me.Status2.valrevexDisableText = False
        Me.Status2.valrevexDpArrayIndex = 1
        Me.Status2.valrevexDpName = "JvtStatus"
        Me.Status2.valrevexGrpIndex = 1
        '
        'Vt2
        '
        Me.Vt2.BackColor = System.Drawing.SystemColors.Control
        Me.Vt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt2.ForeColor = System.Drawing.Color.Black
        Me.Vt2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Vt2.Location = New System.Drawing.Point(70, 63)
        Me.Vt2.Name = "Vt2"
        Me.Vt2.Size = New System.Drawing.Size(36, 21)
        Me.Vt2.TabIndex = 26
        Me.Vt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt2.valrevexDisableBackColor = False
        Me.Vt2.valrevexDisableText = False
        Me.Vt2.valrevexDpArrayIndex = 1
        Me.Vt2.valrevexDpName = "JvtVt"
        Me.Vt2.valrevexGrpIndex = 1
        '
        'FCnt1
        '
        Me.FCnt1.BackColor = System.Drawing.SystemColors.Control
        Me.FCnt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FCnt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCnt1.ForeColor = System.Drawing.Color.Black
        Me.FCnt1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FCnt1.Location = New System.Drawing.Point(409, 42)
        Me.FCnt1.Name = "FCnt1"
        Me.FCnt1.Size = New System.Drawing.Size(44, 21)
        Me.FCnt1.TabIndex = 23
        Me.FCnt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FCnt1.valrevexDisableBackColor = False
        Me.FCnt1.valrevexDisableText = False
        Me.FCnt1.valrevexDpName = "Bip2FebeCount"
        Me.FCnt1.valrevexGrpIndex = 1
        '
        'LCnt1
        '
        Me.LCnt1.BackColor = System.Drawing.SystemColors.Control
        Me.LCnt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCnt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCnt1.ForeColor = System.Drawing.Color.Black
        Me.LCnt1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LCnt1.Location = New System.Drawing.Point(311, 42)
        Me.LCnt1.Name = "LCnt1"
        Me.LCnt1.Size = New System.Drawing.Size(44, 21)
        Me.LCnt1.TabIndex = 21
        Me.LCnt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCnt1.valrevexDisableBackColor = False
        Me.LCnt1.valrevexDisableText = False
        Me.LCnt1.valrevexDpName = "Bip2Count"
        Me.LCnt1.valrevexGrpIndex = 1
        '
        'FBer1
        '
        Me.FBer1.BackColor = System.Drawing.SystemColors.Control
        Me.FBer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FBer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBer1.ForeColor = System.Drawing.Color.Black
        Me.FBer1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FBer1.Location = New System.Drawing.Point(355, 42)
        Me.FBer1.Name = "FBer1"
        Me.FBer1.Size = New System.Drawing.Size(54, 21)
        Me.FBer1.TabIndex = 22
        Me.FBer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FBer1.valrevexDisableBackColor = False
        Me.FBer1.valrevexDisableText = False
        Me.FBer1.valrevexDpName = "Bip2FebeBer"
        Me.FBer1.valrevexGrpIndex = 1
        '
        'LBer1
        '
        Me.LBer1.BackColor = System.Drawing.SystemColors.Control
        Me.LBer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBer1.ForeColor = System.Drawing.Color.Black
        Me.LBer1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LBer1.Location = New System.Drawing.Point(257, 42)
        Me.LBer1.Name = "LBer1"
        Me.LBer1.Size = New System.Drawing.Size(54, 21)
        Me.LBer1.TabIndex = 20
        Me.LBer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBer1.valrevexDisableBackColor = False
        Me.LBer1.valrevexDisableText = False
        Me.LBer1.valrevexDpName = "Bip2Ber"
        Me.LBer1.valrevexGrpIndex = 1
        '
        'RcvByte1
        '
        Me.RcvByte1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte1.ForeColor = System.Drawing.Color.Black
        Me.RcvByte1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvByte1.Location = New System.Drawing.Point(227, 42)
        Me.RcvByte1.Name = "RcvByte1"
        Me.RcvByte1.Size = New System.Drawing.Size(30, 21)
        Me.RcvByte1.TabIndex = 19
        Me.RcvByte1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte1.valrevexDisableBackColor = False
        Me.RcvByte1.valrevexDisableText = False
        Me.RcvByte1.valrevexDpName = "JvtRcvByte1"
        Me.RcvByte1.valrevexGrpIndex = 1
        '
        'Status1
        '
        Me.Status1.BackColor = System.Drawing.SystemColors.Control
        Me.Status1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status1.ForeColor = System.Drawing.Color.Black
        Me.Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Status1.Location = New System.Drawing.Point(106, 42)
        Me.Status1.Name = "Status1"
        Me.Status1.Size = New System.Drawing.Size(74, 21)
        Me.Status1.TabIndex = 17
        Me.Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status1.valrevexDisableBackColor = False
        Me.Status1.valrevexDisableText = False
        Me.Status1.valrevexDpName = "JvtStatus"
        Me.Status1.valrevexGrpIndex = 1
        '
        'Vt1
        '
        Me.Vt1.BackColor = System.Drawing.SystemColors.Control
        Me.Vt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt1.ForeColor = System.Drawing.Color.Black
        Me.Vt1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Vt1.Location = New System.Drawing.Point(70, 42)
        Me.Vt1.Name = "Vt1"
        Me.Vt1.Size = New System.Drawing.Size(36, 21)
        Me.Vt1.TabIndex = 16
        Me.Vt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt1.valrevexDisableBackColor = False
        Me.Vt1.valrevexDisableText = False
        Me.Vt1.valrevexDpName = "JvtVt"
        Me.Vt1.valrevexGrpIndex = 1
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(355, 10)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(98, 16)
        Me.lbl3.TabIndex = 11
        Me.lbl3.Text = "Far-End Errors"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(257, 10)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(98, 16)
        Me.lbl2.TabIndex = 8
        Me.lbl2.Text = "Local Errors"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(180, 10)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(71, 16)
        Me.lbl1.TabIndex = 5
        Me.lbl1.Text = "Test"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFCnt
        '
        Me.lblFCnt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFCnt.Location = New System.Drawing.Point(409, 26)
        Me.lblFCnt.Name = "lblFCnt"
        Me.lblFCnt.Size = New System.Drawing.Size(44, 16)
        Me.lblFCnt.TabIndex = 13
        Me.lblFCnt.Text = "CV"
    End Sub
End Class
