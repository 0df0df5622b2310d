Partial Public Class Evolution2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblVtStatus34
        '
        Me.lblVtStatus34.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus34.Location = New System.Drawing.Point(1, 117)
        Me.lblVtStatus34.Name = "lblVtStatus34"
        Me.lblVtStatus34.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus34.TabIndex = 459
        Me.lblVtStatus34.Tag = "34"
        Me.lblVtStatus34.Text = "#34"
        Me.lblVtStatus34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus55
        '
        Me.lblVtStatus55.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus55.Location = New System.Drawing.Point(154, 257)
        Me.lblVtStatus55.Name = "lblVtStatus55"
        Me.lblVtStatus55.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus55.TabIndex = 540
        Me.lblVtStatus55.Tag = "55"
        Me.lblVtStatus55.Text = "#55"
        Me.lblVtStatus55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus40
        '
        Me.lblVtStatus40.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus40.Location = New System.Drawing.Point(1, 237)
        Me.lblVtStatus40.Name = "lblVtStatus40"
        Me.lblVtStatus40.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus40.TabIndex = 458
        Me.lblVtStatus40.Tag = "40"
        Me.lblVtStatus40.Text = "#40"
        Me.lblVtStatus40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus49
        '
        Me.lblVtStatus49.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus49.Location = New System.Drawing.Point(154, 137)
        Me.lblVtStatus49.Name = "lblVtStatus49"
        Me.lblVtStatus49.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus49.TabIndex = 539
        Me.lblVtStatus49.Tag = "49"
        Me.lblVtStatus49.Text = "#49"
        Me.lblVtStatus49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus35
        '
        Me.lblVtStatus35.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus35.Location = New System.Drawing.Point(1, 137)
        Me.lblVtStatus35.Name = "lblVtStatus35"
        Me.lblVtStatus35.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus35.TabIndex = 451
        Me.lblVtStatus35.Tag = "35"
        Me.lblVtStatus35.Text = "#35"
        Me.lblVtStatus35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus54
        '
        Me.lblVtStatus54.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus54.Location = New System.Drawing.Point(154, 237)
        Me.lblVtStatus54.Name = "lblVtStatus54"
        Me.lblVtStatus54.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus54.TabIndex = 544
        Me.lblVtStatus54.Tag = "54"
        Me.lblVtStatus54.Text = "#54"
        Me.lblVtStatus54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus41
        '
        Me.lblVtStatus41.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus41.Location = New System.Drawing.Point(1, 257)
        Me.lblVtStatus41.Name = "lblVtStatus41"
        Me.lblVtStatus41.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus41.TabIndex = 452
        Me.lblVtStatus41.Tag = "41"
        Me.lblVtStatus41.Text = "#41"
        Me.lblVtStatus41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus48
        '
        Me.lblVtStatus48.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus48.Location = New System.Drawing.Point(154, 117)
        Me.lblVtStatus48.Name = "lblVtStatus48"
        Me.lblVtStatus48.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus48.TabIndex = 545
        Me.lblVtStatus48.Tag = "48"
        Me.lblVtStatus48.Text = "#48"
        Me.lblVtStatus48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus32
        '
        Me.lblVtStatus32.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus32.Location = New System.Drawing.Point(1, 77)
        Me.lblVtStatus32.Name = "lblVtStatus32"
        Me.lblVtStatus32.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus32.TabIndex = 457
        Me.lblVtStatus32.Tag = "32"
        Me.lblVtStatus32.Text = "#32"
        Me.lblVtStatus32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus51
        '
        Me.lblVtStatus51.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus51.Location = New System.Drawing.Point(154, 177)
        Me.lblVtStatus51.Name = "lblVtStatus51"
        Me.lblVtStatus51.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus51.TabIndex = 538
        Me.lblVtStatus51.Tag = "51"
        Me.lblVtStatus51.Text = "#51"
        Me.lblVtStatus51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus38
        '
        Me.lblVtStatus38.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus38.Location = New System.Drawing.Point(1, 197)
        Me.lblVtStatus38.Name = "lblVtStatus38"
        Me.lblVtStatus38.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus38.TabIndex = 461
        Me.lblVtStatus38.Tag = "38"
        Me.lblVtStatus38.Text = "#38"
        Me.lblVtStatus38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus45
        '
        Me.lblVtStatus45.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus45.Location = New System.Drawing.Point(154, 57)
        Me.lblVtStatus45.Name = "lblVtStatus45"
        Me.lblVtStatus45.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus45.TabIndex = 537
        Me.lblVtStatus45.Tag = "45"
        Me.lblVtStatus45.Text = "#45"
        Me.lblVtStatus45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus36
        '
        Me.lblVtStatus36.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus36.Location = New System.Drawing.Point(1, 157)
        Me.lblVtStatus36.Name = "lblVtStatus36"
        Me.lblVtStatus36.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus36.TabIndex = 456
        Me.lblVtStatus36.Tag = "36"
        Me.lblVtStatus36.Text = "#36"
        Me.lblVtStatus36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus53
        '
        Me.lblVtStatus53.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus53.Location = New System.Drawing.Point(154, 217)
        Me.lblVtStatus53.Name = "lblVtStatus53"
        Me.lblVtStatus53.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus53.TabIndex = 536
        Me.lblVtStatus53.Tag = "53"
        Me.lblVtStatus53.Text = "#53"
        Me.lblVtStatus53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus42
        '
        Me.lblVtStatus42.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus42.Location = New System.Drawing.Point(1, 277)
        Me.lblVtStatus42.Name = "lblVtStatus42"
        Me.lblVtStatus42.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus42.TabIndex = 455
        Me.lblVtStatus42.Tag = "42"
        Me.lblVtStatus42.Text = "#42"
        Me.lblVtStatus42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus47
        '
        Me.lblVtStatus47.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus47.Location = New System.Drawing.Point(154, 97)
        Me.lblVtStatus47.Name = "lblVtStatus47"
        Me.lblVtStatus47.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus47.TabIndex = 535
        Me.lblVtStatus47.Tag = "47"
        Me.lblVtStatus47.Text = "#47"
        Me.lblVtStatus47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CbwStatus30
        '
        Me.CbwStatus30.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus30.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus30.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus30.Location = New System.Drawing.Point(80, 37)
        Me.CbwStatus30.Name = "CbwStatus30"
        Me.CbwStatus30.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus30.TabIndex = 463
        Me.CbwStatus30.Text = "-"
        Me.CbwStatus30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus30.valrevexDisableBackColor = False
        Me.CbwStatus30.valrevexDisableText = False
        Me.CbwStatus30.valrevexDpName = "VtCbwStatusR2"
        Me.CbwStatus30.valrevexGrpIndex = CType(2, Short)
        '
        'lblVtStatus44
        '
        Me.lblVtStatus44.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus44.Location = New System.Drawing.Point(154, 37)
        Me.lblVtStatus44.Name = "lblVtStatus44"
        Me.lblVtStatus44.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus44.TabIndex = 546
        Me.lblVtStatus44.Tag = "44"
        Me.lblVtStatus44.Text = "#44"
        Me.lblVtStatus44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWanStatusCol3
        '
        Me.lblWanStatusCol3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanStatusCol3.Location = New System.Drawing.Point(40, 1)
        Me.lblWanStatusCol3.Name = "lblWanStatusCol3"
        Me.lblWanStatusCol3.Size = New System.Drawing.Size(41, 14)
        Me.lblWanStatusCol3.TabIndex = 444
        Me.lblWanStatusCol3.Text = "WAN"
        Me.lblWanStatusCol3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVtStatus43
        '
        Me.lblVtStatus43.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus43.Location = New System.Drawing.Point(154, 17)
        Me.lblVtStatus43.Name = "lblVtStatus43"
        Me.lblVtStatus43.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus43.TabIndex = 534
        Me.lblVtStatus43.Tag = "43"
        Me.lblVtStatus43.Text = "#43"
        Me.lblVtStatus43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WanStatus29
        '
        Me.WanStatus29.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus29.ForeColor = System.Drawing.Color.Black
        Me.WanStatus29.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus29.Location = New System.Drawing.Point(40, 17)
        Me.WanStatus29.Name = "WanStatus29"
        Me.WanStatus29.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus29.TabIndex = 453
        Me.WanStatus29.Text = "-"
        Me.WanStatus29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus29.valrevexDisableBackColor = False
        Me.WanStatus29.valrevexDisableText = False
        Me.WanStatus29.valrevexDpName = "VtWanStatusR1"
        Me.WanStatus29.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus56
        '
        Me.WanStatus56.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus56.ForeColor = System.Drawing.Color.Black
        Me.WanStatus56.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus56.Location = New System.Drawing.Point(192, 277)
        Me.WanStatus56.Name = "WanStatus56"
        Me.WanStatus56.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus56.TabIndex = 532
        Me.WanStatus56.Text = "-"
        Me.WanStatus56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus56.valrevexDisableBackColor = False
        Me.WanStatus56.valrevexDisableText = False
        Me.WanStatus56.valrevexDpName = "VtWanStatusR28"
        Me.WanStatus56.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus30
        '
        Me.WanStatus30.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus30.ForeColor = System.Drawing.Color.Black
        Me.WanStatus30.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus30.Location = New System.Drawing.Point(40, 37)
        Me.WanStatus30.Name = "WanStatus30"
        Me.WanStatus30.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus30.TabIndex = 462
        Me.WanStatus30.Text = "-"
        Me.WanStatus30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus30.valrevexDisableBackColor = False
        Me.WanStatus30.valrevexDisableText = False
        Me.WanStatus30.valrevexDpName = "VtWanStatusR2"
        Me.WanStatus30.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus55
        '
        Me.WanStatus55.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus55.ForeColor = System.Drawing.Color.Black
        Me.WanStatus55.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus55.Location = New System.Drawing.Point(192, 257)
        Me.WanStatus55.Name = "WanStatus55"
        Me.WanStatus55.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus55.TabIndex = 530
        Me.WanStatus55.Text = "-"
        Me.WanStatus55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus55.valrevexDisableBackColor = False
        Me.WanStatus55.valrevexDisableText = False
        Me.WanStatus55.valrevexDpName = "VtWanStatusR27"
        Me.WanStatus55.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus31
        '
        Me.CbwStatus31.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus31.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus31.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus31.Location = New System.Drawing.Point(80, 57)
        Me.CbwStatus31.Name = "CbwStatus31"
        Me.CbwStatus31.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus31.TabIndex = 466
        Me.CbwStatus31.Text = "-"
        Me.CbwStatus31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus31.valrevexDisableBackColor = False
        Me.CbwStatus31.valrevexDisableText = False
        Me.CbwStatus31.valrevexDpName = "VtCbwStatusR3"
        Me.CbwStatus31.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus56
        '
        Me.CbwStatus56.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus56.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus56.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus56.Location = New System.Drawing.Point(232, 277)
        Me.CbwStatus56.Name = "CbwStatus56"
        Me.CbwStatus56.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus56.TabIndex = 533
        Me.CbwStatus56.Text = "-"
        Me.CbwStatus56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus56.valrevexDisableBackColor = False
        Me.CbwStatus56.valrevexDisableText = False
        Me.CbwStatus56.valrevexDpName = "VtCbwStatusR28"
        Me.CbwStatus56.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus32
        '
        Me.CbwStatus32.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus32.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus32.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus32.Location = New System.Drawing.Point(80, 77)
        Me.CbwStatus32.Name = "CbwStatus32"
        Me.CbwStatus32.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus32.TabIndex = 468
        Me.CbwStatus32.Text = "-"
        Me.CbwStatus32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus32.valrevexDisableBackColor = False
        Me.CbwStatus32.valrevexDisableText = False
        Me.CbwStatus32.valrevexDpName = "VtCbwStatusR4"
        Me.CbwStatus32.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus55
        '
        Me.CbwStatus55.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus55.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus55.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus55.Location = New System.Drawing.Point(232, 257)
        Me.CbwStatus55.Name = "CbwStatus55"
        Me.CbwStatus55.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus55.TabIndex = 531
        Me.CbwStatus55.Text = "-"
        Me.CbwStatus55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus55.valrevexDisableBackColor = False
        Me.CbwStatus55.valrevexDisableText = False
        Me.CbwStatus55.valrevexDpName = "VtCbwStatusR27"
        Me.CbwStatus55.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus31
        '
        Me.WanStatus31.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus31.ForeColor = System.Drawing.Color.Black
        Me.WanStatus31.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus31.Location = New System.Drawing.Point(40, 57)
        Me.WanStatus31.Name = "WanStatus31"
        Me.WanStatus31.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus31.TabIndex = 465
        Me.WanStatus31.Text = "-"
        Me.WanStatus31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus31.valrevexDisableBackColor = False
        Me.WanStatus31.valrevexDisableText = False
        Me.WanStatus31.valrevexDpName = "VtWanStatusR3"
        Me.WanStatus31.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus54
        '
        Me.WanStatus54.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus54.ForeColor = System.Drawing.Color.Black
        Me.WanStatus54.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus54.Location = New System.Drawing.Point(192, 237)
        Me.WanStatus54.Name = "WanStatus54"
        Me.WanStatus54.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus54.TabIndex = 528
        Me.WanStatus54.Text = "-"
        Me.WanStatus54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus54.valrevexDisableBackColor = False
        Me.WanStatus54.valrevexDisableText = False
        Me.WanStatus54.valrevexDpName = "VtWanStatusR26"
        Me.WanStatus54.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus32
        '
        Me.WanStatus32.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus32.ForeColor = System.Drawing.Color.Black
        Me.WanStatus32.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus32.Location = New System.Drawing.Point(40, 77)
        Me.WanStatus32.Name = "WanStatus32"
        Me.WanStatus32.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus32.TabIndex = 467
        Me.WanStatus32.Text = "-"
        Me.WanStatus32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus32.valrevexDisableBackColor = False
        Me.WanStatus32.valrevexDisableText = False
        Me.WanStatus32.valrevexDpName = "VtWanStatusR4"
        Me.WanStatus32.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus53
        '
        Me.WanStatus53.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus53.ForeColor = System.Drawing.Color.Black
        Me.WanStatus53.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus53.Location = New System.Drawing.Point(192, 217)
        Me.WanStatus53.Name = "WanStatus53"
        Me.WanStatus53.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus53.TabIndex = 526
        Me.WanStatus53.Text = "-"
        Me.WanStatus53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus53.valrevexDisableBackColor = False
        Me.WanStatus53.valrevexDisableText = False
        Me.WanStatus53.valrevexDpName = "VtWanStatusR25"
        Me.WanStatus53.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus33
        '
        Me.CbwStatus33.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus33.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus33.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus33.Location = New System.Drawing.Point(80, 97)
        Me.CbwStatus33.Name = "CbwStatus33"
        Me.CbwStatus33.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus33.TabIndex = 470
        Me.CbwStatus33.Text = "-"
        Me.CbwStatus33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus33.valrevexDisableBackColor = False
        Me.CbwStatus33.valrevexDisableText = False
        Me.CbwStatus33.valrevexDpName = "VtCbwStatusR5"
        Me.CbwStatus33.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus54
        '
        Me.CbwStatus54.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus54.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus54.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus54.Location = New System.Drawing.Point(232, 237)
        Me.CbwStatus54.Name = "CbwStatus54"
        Me.CbwStatus54.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus54.TabIndex = 529
        Me.CbwStatus54.Text = "-"
        Me.CbwStatus54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus54.valrevexDisableBackColor = False
        Me.CbwStatus54.valrevexDisableText = False
        Me.CbwStatus54.valrevexDpName = "VtCbwStatusR26"
        Me.CbwStatus54.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus34
        '
        Me.CbwStatus34.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus34.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus34.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus34.Location = New System.Drawing.Point(80, 117)
        Me.CbwStatus34.Name = "CbwStatus34"
        Me.CbwStatus34.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus34.TabIndex = 472
        Me.CbwStatus34.Text = "-"
        Me.CbwStatus34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus34.valrevexDisableBackColor = False
        Me.CbwStatus34.valrevexDisableText = False
        Me.CbwStatus34.valrevexDpName = "VtCbwStatusR6"
        Me.CbwStatus34.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus53
        '
        Me.CbwStatus53.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus53.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus53.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus53.Location = New System.Drawing.Point(232, 217)
        Me.CbwStatus53.Name = "CbwStatus53"
        Me.CbwStatus53.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus53.TabIndex = 527
        Me.CbwStatus53.Text = "-"
        Me.CbwStatus53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus53.valrevexDisableBackColor = False
        Me.CbwStatus53.valrevexDisableText = False
        Me.CbwStatus53.valrevexDpName = "VtCbwStatusR25"
        Me.CbwStatus53.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus33
        '
        Me.WanStatus33.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus33.ForeColor = System.Drawing.Color.Black
        Me.WanStatus33.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus33.Location = New System.Drawing.Point(40, 97)
        Me.WanStatus33.Name = "WanStatus33"
        Me.WanStatus33.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus33.TabIndex = 469
        Me.WanStatus33.Text = "-"
        Me.WanStatus33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus33.valrevexDisableBackColor = False
        Me.WanStatus33.valrevexDisableText = False
        Me.WanStatus33.valrevexDpName = "VtWanStatusR5"
        Me.WanStatus33.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus52
        '
        Me.WanStatus52.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus52.ForeColor = System.Drawing.Color.Black
        Me.WanStatus52.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus52.Location = New System.Drawing.Point(192, 197)
        Me.WanStatus52.Name = "WanStatus52"
        Me.WanStatus52.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus52.TabIndex = 524
        Me.WanStatus52.Text = "-"
        Me.WanStatus52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus52.valrevexDisableBackColor = False
        Me.WanStatus52.valrevexDisableText = False
        Me.WanStatus52.valrevexDpName = "VtWanStatusR24"
        Me.WanStatus52.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus34
        '
        Me.WanStatus34.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus34.ForeColor = System.Drawing.Color.Black
        Me.WanStatus34.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus34.Location = New System.Drawing.Point(40, 117)
        Me.WanStatus34.Name = "WanStatus34"
        Me.WanStatus34.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus34.TabIndex = 471
        Me.WanStatus34.Text = "-"
        Me.WanStatus34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus34.valrevexDisableBackColor = False
        Me.WanStatus34.valrevexDisableText = False
        Me.WanStatus34.valrevexDpName = "VtWanStatusR6"
        Me.WanStatus34.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus51
        '
        Me.WanStatus51.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus51.ForeColor = System.Drawing.Color.Black
        Me.WanStatus51.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus51.Location = New System.Drawing.Point(192, 177)
        Me.WanStatus51.Name = "WanStatus51"
        Me.WanStatus51.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus51.TabIndex = 522
        Me.WanStatus51.Text = "-"
        Me.WanStatus51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus51.valrevexDisableBackColor = False
        Me.WanStatus51.valrevexDisableText = False
        Me.WanStatus51.valrevexDpName = "VtWanStatusR23"
        Me.WanStatus51.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus35
        '
        Me.CbwStatus35.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus35.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus35.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus35.Location = New System.Drawing.Point(80, 137)
        Me.CbwStatus35.Name = "CbwStatus35"
        Me.CbwStatus35.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus35.TabIndex = 474
        Me.CbwStatus35.Text = "-"
        Me.CbwStatus35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus35.valrevexDisableBackColor = False
        Me.CbwStatus35.valrevexDisableText = False
        Me.CbwStatus35.valrevexDpName = "VtCbwStatusR7"
        Me.CbwStatus35.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus52
        '
        Me.CbwStatus52.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus52.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus52.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus52.Location = New System.Drawing.Point(232, 197)
        Me.CbwStatus52.Name = "CbwStatus52"
        Me.CbwStatus52.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus52.TabIndex = 525
        Me.CbwStatus52.Text = "-"
        Me.CbwStatus52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus52.valrevexDisableBackColor = False
        Me.CbwStatus52.valrevexDisableText = False
        Me.CbwStatus52.valrevexDpName = "VtCbwStatusR24"
        Me.CbwStatus52.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus36
        '
        Me.CbwStatus36.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus36.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus36.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus36.Location = New System.Drawing.Point(80, 157)
        Me.CbwStatus36.Name = "CbwStatus36"
        Me.CbwStatus36.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus36.TabIndex = 476
        Me.CbwStatus36.Text = "-"
        Me.CbwStatus36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus36.valrevexDisableBackColor = False
        Me.CbwStatus36.valrevexDisableText = False
        Me.CbwStatus36.valrevexDpName = "VtCbwStatusR8"
        Me.CbwStatus36.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus51
        '
        Me.CbwStatus51.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus51.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus51.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus51.Location = New System.Drawing.Point(232, 177)
        Me.CbwStatus51.Name = "CbwStatus51"
        Me.CbwStatus51.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus51.TabIndex = 523
        Me.CbwStatus51.Text = "-"
        Me.CbwStatus51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus51.valrevexDisableBackColor = False
        Me.CbwStatus51.valrevexDisableText = False
        Me.CbwStatus51.valrevexDpName = "VtCbwStatusR23"
        Me.CbwStatus51.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus35
        '
        Me.WanStatus35.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus35.ForeColor = System.Drawing.Color.Black
        Me.WanStatus35.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus35.Location = New System.Drawing.Point(40, 137)
        Me.WanStatus35.Name = "WanStatus35"
        Me.WanStatus35.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus35.TabIndex = 473
        Me.WanStatus35.Text = "-"
        Me.WanStatus35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus35.valrevexDisableBackColor = False
        Me.WanStatus35.valrevexDisableText = False
        Me.WanStatus35.valrevexDpName = "VtWanStatusR7"
        Me.WanStatus35.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus50
        '
        Me.WanStatus50.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus50.ForeColor = System.Drawing.Color.Black
        Me.WanStatus50.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus50.Location = New System.Drawing.Point(192, 157)
        Me.WanStatus50.Name = "WanStatus50"
        Me.WanStatus50.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus50.TabIndex = 520
        Me.WanStatus50.Text = "-"
        Me.WanStatus50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus50.valrevexDisableBackColor = False
        Me.WanStatus50.valrevexDisableText = False
        Me.WanStatus50.valrevexDpName = "VtWanStatusR22"
        Me.WanStatus50.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus36
        '
        Me.WanStatus36.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus36.ForeColor = System.Drawing.Color.Black
        Me.WanStatus36.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus36.Location = New System.Drawing.Point(40, 157)
        Me.WanStatus36.Name = "WanStatus36"
        Me.WanStatus36.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus36.TabIndex = 475
        Me.WanStatus36.Text = "-"
        Me.WanStatus36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus36.valrevexDisableBackColor = False
        Me.WanStatus36.valrevexDisableText = False
        Me.WanStatus36.valrevexDpName = "VtWanStatusR8"
        Me.WanStatus36.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus49
        '
        Me.WanStatus49.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus49.ForeColor = System.Drawing.Color.Black
        Me.WanStatus49.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus49.Location = New System.Drawing.Point(192, 137)
        Me.WanStatus49.Name = "WanStatus49"
        Me.WanStatus49.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus49.TabIndex = 518
        Me.WanStatus49.Text = "-"
        Me.WanStatus49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus49.valrevexDisableBackColor = False
        Me.WanStatus49.valrevexDisableText = False
        Me.WanStatus49.valrevexDpName = "VtWanStatusR21"
        Me.WanStatus49.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus37
        '
        Me.CbwStatus37.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus37.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus37.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus37.Location = New System.Drawing.Point(80, 177)
        Me.CbwStatus37.Name = "CbwStatus37"
        Me.CbwStatus37.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus37.TabIndex = 478
        Me.CbwStatus37.Text = "-"
        Me.CbwStatus37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus37.valrevexDisableBackColor = False
        Me.CbwStatus37.valrevexDisableText = False
        Me.CbwStatus37.valrevexDpName = "VtCbwStatusR9"
        Me.CbwStatus37.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus50
        '
        Me.CbwStatus50.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus50.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus50.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus50.Location = New System.Drawing.Point(232, 157)
        Me.CbwStatus50.Name = "CbwStatus50"
        Me.CbwStatus50.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus50.TabIndex = 521
        Me.CbwStatus50.Text = "-"
        Me.CbwStatus50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus50.valrevexDisableBackColor = False
        Me.CbwStatus50.valrevexDisableText = False
        Me.CbwStatus50.valrevexDpName = "VtCbwStatusR22"
        Me.CbwStatus50.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus38
        '
        Me.CbwStatus38.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus38.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus38.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus38.Location = New System.Drawing.Point(80, 197)
        Me.CbwStatus38.Name = "CbwStatus38"
        Me.CbwStatus38.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus38.TabIndex = 480
        Me.CbwStatus38.Text = "-"
        Me.CbwStatus38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus38.valrevexDisableBackColor = False
        Me.CbwStatus38.valrevexDisableText = False
        Me.CbwStatus38.valrevexDpName = "VtCbwStatusR10"
        Me.CbwStatus38.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus49
        '
        Me.CbwStatus49.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus49.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus49.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus49.Location = New System.Drawing.Point(232, 137)
        Me.CbwStatus49.Name = "CbwStatus49"
        Me.CbwStatus49.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus49.TabIndex = 519
        Me.CbwStatus49.Text = "-"
        Me.CbwStatus49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus49.valrevexDisableBackColor = False
        Me.CbwStatus49.valrevexDisableText = False
        Me.CbwStatus49.valrevexDpName = "VtCbwStatusR21"
        Me.CbwStatus49.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus37
        '
        Me.WanStatus37.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus37.ForeColor = System.Drawing.Color.Black
        Me.WanStatus37.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus37.Location = New System.Drawing.Point(40, 177)
        Me.WanStatus37.Name = "WanStatus37"
        Me.WanStatus37.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus37.TabIndex = 477
        Me.WanStatus37.Text = "-"
        Me.WanStatus37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus37.valrevexDisableBackColor = False
        Me.WanStatus37.valrevexDisableText = False
        Me.WanStatus37.valrevexDpName = "VtWanStatusR9"
        Me.WanStatus37.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus48
        '
        Me.WanStatus48.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus48.ForeColor = System.Drawing.Color.Black
        Me.WanStatus48.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus48.Location = New System.Drawing.Point(192, 117)
        Me.WanStatus48.Name = "WanStatus48"
        Me.WanStatus48.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus48.TabIndex = 516
        Me.WanStatus48.Text = "-"
        Me.WanStatus48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus48.valrevexDisableBackColor = False
        Me.WanStatus48.valrevexDisableText = False
        Me.WanStatus48.valrevexDpName = "VtWanStatusR20"
        Me.WanStatus48.valrevexGrpIndex = CType(2, Short)
        '
    End Sub

End Class
