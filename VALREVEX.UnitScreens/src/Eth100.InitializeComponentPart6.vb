Partial Public Class Eth100
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.RcvF2L4.Size = New System.Drawing.Size(42, 20)
        Me.RcvF2L4.TabIndex = 616
        Me.RcvF2L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2L4.valrevexDisableBackColor = False
        Me.RcvF2L4.valrevexDisableText = False
        Me.RcvF2L4.valrevexDpArrayIndex = 3
        Me.RcvF2L4.valrevexDpName = "F2ByteRcvLeft"
        Me.RcvF2L4.valrevexGrpIndex = 3
        '
        'RcvF2L3
        '
        Me.RcvF2L3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2L3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2L3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2L3.ForeColor = System.Drawing.Color.Black
        Me.RcvF2L3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvF2L3.Location = New System.Drawing.Point(122, 84)
        Me.RcvF2L3.Name = "RcvF2L3"
        Me.RcvF2L3.Size = New System.Drawing.Size(42, 20)
        Me.RcvF2L3.TabIndex = 615
        Me.RcvF2L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2L3.valrevexDisableBackColor = False
        Me.RcvF2L3.valrevexDisableText = False
        Me.RcvF2L3.valrevexDpArrayIndex = 2
        Me.RcvF2L3.valrevexDpName = "F2ByteRcvLeft"
        Me.RcvF2L3.valrevexGrpIndex = 3
        '
        'RcvF2L2
        '
        Me.RcvF2L2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2L2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2L2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2L2.ForeColor = System.Drawing.Color.Black
        Me.RcvF2L2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvF2L2.Location = New System.Drawing.Point(122, 64)
        Me.RcvF2L2.Name = "RcvF2L2"
        Me.RcvF2L2.Size = New System.Drawing.Size(42, 20)
        Me.RcvF2L2.TabIndex = 614
        Me.RcvF2L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2L2.valrevexDisableBackColor = False
        Me.RcvF2L2.valrevexDisableText = False
        Me.RcvF2L2.valrevexDpArrayIndex = 1
        Me.RcvF2L2.valrevexDpName = "F2ByteRcvLeft"
        Me.RcvF2L2.valrevexGrpIndex = 3
        '
        'RcvF2L1
        '
        Me.RcvF2L1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2L1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2L1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2L1.ForeColor = System.Drawing.Color.Black
        Me.RcvF2L1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.RcvF2L1.Location = New System.Drawing.Point(122, 44)
        Me.RcvF2L1.Name = "RcvF2L1"
        Me.RcvF2L1.Size = New System.Drawing.Size(42, 20)
        Me.RcvF2L1.TabIndex = 613
        Me.RcvF2L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2L1.valrevexDisableBackColor = False
        Me.RcvF2L1.valrevexDisableText = False
        Me.RcvF2L1.valrevexDpName = "F2ByteRcvLeft"
        Me.RcvF2L1.valrevexGrpIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(122, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 18)
        Me.Label1.TabIndex = 611
        Me.Label1.Text = "Rcv"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SlotStatusL6
        '
        Me.SlotStatusL6.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusL6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusL6.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusL6.FormatToType = valrevexLabel.FormatType.Int
        Me.SlotStatusL6.Location = New System.Drawing.Point(36, 144)
        Me.SlotStatusL6.Name = "SlotStatusL6"
        Me.SlotStatusL6.Size = New System.Drawing.Size(86, 20)
        Me.SlotStatusL6.TabIndex = 610
        Me.SlotStatusL6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusL6.valrevexDisableBackColor = False
        Me.SlotStatusL6.valrevexDisableText = False
        Me.SlotStatusL6.valrevexDpArrayIndex = 5
        Me.SlotStatusL6.valrevexDpName = "PortStatusLeft"
        Me.SlotStatusL6.valrevexGrpIndex = 3
        '
        'SlotStatusL5
        '
        Me.SlotStatusL5.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusL5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusL5.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusL5.FormatToType = valrevexLabel.FormatType.Int
        Me.SlotStatusL5.Location = New System.Drawing.Point(36, 124)
        Me.SlotStatusL5.Name = "SlotStatusL5"
        Me.SlotStatusL5.Size = New System.Drawing.Size(86, 20)
        Me.SlotStatusL5.TabIndex = 609
        Me.SlotStatusL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusL5.valrevexDisableBackColor = False
        Me.SlotStatusL5.valrevexDisableText = False
        Me.SlotStatusL5.valrevexDpArrayIndex = 4
        Me.SlotStatusL5.valrevexDpName = "PortStatusLeft"
        Me.SlotStatusL5.valrevexGrpIndex = 3
        '
        'SlotStatusL4
        '
        Me.SlotStatusL4.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusL4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusL4.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusL4.FormatToType = valrevexLabel.FormatType.Int
        Me.SlotStatusL4.Location = New System.Drawing.Point(36, 104)
        Me.SlotStatusL4.Name = "SlotStatusL4"
        Me.SlotStatusL4.Size = New System.Drawing.Size(86, 20)
        Me.SlotStatusL4.TabIndex = 608
        Me.SlotStatusL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusL4.valrevexDisableBackColor = False
        Me.SlotStatusL4.valrevexDisableText = False
        Me.SlotStatusL4.valrevexDpArrayIndex = 3
        Me.SlotStatusL4.valrevexDpName = "PortStatusLeft"
        Me.SlotStatusL4.valrevexGrpIndex = 3
        '
        'SlotStatusL3
        '
        Me.SlotStatusL3.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusL3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusL3.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusL3.FormatToType = valrevexLabel.FormatType.Int
        Me.SlotStatusL3.Location = New System.Drawing.Point(36, 84)
        Me.SlotStatusL3.Name = "SlotStatusL3"
        Me.SlotStatusL3.Size = New System.Drawing.Size(86, 20)
        Me.SlotStatusL3.TabIndex = 607
        Me.SlotStatusL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusL3.valrevexDisableBackColor = False
        Me.SlotStatusL3.valrevexDisableText = False
        Me.SlotStatusL3.valrevexDpArrayIndex = 2
        Me.SlotStatusL3.valrevexDpName = "PortStatusLeft"
        Me.SlotStatusL3.valrevexGrpIndex = 3
        '
        'lblSlot6L
        '
        Me.lblSlot6L.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot6L.Location = New System.Drawing.Point(8, 144)
        Me.lblSlot6L.Name = "lblSlot6L"
        Me.lblSlot6L.Size = New System.Drawing.Size(28, 20)
        Me.lblSlot6L.TabIndex = 606
        Me.lblSlot6L.Text = "6th"
        Me.lblSlot6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot5L
        '
        Me.lblSlot5L.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot5L.Location = New System.Drawing.Point(8, 124)
        Me.lblSlot5L.Name = "lblSlot5L"
        Me.lblSlot5L.Size = New System.Drawing.Size(28, 20)
        Me.lblSlot5L.TabIndex = 605
        Me.lblSlot5L.Text = "5th"
        Me.lblSlot5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot4L
        '
        Me.lblSlot4L.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot4L.Location = New System.Drawing.Point(8, 104)
        Me.lblSlot4L.Name = "lblSlot4L"
        Me.lblSlot4L.Size = New System.Drawing.Size(28, 20)
        Me.lblSlot4L.TabIndex = 604
        Me.lblSlot4L.Text = "4th"
        Me.lblSlot4L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot3L
        '
        Me.lblSlot3L.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot3L.Location = New System.Drawing.Point(8, 84)
        Me.lblSlot3L.Name = "lblSlot3L"
        Me.lblSlot3L.Size = New System.Drawing.Size(28, 20)
        Me.lblSlot3L.TabIndex = 603
        Me.lblSlot3L.Text = "3rd"
        Me.lblSlot3L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSLot2L
        '
        Me.lblSLot2L.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSLot2L.Location = New System.Drawing.Point(8, 64)
        Me.lblSLot2L.Name = "lblSLot2L"
        Me.lblSLot2L.Size = New System.Drawing.Size(28, 20)
        Me.lblSLot2L.TabIndex = 602
        Me.lblSLot2L.Text = "2nd"
        Me.lblSLot2L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot1L
        '
        Me.lblSlot1L.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot1L.Location = New System.Drawing.Point(8, 44)
        Me.lblSlot1L.Name = "lblSlot1L"
        Me.lblSlot1L.Size = New System.Drawing.Size(28, 20)
        Me.lblSlot1L.TabIndex = 601
        Me.lblSlot1L.Text = "1st"
        Me.lblSlot1L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocBerL2
        '
        Me.LocBerL2.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerL2.ForeColor = System.Drawing.Color.Black
        Me.LocBerL2.FormatToType = valrevexLabel.FormatType.Int
        Me.LocBerL2.Location = New System.Drawing.Point(248, 64)
        Me.LocBerL2.Name = "LocBerL2"
        Me.LocBerL2.Size = New System.Drawing.Size(55, 20)
        Me.LocBerL2.TabIndex = 518
        Me.LocBerL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerL2.valrevexDisableBackColor = False
        Me.LocBerL2.valrevexDisableText = False
        Me.LocBerL2.valrevexDpArrayIndex = 1
        Me.LocBerL2.valrevexDpName = "LocBerLeft"
        Me.LocBerL2.valrevexGrpIndex = 3
        '
        'LocCvL2
        '
        Me.LocCvL2.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvL2.ForeColor = System.Drawing.Color.Black
        Me.LocCvL2.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCvL2.Location = New System.Drawing.Point(303, 64)
        Me.LocCvL2.Name = "LocCvL2"
        Me.LocCvL2.Size = New System.Drawing.Size(55, 20)
        Me.LocCvL2.TabIndex = 519
        Me.LocCvL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvL2.valrevexDisableBackColor = False
        Me.LocCvL2.valrevexDisableText = False
        Me.LocCvL2.valrevexDpArrayIndex = 1
        Me.LocCvL2.valrevexDpName = "LocBerCountLeft"
        Me.LocCvL2.valrevexGrpIndex = 3
        '
        'SlotStatusL2
        '
        Me.SlotStatusL2.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusL2.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusL2.FormatToType = valrevexLabel.FormatType.Int
        Me.SlotStatusL2.Location = New System.Drawing.Point(36, 64)
        Me.SlotStatusL2.Name = "SlotStatusL2"
        Me.SlotStatusL2.Size = New System.Drawing.Size(86, 20)
        Me.SlotStatusL2.TabIndex = 517
        Me.SlotStatusL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusL2.valrevexDisableBackColor = False
        Me.SlotStatusL2.valrevexDisableText = False
        Me.SlotStatusL2.valrevexDpArrayIndex = 1
        Me.SlotStatusL2.valrevexDpName = "PortStatusLeft"
        Me.SlotStatusL2.valrevexGrpIndex = 3
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(248, 12)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(110, 10)
        Me.Label32.TabIndex = 511
        Me.Label32.Text = "Near-End Errors"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocBerL1
        '
        Me.LocBerL1.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerL1.ForeColor = System.Drawing.Color.Black
        Me.LocBerL1.FormatToType = valrevexLabel.FormatType.Int
        Me.LocBerL1.Location = New System.Drawing.Point(248, 44)
        Me.LocBerL1.Name = "LocBerL1"
        Me.LocBerL1.Size = New System.Drawing.Size(55, 20)
        Me.LocBerL1.TabIndex = 485
        Me.LocBerL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerL1.valrevexDisableBackColor = False
        Me.LocBerL1.valrevexDisableText = False
        Me.LocBerL1.valrevexDpName = "LocBerLeft"
        Me.LocBerL1.valrevexGrpIndex = 3
        '
        'LocCvL1
        '
        Me.LocCvL1.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvL1.ForeColor = System.Drawing.Color.Black
        Me.LocCvL1.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCvL1.Location = New System.Drawing.Point(303, 44)
        Me.LocCvL1.Name = "LocCvL1"
        Me.LocCvL1.Size = New System.Drawing.Size(55, 20)
        Me.LocCvL1.TabIndex = 486
        Me.LocCvL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvL1.valrevexDisableBackColor = False
        Me.LocCvL1.valrevexDisableText = False
        Me.LocCvL1.valrevexDpName = "LocBerCountLeft"
        Me.LocCvL1.valrevexGrpIndex = 3
        '
        'SlotStatusL1
        '
        Me.SlotStatusL1.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusL1.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusL1.FormatToType = valrevexLabel.FormatType.Int
        Me.SlotStatusL1.Location = New System.Drawing.Point(36, 44)
        Me.SlotStatusL1.Name = "SlotStatusL1"
        Me.SlotStatusL1.Size = New System.Drawing.Size(86, 20)
        Me.SlotStatusL1.TabIndex = 481
        Me.SlotStatusL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusL1.valrevexDisableBackColor = False
        Me.SlotStatusL1.valrevexDisableText = False
        Me.SlotStatusL1.valrevexDpName = "PortStatusLeft"
        Me.SlotStatusL1.valrevexGrpIndex = 3
        '
        'lblF2L
        '
        Me.lblF2L.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF2L.Location = New System.Drawing.Point(122, 12)
        Me.lblF2L.Name = "lblF2L"
        Me.lblF2L.Size = New System.Drawing.Size(42, 10)
        Me.lblF2L.TabIndex = 820
        Me.lblF2L.Text = "F2"
        Me.lblF2L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblF2L.valrevexDpName = "F2ByteRcvLeft"
        Me.lblF2L.valrevexGrpIndex = 3
        '
        'FarBerL6
        '
        Me.FarBerL6.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerL6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerL6.ForeColor = System.Drawing.Color.Black
        Me.FarBerL6.FormatToType = valrevexLabel.FormatType.Int
        Me.FarBerL6.Location = New System.Drawing.Point(358, 144)
        Me.FarBerL6.Name = "FarBerL6"
        Me.FarBerL6.Size = New System.Drawing.Size(55, 20)
        Me.FarBerL6.TabIndex = 644
        Me.FarBerL6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerL6.valrevexDisableBackColor = False
        Me.FarBerL6.valrevexDisableText = False
        Me.FarBerL6.valrevexDpArrayIndex = 5
        Me.FarBerL6.valrevexDpName = "FarBerLeft"
        Me.FarBerL6.valrevexGrpIndex = 3
        '
        'FarBerL5
        '
        Me.FarBerL5.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerL5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerL5.ForeColor = System.Drawing.Color.Black
        Me.FarBerL5.FormatToType = valrevexLabel.FormatType.Int
        Me.FarBerL5.Location = New System.Drawing.Point(358, 124)
        Me.FarBerL5.Name = "FarBerL5"
        Me.FarBerL5.Size = New System.Drawing.Size(55, 20)
        Me.FarBerL5.TabIndex = 643
        Me.FarBerL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerL5.valrevexDisableBackColor = False
        Me.FarBerL5.valrevexDisableText = False
        Me.FarBerL5.valrevexDpArrayIndex = 4
        Me.FarBerL5.valrevexDpName = "FarBerLeft"
        Me.FarBerL5.valrevexGrpIndex = 3
        '
        'LocCvL6
        '
        Me.LocCvL6.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvL6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvL6.ForeColor = System.Drawing.Color.Black
        Me.LocCvL6.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCvL6.Location = New System.Drawing.Point(303, 144)
        Me.LocCvL6.Name = "LocCvL6"
        Me.LocCvL6.Size = New System.Drawing.Size(55, 20)
        Me.LocCvL6.TabIndex = 633
        Me.LocCvL6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvL6.valrevexDisableBackColor = False
        Me.LocCvL6.valrevexDisableText = False
        Me.LocCvL6.valrevexDpArrayIndex = 5
        Me.LocCvL6.valrevexDpName = "LocBerCountLeft"
        Me.LocCvL6.valrevexGrpIndex = 3
        '
        'LocCvL5
        '
        Me.LocCvL5.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvL5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvL5.ForeColor = System.Drawing.Color.Black
        Me.LocCvL5.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCvL5.Location = New System.Drawing.Point(303, 124)
        Me.LocCvL5.Name = "LocCvL5"
        Me.LocCvL5.Size = New System.Drawing.Size(55, 20)
        Me.LocCvL5.TabIndex = 632
        Me.LocCvL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvL5.valrevexDisableBackColor = False
        Me.LocCvL5.valrevexDisableText = False
        Me.LocCvL5.valrevexDpArrayIndex = 4
        Me.LocCvL5.valrevexDpName = "LocBerCountLeft"
        Me.LocCvL5.valrevexGrpIndex = 3
        '
        'XmtH4L
        '
        Me.XmtH4L.BackColor = System.Drawing.SystemColors.Window
        Me.XmtH4L.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtH4L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtH4L.ForeColor = System.Drawing.Color.Black
        Me.XmtH4L.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtH4L.ItemHeight = 13
        Me.XmtH4L.Items.AddRange(New Object() {"xx", "yy"})
        Me.XmtH4L.Location = New System.Drawing.Point(304, 136)
        Me.XmtH4L.MaxDropDownItems = 15
        Me.XmtH4L.Name = "XmtH4L"
        Me.XmtH4L.Size = New System.Drawing.Size(66, 21)
        Me.XmtH4L.TabIndex = 661
        Me.XmtH4L.valrevexDisableText = False
        Me.XmtH4L.valrevexDpAdditionalValue = "-"
        Me.XmtH4L.valrevexDpMax = 15
        Me.XmtH4L.valrevexDpMin = 1
        Me.XmtH4L.valrevexDpName = "H4ByteXmtLeft"
        Me.XmtH4L.valrevexGrpIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Topology1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox2.Location = New System.Drawing.Point(80, 163)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(104, 43)
        Me.GroupBox2.TabIndex = 346
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'Topology1
        '
        Me.Topology1.BackColor = System.Drawing.SystemColors.Control
        Me.Topology1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology1.ForeColor = System.Drawing.Color.Black
        Me.Topology1.FormatToType = valrevexLabel.FormatType.None
        Me.Topology1.Location = New System.Drawing.Point(16, 12)
        Me.Topology1.Name = "Topology1"
        Me.Topology1.Size = New System.Drawing.Size(72, 18)
        Me.Topology1.TabIndex = 844
        Me.Topology1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology1.valrevexDisableBackColor = False
        Me.Topology1.valrevexDisableText = False
        Me.Topology1.valrevexDpName = "Topology"
        Me.Topology1.valrevexGrpIndex = 2
        '
        'TabMacTable
        '
        Me.TabMacTable.Controls.Add(Me.grbLanMacTable)
        Me.TabMacTable.Controls.Add(Me.grbWanMacTable)
        Me.TabMacTable.Location = New System.Drawing.Point(4, 23)
        Me.TabMacTable.Name = "TabMacTable"
        Me.TabMacTable.Size = New System.Drawing.Size(493, 369)
        Me.TabMacTable.TabIndex = 12
        Me.TabMacTable.Text = "MAC"
        '
        'grbLanMacTable
        '
        Me.grbLanMacTable.Controls.Add(Me.clrLanMacTbl)
        Me.grbLanMacTable.Controls.Add(Me.LanEntries)
        Me.grbLanMacTable.Controls.Add(Me.LanAgingTime)
        Me.grbLanMacTable.Controls.Add(Me.lblLanAgingTime)
        Me.grbLanMacTable.Controls.Add(Me.lblLanEntries)
        Me.grbLanMacTable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLanMacTable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbLanMacTable.Location = New System.Drawing.Point(64, 96)
        Me.grbLanMacTable.Name = "grbLanMacTable"
        Me.grbLanMacTable.Size = New System.Drawing.Size(352, 56)
        Me.grbLanMacTable.TabIndex = 346
        Me.grbLanMacTable.TabStop = False
        Me.grbLanMacTable.Text = """LAN"" MAC Address Table"
        '
        'clrLanMacTbl
        '
        Me.clrLanMacTbl.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrLanMacTbl.BackColor = System.Drawing.SystemColors.Control
        Me.clrLanMacTbl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrLanMacTbl.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrLanMacTbl.ForeColor = System.Drawing.Color.Black
        Me.clrLanMacTbl.Location = New System.Drawing.Point(264, 22)
        Me.clrLanMacTbl.Name = "clrLanMacTbl"
        Me.clrLanMacTbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrLanMacTbl.Size = New System.Drawing.Size(76, 21)
        Me.clrLanMacTbl.TabIndex = 606
        Me.clrLanMacTbl.Text = "Clear Entries"
        Me.clrLanMacTbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrLanMacTbl.UseVisualStyleBackColor = False
        Me.clrLanMacTbl.valrevexDisableBackColor = False
        Me.clrLanMacTbl.valrevexDisableText = False
        Me.clrLanMacTbl.valrevexDpName = "ClrLanMacTable"
        Me.clrLanMacTbl.valrevexGrpIndex = 1
        Me.clrLanMacTbl.Visible = False
        '
        'LanEntries
        '
        Me.LanEntries.BackColor = System.Drawing.SystemColors.Control
        Me.LanEntries.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanEntries.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanEntries.ForeColor = System.Drawing.Color.Black
        Me.LanEntries.FormatToType = valrevexLabel.FormatType.Int
        Me.LanEntries.Location = New System.Drawing.Point(208, 22)
        Me.LanEntries.Name = "LanEntries"
        Me.LanEntries.Size = New System.Drawing.Size(50, 21)
        Me.LanEntries.TabIndex = 603
        Me.LanEntries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanEntries.valrevexDisableBackColor = False
        Me.LanEntries.valrevexDisableText = False
        Me.LanEntries.valrevexDpName = "LanMacCount"
        Me.LanEntries.valrevexGrpIndex = 1
        '
        'LanAgingTime
        '
        Me.LanAgingTime.BackColor = System.Drawing.SystemColors.Window
        Me.LanAgingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanAgingTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanAgingTime.ForeColor = System.Drawing.Color.Black
        Me.LanAgingTime.FormatToType = valrevexComboBox.FormatType.None
        Me.LanAgingTime.ItemHeight = 13
        Me.LanAgingTime.Location = New System.Drawing.Point(80, 22)
        Me.LanAgingTime.MaxDropDownItems = 17
        Me.LanAgingTime.Name = "LanAgingTime"
        Me.LanAgingTime.Size = New System.Drawing.Size(66, 21)
        Me.LanAgingTime.TabIndex = 602
        Me.LanAgingTime.valrevexDisableText = False
        Me.LanAgingTime.valrevexDpAdditionalValue = "0"
        Me.LanAgingTime.valrevexDpMax = 0
        Me.LanAgingTime.valrevexDpMin = 0
        Me.LanAgingTime.valrevexDpName = "LanAgingTime"
        Me.LanAgingTime.valrevexGrpIndex = 2
        '
        'lblLanAgingTime
        '
        Me.lblLanAgingTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanAgingTime.Location = New System.Drawing.Point(8, 22)
        Me.lblLanAgingTime.Name = "lblLanAgingTime"
        Me.lblLanAgingTime.Size = New System.Drawing.Size(80, 21)
        Me.lblLanAgingTime.TabIndex = 601
        Me.lblLanAgingTime.Text = "Aging Time"
        Me.lblLanAgingTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanAgingTime.valrevexDpName = "LanAgingTime"
        Me.lblLanAgingTime.valrevexGrpIndex = 2
        '
        'lblLanEntries
        '
        Me.lblLanEntries.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanEntries.Location = New System.Drawing.Point(160, 22)
        Me.lblLanEntries.Name = "lblLanEntries"
        Me.lblLanEntries.Size = New System.Drawing.Size(50, 21)
        Me.lblLanEntries.TabIndex = 604
        Me.lblLanEntries.Text = "Entries"
        Me.lblLanEntries.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanEntries.valrevexDpName = "LanMacCount"
        Me.lblLanEntries.valrevexGrpIndex = 1
        '
        'grbWanMacTable
        '
        Me.grbWanMacTable.Controls.Add(Me.clrMacTbl)
        Me.grbWanMacTable.Controls.Add(Me.Entries)
        Me.grbWanMacTable.Controls.Add(Me.AgingTime)
        Me.grbWanMacTable.Controls.Add(Me.lblAgeingTime)
        Me.grbWanMacTable.Controls.Add(Me.lblEntries)
        Me.grbWanMacTable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbWanMacTable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbWanMacTable.Location = New System.Drawing.Point(64, 24)
        Me.grbWanMacTable.Name = "grbWanMacTable"
        Me.grbWanMacTable.Size = New System.Drawing.Size(352, 56)
        Me.grbWanMacTable.TabIndex = 345
        Me.grbWanMacTable.TabStop = False
        Me.grbWanMacTable.Text = """WAN"" MAC Address Table"
        '
        'clrMacTbl
        '
        Me.clrMacTbl.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrMacTbl.BackColor = System.Drawing.SystemColors.Control
        Me.clrMacTbl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrMacTbl.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrMacTbl.ForeColor = System.Drawing.Color.Black
        Me.clrMacTbl.Location = New System.Drawing.Point(264, 24)
        Me.clrMacTbl.Name = "clrMacTbl"
        Me.clrMacTbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrMacTbl.Size = New System.Drawing.Size(76, 21)
        Me.clrMacTbl.TabIndex = 606
        Me.clrMacTbl.Text = "Clear Entries"
        Me.clrMacTbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrMacTbl.UseVisualStyleBackColor = False
        Me.clrMacTbl.valrevexDisableBackColor = False
        Me.clrMacTbl.valrevexDisableText = False
        Me.clrMacTbl.valrevexDpName = "ClrMacTable"
        Me.clrMacTbl.valrevexGrpIndex = 1
        Me.clrMacTbl.Visible = False
        '
        'Entries
        '
        Me.Entries.BackColor = System.Drawing.SystemColors.Control
        Me.Entries.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Entries.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Entries.ForeColor = System.Drawing.Color.Black
        Me.Entries.FormatToType = valrevexLabel.FormatType.Int
        Me.Entries.Location = New System.Drawing.Point(208, 24)
        Me.Entries.Name = "Entries"
        Me.Entries.Size = New System.Drawing.Size(50, 21)
        Me.Entries.TabIndex = 603
        Me.Entries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Entries.valrevexDisableBackColor = False
        Me.Entries.valrevexDisableText = False
        Me.Entries.valrevexDpName = "MacCount"
        Me.Entries.valrevexGrpIndex = 1
        '
        'AgingTime
        '
        Me.AgingTime.BackColor = System.Drawing.SystemColors.Window
        Me.AgingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AgingTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgingTime.ForeColor = System.Drawing.Color.Black
        Me.AgingTime.FormatToType = valrevexComboBox.FormatType.None
        Me.AgingTime.ItemHeight = 13
        Me.AgingTime.Location = New System.Drawing.Point(80, 24)
        Me.AgingTime.MaxDropDownItems = 17
        Me.AgingTime.Name = "AgingTime"
        Me.AgingTime.Size = New System.Drawing.Size(66, 21)
        Me.AgingTime.TabIndex = 602
        Me.AgingTime.valrevexDisableText = False
        Me.AgingTime.valrevexDpAdditionalValue = "0"
        Me.AgingTime.valrevexDpMax = 0
        Me.AgingTime.valrevexDpMin = 0
        Me.AgingTime.valrevexDpName = "AgingTime"
        Me.AgingTime.valrevexGrpIndex = 2
        '
        'lblAgeingTime
        '
        Me.lblAgeingTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeingTime.Location = New System.Drawing.Point(8, 24)
        Me.lblAgeingTime.Name = "lblAgeingTime"
        Me.lblAgeingTime.Size = New System.Drawing.Size(80, 21)
        Me.lblAgeingTime.TabIndex = 601
        Me.lblAgeingTime.Text = "Aging Time"
        Me.lblAgeingTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeingTime.valrevexDpName = "AgingTime"
        Me.lblAgeingTime.valrevexGrpIndex = 2
        '
        'lblEntries
        '
        Me.lblEntries.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntries.Location = New System.Drawing.Point(160, 24)
        Me.lblEntries.Name = "lblEntries"
        Me.lblEntries.Size = New System.Drawing.Size(50, 21)
        Me.lblEntries.TabIndex = 604
        Me.lblEntries.Text = "Entries"
        Me.lblEntries.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEntries.valrevexDpName = "MacCount"
        Me.lblEntries.valrevexGrpIndex = 1
        '
        'TabEther
        '
        Me.TabEther.Controls.Add(Me.grbEther)
        Me.TabEther.Controls.Add(Me.grbEtherPort0)
        Me.TabEther.Location = New System.Drawing.Point(4, 23)
        Me.TabEther.Name = "TabEther"
        Me.TabEther.Size = New System.Drawing.Size(493, 369)
        Me.TabEther.TabIndex = 7
        Me.TabEther.Text = "Port Summary"
        '
        'grbEther
        '
        Me.grbEther.Controls.Add(Me.copyP1)
        Me.grbEther.Controls.Add(Me.lblMirrorTo)
        Me.grbEther.Controls.Add(Me.IncludeIn8)
        Me.grbEther.Controls.Add(Me.IncludeIn7)
        Me.grbEther.Controls.Add(Me.IncludeIn6)
        Me.grbEther.Controls.Add(Me.IncludeIn5)
        Me.grbEther.Controls.Add(Me.IncludeIn4)
        Me.grbEther.Controls.Add(Me.IncludeIn3)
        Me.grbEther.Controls.Add(Me.IncludeIn2)
        Me.grbEther.Controls.Add(Me.IncludeIn1)
        Me.grbEther.Controls.Add(Me.lblInclude1)
        Me.grbEther.Controls.Add(Me.lblInclude)
        Me.grbEther.Controls.Add(Me.MonitorMode8)
        Me.grbEther.Controls.Add(Me.MonitorMode7)
        Me.grbEther.Controls.Add(Me.MonitorMode6)
        Me.grbEther.Controls.Add(Me.MonitorMode5)
        Me.grbEther.Controls.Add(Me.MonitorMode4)
        Me.grbEther.Controls.Add(Me.MonitorMode3)
        Me.grbEther.Controls.Add(Me.MonitorMode2)
        Me.grbEther.Controls.Add(Me.MonitorMode1)
        Me.grbEther.Controls.Add(Me.lblUse)
        Me.grbEther.Controls.Add(Me.Label3)
        Me.grbEther.Controls.Add(Me.LanType3)
        Me.grbEther.Controls.Add(Me.LanType7)
        Me.grbEther.Controls.Add(Me.LanType6)
        Me.grbEther.Controls.Add(Me.LanType5)
        Me.grbEther.Controls.Add(Me.LanType4)
        Me.grbEther.Controls.Add(Me.lblVLanId)
        Me.grbEther.Controls.Add(Me.lblMonitorMode)
        Me.grbEther.Controls.Add(Me.PortStatus)
        Me.grbEther.Controls.Add(Me.lblAlmEnable)
        Me.grbEther.Controls.Add(Me.lblAssigned)
        Me.grbEther.Controls.Add(Me.AlmEnable8)
        Me.grbEther.Controls.Add(Me.AlmEnable7)
        Me.grbEther.Controls.Add(Me.AlmEnable6)
        Me.grbEther.Controls.Add(Me.AlmEnable5)
        Me.grbEther.Controls.Add(Me.AlmEnable4)
        Me.grbEther.Controls.Add(Me.AlmEnable3)
        Me.grbEther.Controls.Add(Me.AlmEnable2)
        Me.grbEther.Controls.Add(Me.Assigned8)
        Me.grbEther.Controls.Add(Me.Assigned7)
        Me.grbEther.Controls.Add(Me.Assigned6)
        Me.grbEther.Controls.Add(Me.Assigned5)
        Me.grbEther.Controls.Add(Me.Assigned4)
        Me.grbEther.Controls.Add(Me.Assigned3)
        Me.grbEther.Controls.Add(Me.Assigned2)
        Me.grbEther.Controls.Add(Me.lblLanTypeSelected)
        Me.grbEther.Controls.Add(Me.lblPort8)
        Me.grbEther.Controls.Add(Me.lblPort7)
        Me.grbEther.Controls.Add(Me.lblPort6)
        Me.grbEther.Controls.Add(Me.lblPort5)
        Me.grbEther.Controls.Add(Me.lblPort4)
        Me.grbEther.Controls.Add(Me.lblPort3)
        Me.grbEther.Controls.Add(Me.lblPort2)
        Me.grbEther.Controls.Add(Me.lblPort1)
        Me.grbEther.Controls.Add(Me.lblPort)
        Me.grbEther.Controls.Add(Me.Label22)
        Me.grbEther.Controls.Add(Me.MirrorTo8)
        Me.grbEther.Controls.Add(Me.MirrorTo7)
        Me.grbEther.Controls.Add(Me.MirrorTo6)
        Me.grbEther.Controls.Add(Me.MirrorTo5)
        Me.grbEther.Controls.Add(Me.MirrorTo4)
        Me.grbEther.Controls.Add(Me.VLanId6)
        Me.grbEther.Controls.Add(Me.VLanId5)
        Me.grbEther.Controls.Add(Me.VLanId4)
        Me.grbEther.Controls.Add(Me.VLanId3)
        Me.grbEther.Controls.Add(Me.VLanId2)
        Me.grbEther.Controls.Add(Me.PortStatus6)
        Me.grbEther.Controls.Add(Me.PortStatus5)
        Me.grbEther.Controls.Add(Me.PortStatus4)
        Me.grbEther.Controls.Add(Me.PortStatus3)
        Me.grbEther.Controls.Add(Me.AlmEnable1)
        Me.grbEther.Controls.Add(Me.Assigned1)
        Me.grbEther.Controls.Add(Me.VLanId1)
        Me.grbEther.Controls.Add(Me.PortStatus7)
        Me.grbEther.Controls.Add(Me.VLanId8)
        Me.grbEther.Controls.Add(Me.VLanId7)
        Me.grbEther.Controls.Add(Me.MirrorTo3)
        Me.grbEther.Controls.Add(Me.MirrorTo2)
        Me.grbEther.Controls.Add(Me.lblMirror)
        Me.grbEther.Controls.Add(Me.MirrorTo1)
        Me.grbEther.Controls.Add(Me.LanType1)
        Me.grbEther.Controls.Add(Me.LanType2)
        Me.grbEther.Controls.Add(Me.LanSfp2)
        Me.grbEther.Controls.Add(Me.LanSfp3)
        Me.grbEther.Controls.Add(Me.LanSfp4)
        Me.grbEther.Controls.Add(Me.LanSfp5)
        Me.grbEther.Controls.Add(Me.LanSfp6)
        Me.grbEther.Controls.Add(Me.LanSfp7)
        Me.grbEther.Controls.Add(Me.LanSfp1)
        Me.grbEther.Controls.Add(Me.PortStatus2)
        Me.grbEther.Controls.Add(Me.LanType8)
        Me.grbEther.Controls.Add(Me.LanSfp8)
        Me.grbEther.Controls.Add(Me.LanMode1)
        Me.grbEther.Controls.Add(Me.LanDist1)
        Me.grbEther.Controls.Add(Me.LanMode2)
        Me.grbEther.Controls.Add(Me.LanMode3)
        Me.grbEther.Controls.Add(Me.LanMode4)
        Me.grbEther.Controls.Add(Me.LanMode5)
        Me.grbEther.Controls.Add(Me.LanMode6)
        Me.grbEther.Controls.Add(Me.LanMode7)
        Me.grbEther.Controls.Add(Me.LanMode8)
        Me.grbEther.Controls.Add(Me.LanDist8)
        Me.grbEther.Controls.Add(Me.LanDist7)
        Me.grbEther.Controls.Add(Me.LanDist6)
        Me.grbEther.Controls.Add(Me.LanDist5)
        Me.grbEther.Controls.Add(Me.LanDist4)
        Me.grbEther.Controls.Add(Me.LanDist3)
        Me.grbEther.Controls.Add(Me.LanDist2)
        Me.grbEther.Controls.Add(Me.PortStatus1)
        Me.grbEther.Controls.Add(Me.PortStatus8)
        Me.grbEther.Controls.Add(Me.LanRate2)
        Me.grbEther.Controls.Add(Me.LanRate3)
        Me.grbEther.Controls.Add(Me.LanRate4)
        Me.grbEther.Controls.Add(Me.LanRate5)
        Me.grbEther.Controls.Add(Me.LanRate6)
        Me.grbEther.Controls.Add(Me.LanRate7)
        Me.grbEther.Controls.Add(Me.LanRate1)
        Me.grbEther.Controls.Add(Me.LanRate8)
        Me.grbEther.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbEther.Location = New System.Drawing.Point(6, 2)
        Me.grbEther.Name = "grbEther"
        Me.grbEther.Size = New System.Drawing.Size(480, 296)
        Me.grbEther.TabIndex = 83
        Me.grbEther.TabStop = False
        Me.grbEther.Text = "Port Summary"
        '
        'copyP1
        '
        Me.copyP1.Appearance = System.Windows.Forms.Appearance.Button
        Me.copyP1.BackColor = System.Drawing.SystemColors.Control
        Me.copyP1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.copyP1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.copyP1.ForeColor = System.Drawing.Color.Black
        Me.copyP1.Location = New System.Drawing.Point(190, 238)
        Me.copyP1.Name = "copyP1"
        Me.copyP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.copyP1.Size = New System.Drawing.Size(86, 46)
        Me.copyP1.TabIndex = 96
        Me.copyP1.Text = "Copy Port 1 configuration  to Ports 2 to 8 "
        Me.copyP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.copyP1.UseVisualStyleBackColor = False
        Me.copyP1.valrevexDisableBackColor = False
        Me.copyP1.valrevexDisableText = False
        Me.copyP1.valrevexDpName = "copyPort1"
        Me.copyP1.valrevexGrpIndex = 1
        Me.copyP1.Visible = False
        '
        'lblMirrorTo
        '
        Me.lblMirrorTo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMirrorTo.Location = New System.Drawing.Point(406, 38)
        Me.lblMirrorTo.Name = "lblMirrorTo"
        Me.lblMirrorTo.Size = New System.Drawing.Size(42, 12)
        Me.lblMirrorTo.TabIndex = 888
        Me.lblMirrorTo.Text = "to"
        Me.lblMirrorTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMirrorTo.valrevexDpName = "MirrorPort"
        Me.lblMirrorTo.valrevexGrpIndex = 5
        '
        'IncludeIn8
        '
        Me.IncludeIn8.BackColor = System.Drawing.SystemColors.Window
        Me.IncludeIn8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncludeIn8.ForeColor = System.Drawing.Color.Black
        Me.IncludeIn8.Location = New System.Drawing.Point(454, 206)
        Me.IncludeIn8.Name = "IncludeIn8"
        Me.IncludeIn8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IncludeIn8.Size = New System.Drawing.Size(16, 21)
    End Sub

End Class
