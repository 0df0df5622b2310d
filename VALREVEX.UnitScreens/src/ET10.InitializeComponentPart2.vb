Partial Public Class ET10
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.rstBerAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rstBerAll.ForeColor = System.Drawing.Color.Black
        Me.rstBerAll.Location = New System.Drawing.Point(355, 192)
        Me.rstBerAll.Name = "rstBerAll"
        Me.rstBerAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rstBerAll.Size = New System.Drawing.Size(100, 22)
        Me.rstBerAll.TabIndex = 86
        Me.rstBerAll.Text = "Clear CV Counts"
        Me.rstBerAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rstBerAll.valrevexDisableBackColor = False
        Me.rstBerAll.valrevexDisableText = False
        Me.rstBerAll.valrevexDpName = "rstBip2All"
        Me.rstBerAll.valrevexGrpIndex = 1
        Me.rstBerAll.Visible = True
        '
        'XmtTest7
        '
        Me.XmtTest7.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest7.ForeColor = System.Drawing.Color.Black
        Me.XmtTest7.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest7.ItemHeight = 13
        Me.XmtTest7.Location = New System.Drawing.Point(180, 168)
        Me.XmtTest7.MaxDropDownItems = 15
        Me.XmtTest7.Name = "XmtTest7"
        Me.XmtTest7.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest7.TabIndex = 78
        Me.XmtTest7.valrevexDisableText = False
        Me.XmtTest7.valrevexDpAdditionalValue = ""
        Me.XmtTest7.valrevexDpMax = 7
        Me.XmtTest7.valrevexDpMin = 1
        Me.XmtTest7.valrevexDpName = "JvtXmtByte"
        Me.XmtTest7.valrevexGrpIndex = 1
        '
        'XmtTest6
        '
        Me.XmtTest6.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest6.ForeColor = System.Drawing.Color.Black
        Me.XmtTest6.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest6.ItemHeight = 13
        Me.XmtTest6.Location = New System.Drawing.Point(180, 147)
        Me.XmtTest6.MaxDropDownItems = 15
        Me.XmtTest6.Name = "XmtTest6"
        Me.XmtTest6.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest6.TabIndex = 68
        Me.XmtTest6.valrevexDisableText = False
        Me.XmtTest6.valrevexDpAdditionalValue = ""
        Me.XmtTest6.valrevexDpMax = 7
        Me.XmtTest6.valrevexDpMin = 1
        Me.XmtTest6.valrevexDpName = "JvtXmtByte"
        Me.XmtTest6.valrevexGrpIndex = 1
        '
        'XmtTest5
        '
        Me.XmtTest5.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest5.ForeColor = System.Drawing.Color.Black
        Me.XmtTest5.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest5.ItemHeight = 13
        Me.XmtTest5.Location = New System.Drawing.Point(180, 126)
        Me.XmtTest5.MaxDropDownItems = 15
        Me.XmtTest5.Name = "XmtTest5"
        Me.XmtTest5.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest5.TabIndex = 58
        Me.XmtTest5.valrevexDisableText = False
        Me.XmtTest5.valrevexDpAdditionalValue = ""
        Me.XmtTest5.valrevexDpMax = 7
        Me.XmtTest5.valrevexDpMin = 1
        Me.XmtTest5.valrevexDpName = "JvtXmtByte"
        Me.XmtTest5.valrevexGrpIndex = 1
        '
        'XmtTest4
        '
        Me.XmtTest4.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest4.ForeColor = System.Drawing.Color.Black
        Me.XmtTest4.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest4.ItemHeight = 13
        Me.XmtTest4.Location = New System.Drawing.Point(180, 105)
        Me.XmtTest4.MaxDropDownItems = 15
        Me.XmtTest4.Name = "XmtTest4"
        Me.XmtTest4.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest4.TabIndex = 48
        Me.XmtTest4.valrevexDisableText = False
        Me.XmtTest4.valrevexDpAdditionalValue = ""
        Me.XmtTest4.valrevexDpMax = 7
        Me.XmtTest4.valrevexDpMin = 1
        Me.XmtTest4.valrevexDpName = "JvtXmtByte"
        Me.XmtTest4.valrevexGrpIndex = 1
        '
        'XmtTest3
        '
        Me.XmtTest3.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest3.ForeColor = System.Drawing.Color.Black
        Me.XmtTest3.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest3.ItemHeight = 13
        Me.XmtTest3.Location = New System.Drawing.Point(180, 84)
        Me.XmtTest3.MaxDropDownItems = 15
        Me.XmtTest3.Name = "XmtTest3"
        Me.XmtTest3.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest3.TabIndex = 38
        Me.XmtTest3.valrevexDisableText = False
        Me.XmtTest3.valrevexDpAdditionalValue = ""
        Me.XmtTest3.valrevexDpMax = 7
        Me.XmtTest3.valrevexDpMin = 1
        Me.XmtTest3.valrevexDpName = "JvtXmtByte"
        Me.XmtTest3.valrevexGrpIndex = 1
        '
        'XmtTest2
        '
        Me.XmtTest2.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest2.ForeColor = System.Drawing.Color.Black
        Me.XmtTest2.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest2.ItemHeight = 13
        Me.XmtTest2.Location = New System.Drawing.Point(180, 63)
        Me.XmtTest2.MaxDropDownItems = 15
        Me.XmtTest2.Name = "XmtTest2"
        Me.XmtTest2.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest2.TabIndex = 28
        Me.XmtTest2.valrevexDisableText = False
        Me.XmtTest2.valrevexDpAdditionalValue = ""
        Me.XmtTest2.valrevexDpMax = 7
        Me.XmtTest2.valrevexDpMin = 1
        Me.XmtTest2.valrevexDpName = "JvtXmtByte"
        Me.XmtTest2.valrevexGrpIndex = 1
        '
        'XmtTest1
        '
        Me.XmtTest1.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTest1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTest1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTest1.ForeColor = System.Drawing.Color.Black
        Me.XmtTest1.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTest1.ItemHeight = 13
        Me.XmtTest1.Location = New System.Drawing.Point(180, 42)
        Me.XmtTest1.MaxDropDownItems = 15
        Me.XmtTest1.Name = "XmtTest1"
        Me.XmtTest1.Size = New System.Drawing.Size(47, 21)
        Me.XmtTest1.TabIndex = 18
        Me.XmtTest1.valrevexDisableText = False
        Me.XmtTest1.valrevexDpAdditionalValue = ""
        Me.XmtTest1.valrevexDpMax = 7
        Me.XmtTest1.valrevexDpMin = 1
        Me.XmtTest1.valrevexDpName = "JvtXmtByte"
        Me.XmtTest1.valrevexGrpIndex = 1
        '
        'Thresh
        '
        Me.Thresh.BackColor = System.Drawing.SystemColors.Window
        Me.Thresh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Thresh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thresh.ForeColor = System.Drawing.Color.Black
        Me.Thresh.FormatToType = valrevexComboBox.FormatType.None
        Me.Thresh.ItemHeight = 13
        Me.Thresh.Location = New System.Drawing.Point(257, 193)
        Me.Thresh.MaxDropDownItems = 15
        Me.Thresh.Name = "Thresh"
        Me.Thresh.Size = New System.Drawing.Size(72, 21)
        Me.Thresh.TabIndex = 85
        Me.Thresh.valrevexDisableText = False
        Me.Thresh.valrevexDpAdditionalValue = ""
        Me.Thresh.valrevexDpMax = 7
        Me.Thresh.valrevexDpMin = 1
        Me.Thresh.valrevexDpName = "Bip2Threshold"
        Me.Thresh.valrevexGrpIndex = 1
        '
        'FCnt7
        '
        Me.FCnt7.BackColor = System.Drawing.SystemColors.Control
        Me.FCnt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FCnt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCnt7.ForeColor = System.Drawing.Color.Black
        Me.FCnt7.FormatToType = valrevexLabel.FormatType.Int
        Me.FCnt7.Location = New System.Drawing.Point(409, 168)
        Me.FCnt7.Name = "FCnt7"
        Me.FCnt7.Size = New System.Drawing.Size(44, 21)
        Me.FCnt7.TabIndex = 83
        Me.FCnt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FCnt7.valrevexDisableBackColor = False
        Me.FCnt7.valrevexDisableText = False
        Me.FCnt7.valrevexDpArrayIndex = 6
        Me.FCnt7.valrevexDpName = "Bip2FebeCount"
        Me.FCnt7.valrevexGrpIndex = 1
        '
        'LCnt7
        '
        Me.LCnt7.BackColor = System.Drawing.SystemColors.Control
        Me.LCnt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCnt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCnt7.ForeColor = System.Drawing.Color.Black
        Me.LCnt7.FormatToType = valrevexLabel.FormatType.Int
        Me.LCnt7.Location = New System.Drawing.Point(311, 168)
        Me.LCnt7.Name = "LCnt7"
        Me.LCnt7.Size = New System.Drawing.Size(44, 21)
        Me.LCnt7.TabIndex = 81
        Me.LCnt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCnt7.valrevexDisableBackColor = False
        Me.LCnt7.valrevexDisableText = False
        Me.LCnt7.valrevexDpArrayIndex = 6
        Me.LCnt7.valrevexDpName = "Bip2Count"
        Me.LCnt7.valrevexGrpIndex = 1
        '
        'FBer7
        '
        Me.FBer7.BackColor = System.Drawing.SystemColors.Control
        Me.FBer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FBer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBer7.ForeColor = System.Drawing.Color.Black
        Me.FBer7.FormatToType = valrevexLabel.FormatType.Int
        Me.FBer7.Location = New System.Drawing.Point(355, 168)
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
        Me.LBer7.FormatToType = valrevexLabel.FormatType.Int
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
        Me.RcvByte7.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Status7.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Vt7.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FCnt6.FormatToType = valrevexLabel.FormatType.Int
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
        Me.LCnt6.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FBer6.FormatToType = valrevexLabel.FormatType.Int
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
        Me.LBer6.FormatToType = valrevexLabel.FormatType.Int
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
        Me.RcvByte6.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Status6.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Vt6.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FCnt5.FormatToType = valrevexLabel.FormatType.Int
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
        Me.LCnt5.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FBer5.FormatToType = valrevexLabel.FormatType.Int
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
        Me.LBer5.FormatToType = valrevexLabel.FormatType.Int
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
        Me.RcvByte5.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Status5.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Vt5.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FCnt4.FormatToType = valrevexLabel.FormatType.Int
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
        Me.LCnt4.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FBer4.FormatToType = valrevexLabel.FormatType.Int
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
        Me.LBer4.FormatToType = valrevexLabel.FormatType.Int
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
        Me.RcvByte4.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Status4.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Vt4.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FCnt3.FormatToType = valrevexLabel.FormatType.Int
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
        Me.LCnt3.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FBer3.FormatToType = valrevexLabel.FormatType.Int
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
        Me.LBer3.FormatToType = valrevexLabel.FormatType.Int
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
        Me.RcvByte3.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Status3.FormatToType = valrevexLabel.FormatType.Int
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
        Me.Vt3.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FCnt2.FormatToType = valrevexLabel.FormatType.Int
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
        Me.LCnt2.FormatToType = valrevexLabel.FormatType.Int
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
        Me.FBer2.FormatToType = valrevexLabel.FormatType.Int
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
    End Sub
End Class
