Option Strict Off
Option Explicit On
Partial Public Class Eth100
    Inherits UnitBaseControl
#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

        '
        'lblFarBerR
        '
        Me.lblFarBerR.valrevexDpName = "FarBerRight"
        Me.lblFarBerR.valrevexGrpIndex = 3
        '
        'lblLocCvR
        '
        Me.lblLocCvR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocCvR.Location = New System.Drawing.Point(303, 26)
        Me.lblLocCvR.Name = "lblLocCvR"
        Me.lblLocCvR.Size = New System.Drawing.Size(55, 21)
        Me.lblLocCvR.TabIndex = 824
        Me.lblLocCvR.Text = "CV"
        Me.lblLocCvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLocCvR.valrevexDpName = "LocBerCountRight"
        Me.lblLocCvR.valrevexGrpIndex = 3
        '
        'lblLocBerR
        '
        Me.lblLocBerR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocBerR.Location = New System.Drawing.Point(248, 26)
        Me.lblLocBerR.Name = "lblLocBerR"
        Me.lblLocBerR.Size = New System.Drawing.Size(55, 21)
        Me.lblLocBerR.TabIndex = 823
        Me.lblLocBerR.Text = "BER"
        Me.lblLocBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLocBerR.valrevexDpName = "LocBerRight"
        Me.lblLocBerR.valrevexGrpIndex = 3
        '
        'lblRcvH4R
        '
        Me.lblRcvH4R.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvH4R.Location = New System.Drawing.Point(164, 26)
        Me.lblRcvH4R.Name = "lblRcvH4R"
        Me.lblRcvH4R.Size = New System.Drawing.Size(42, 21)
        Me.lblRcvH4R.TabIndex = 822
        Me.lblRcvH4R.Text = "Rcv"
        Me.lblRcvH4R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRcvH4R.valrevexDpName = "H4ByteRcvRight"
        Me.lblRcvH4R.valrevexGrpIndex = 3
        '
        'lblSlotStatusR
        '
        Me.lblSlotStatusR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlotStatusR.Location = New System.Drawing.Point(36, 26)
        Me.lblSlotStatusR.Name = "lblSlotStatusR"
        Me.lblSlotStatusR.Size = New System.Drawing.Size(86, 21)
        Me.lblSlotStatusR.TabIndex = 820
        Me.lblSlotStatusR.Text = "Status"
        Me.lblSlotStatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSlotStatusR.valrevexDpName = "PortStatusRight"
        Me.lblSlotStatusR.valrevexGrpIndex = 3
        '
        'lblTestR
        '
        Me.lblTestR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestR.Location = New System.Drawing.Point(164, 12)
        Me.lblTestR.Name = "lblTestR"
        Me.lblTestR.Size = New System.Drawing.Size(84, 10)
        Me.lblTestR.TabIndex = 660
        Me.lblTestR.Text = "--- Test ---"
        Me.lblTestR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'clrCvCounts
        '
        Me.clrCvCounts.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrCvCounts.BackColor = System.Drawing.SystemColors.Control
        Me.clrCvCounts.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrCvCounts.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrCvCounts.ForeColor = System.Drawing.Color.Black
        Me.clrCvCounts.Location = New System.Drawing.Point(358, 166)
        Me.clrCvCounts.Name = "clrCvCounts"
        Me.clrCvCounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrCvCounts.Size = New System.Drawing.Size(110, 21)
        Me.clrCvCounts.TabIndex = 649
        Me.clrCvCounts.Text = "Clear CV Counts"
        Me.clrCvCounts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrCvCounts.UseVisualStyleBackColor = False
        Me.clrCvCounts.valrevexDisableBackColor = False
        Me.clrCvCounts.valrevexDisableText = False
        Me.clrCvCounts.valrevexDpName = "ClrCvCount"
        Me.clrCvCounts.valrevexGrpIndex = 1
        '
        'FarCvR6
        '
        Me.FarCvR6.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvR6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvR6.ForeColor = System.Drawing.Color.Black
        Me.FarCvR6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarCvR6.Location = New System.Drawing.Point(413, 145)
        Me.FarCvR6.Name = "FarCvR6"
        Me.FarCvR6.Size = New System.Drawing.Size(55, 19)
        Me.FarCvR6.TabIndex = 648
        Me.FarCvR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvR6.valrevexDisableBackColor = False
        Me.FarCvR6.valrevexDisableText = False
        Me.FarCvR6.valrevexDpArrayIndex = 5
        Me.FarCvR6.valrevexDpName = "FarBerCountRight"
        Me.FarCvR6.valrevexGrpIndex = 3
        '
        'FarCvR5
        '
        Me.FarCvR5.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvR5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvR5.ForeColor = System.Drawing.Color.Black
        Me.FarCvR5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarCvR5.Location = New System.Drawing.Point(413, 126)
        Me.FarCvR5.Name = "FarCvR5"
        Me.FarCvR5.Size = New System.Drawing.Size(55, 19)
        Me.FarCvR5.TabIndex = 647
        Me.FarCvR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvR5.valrevexDisableBackColor = False
        Me.FarCvR5.valrevexDisableText = False
        Me.FarCvR5.valrevexDpArrayIndex = 4
        Me.FarCvR5.valrevexDpName = "FarBerCountRight"
        Me.FarCvR5.valrevexGrpIndex = 3
        '
        'FarCvR4
        '
        Me.FarCvR4.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvR4.ForeColor = System.Drawing.Color.Black
        Me.FarCvR4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarCvR4.Location = New System.Drawing.Point(413, 107)
        Me.FarCvR4.Name = "FarCvR4"
        Me.FarCvR4.Size = New System.Drawing.Size(55, 19)
        Me.FarCvR4.TabIndex = 646
        Me.FarCvR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvR4.valrevexDisableBackColor = False
        Me.FarCvR4.valrevexDisableText = False
        Me.FarCvR4.valrevexDpArrayIndex = 3
        Me.FarCvR4.valrevexDpName = "FarBerCountRight"
        Me.FarCvR4.valrevexGrpIndex = 3
        '
        'FarCvR3
        '
        Me.FarCvR3.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvR3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvR3.ForeColor = System.Drawing.Color.Black
        Me.FarCvR3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarCvR3.Location = New System.Drawing.Point(413, 88)
        Me.FarCvR3.Name = "FarCvR3"
        Me.FarCvR3.Size = New System.Drawing.Size(55, 19)
        Me.FarCvR3.TabIndex = 645
        Me.FarCvR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvR3.valrevexDisableBackColor = False
        Me.FarCvR3.valrevexDisableText = False
        Me.FarCvR3.valrevexDpArrayIndex = 2
        Me.FarCvR3.valrevexDpName = "FarBerCountRight"
        Me.FarCvR3.valrevexGrpIndex = 3
        '
        'FarBerR4
        '
        Me.FarBerR4.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR4.ForeColor = System.Drawing.Color.Black
        Me.FarBerR4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarBerR4.Location = New System.Drawing.Point(358, 107)
        Me.FarBerR4.Name = "FarBerR4"
        Me.FarBerR4.Size = New System.Drawing.Size(55, 19)
        Me.FarBerR4.TabIndex = 642
        Me.FarBerR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR4.valrevexDisableBackColor = False
        Me.FarBerR4.valrevexDisableText = False
        Me.FarBerR4.valrevexDpArrayIndex = 3
        Me.FarBerR4.valrevexDpName = "FarBerRight"
        Me.FarBerR4.valrevexGrpIndex = 3
        '
        'FarBerR3
        '
        Me.FarBerR3.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR3.ForeColor = System.Drawing.Color.Black
        Me.FarBerR3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarBerR3.Location = New System.Drawing.Point(358, 88)
        Me.FarBerR3.Name = "FarBerR3"
        Me.FarBerR3.Size = New System.Drawing.Size(55, 19)
        Me.FarBerR3.TabIndex = 641
        Me.FarBerR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR3.valrevexDisableBackColor = False
        Me.FarBerR3.valrevexDisableText = False
        Me.FarBerR3.valrevexDpArrayIndex = 2
        Me.FarBerR3.valrevexDpName = "FarBerRight"
        Me.FarBerR3.valrevexGrpIndex = 3
        '
        'FarBerR2
        '
        Me.FarBerR2.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR2.ForeColor = System.Drawing.Color.Black
        Me.FarBerR2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarBerR2.Location = New System.Drawing.Point(358, 69)
        Me.FarBerR2.Name = "FarBerR2"
        Me.FarBerR2.Size = New System.Drawing.Size(55, 19)
        Me.FarBerR2.TabIndex = 639
        Me.FarBerR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR2.valrevexDisableBackColor = False
        Me.FarBerR2.valrevexDisableText = False
        Me.FarBerR2.valrevexDpArrayIndex = 1
        Me.FarBerR2.valrevexDpName = "FarBerRight"
        Me.FarBerR2.valrevexGrpIndex = 3
        '
        'FarCvR2
        '
        Me.FarCvR2.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvR2.ForeColor = System.Drawing.Color.Black
        Me.FarCvR2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarCvR2.Location = New System.Drawing.Point(413, 69)
        Me.FarCvR2.Name = "FarCvR2"
        Me.FarCvR2.Size = New System.Drawing.Size(55, 19)
        Me.FarCvR2.TabIndex = 640
        Me.FarCvR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvR2.valrevexDisableBackColor = False
        Me.FarCvR2.valrevexDisableText = False
        Me.FarCvR2.valrevexDpArrayIndex = 1
        Me.FarCvR2.valrevexDpName = "FarBerCountRight"
        Me.FarCvR2.valrevexGrpIndex = 3
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(358, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 10)
        Me.Label7.TabIndex = 638
        Me.Label7.Text = "Far-End Errors"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FarBerR1
        '
        Me.FarBerR1.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR1.ForeColor = System.Drawing.Color.Black
        Me.FarBerR1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarBerR1.Location = New System.Drawing.Point(358, 49)
        Me.FarBerR1.Name = "FarBerR1"
        Me.FarBerR1.Size = New System.Drawing.Size(55, 20)
        Me.FarBerR1.TabIndex = 634
        Me.FarBerR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR1.valrevexDisableBackColor = False
        Me.FarBerR1.valrevexDisableText = False
        Me.FarBerR1.valrevexDpName = "FarBerRight"
        Me.FarBerR1.valrevexGrpIndex = 3
        '
        'FarCvR1
        '
        Me.FarCvR1.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvR1.ForeColor = System.Drawing.Color.Black
        Me.FarCvR1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.FarCvR1.Location = New System.Drawing.Point(413, 49)
        Me.FarCvR1.Name = "FarCvR1"
        Me.FarCvR1.Size = New System.Drawing.Size(55, 20)
        Me.FarCvR1.TabIndex = 635
        Me.FarCvR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvR1.valrevexDisableBackColor = False
        Me.FarCvR1.valrevexDisableText = False
        Me.FarCvR1.valrevexDpName = "FarBerCountRight"
        Me.FarCvR1.valrevexGrpIndex = 3
        '
        'LocCvR3
        '
        Me.LocCvR3.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvR3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvR3.ForeColor = System.Drawing.Color.Black
        Me.LocCvR3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocCvR3.Location = New System.Drawing.Point(303, 88)
        Me.LocCvR3.Name = "LocCvR3"
        Me.LocCvR3.Size = New System.Drawing.Size(55, 19)
        Me.LocCvR3.TabIndex = 630
        Me.LocCvR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvR3.valrevexDisableBackColor = False
        Me.LocCvR3.valrevexDisableText = False
        Me.LocCvR3.valrevexDpArrayIndex = 2
        Me.LocCvR3.valrevexDpName = "LocBerCountRight"
        Me.LocCvR3.valrevexGrpIndex = 3
        '
        'LocBerR6
        '
        Me.LocBerR6.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR6.ForeColor = System.Drawing.Color.Black
        Me.LocBerR6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocBerR6.Location = New System.Drawing.Point(248, 145)
        Me.LocBerR6.Name = "LocBerR6"
        Me.LocBerR6.Size = New System.Drawing.Size(55, 19)
        Me.LocBerR6.TabIndex = 629
        Me.LocBerR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR6.valrevexDisableBackColor = False
        Me.LocBerR6.valrevexDisableText = False
        Me.LocBerR6.valrevexDpArrayIndex = 5
        Me.LocBerR6.valrevexDpName = "LocBerRight"
        Me.LocBerR6.valrevexGrpIndex = 3
        '
        'LocBerR3
        '
        Me.LocBerR3.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR3.ForeColor = System.Drawing.Color.Black
        Me.LocBerR3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocBerR3.Location = New System.Drawing.Point(248, 88)
        Me.LocBerR3.Name = "LocBerR3"
        Me.LocBerR3.Size = New System.Drawing.Size(55, 19)
        Me.LocBerR3.TabIndex = 626
        Me.LocBerR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR3.valrevexDisableBackColor = False
        Me.LocBerR3.valrevexDisableText = False
        Me.LocBerR3.valrevexDpArrayIndex = 2
        Me.LocBerR3.valrevexDpName = "LocBerRight"
        Me.LocBerR3.valrevexGrpIndex = 3
        '
        'RcvH4R6
        '
        Me.RcvH4R6.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4R6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4R6.ForeColor = System.Drawing.Color.Black
        Me.RcvH4R6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvH4R6.Location = New System.Drawing.Point(164, 145)
        Me.RcvH4R6.Name = "RcvH4R6"
        Me.RcvH4R6.Size = New System.Drawing.Size(42, 19)
        Me.RcvH4R6.TabIndex = 625
        Me.RcvH4R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4R6.valrevexDisableBackColor = False
        Me.RcvH4R6.valrevexDisableText = False
        Me.RcvH4R6.valrevexDpArrayIndex = 5
        Me.RcvH4R6.valrevexDpName = "H4ByteRcvRight"
        Me.RcvH4R6.valrevexGrpIndex = 3
        '
        'RcvH4R5
        '
        Me.RcvH4R5.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4R5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4R5.ForeColor = System.Drawing.Color.Black
        Me.RcvH4R5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvH4R5.Location = New System.Drawing.Point(164, 126)
        Me.RcvH4R5.Name = "RcvH4R5"
        Me.RcvH4R5.Size = New System.Drawing.Size(42, 19)
        Me.RcvH4R5.TabIndex = 624
        Me.RcvH4R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4R5.valrevexDisableBackColor = False
        Me.RcvH4R5.valrevexDisableText = False
        Me.RcvH4R5.valrevexDpArrayIndex = 4
        Me.RcvH4R5.valrevexDpName = "H4ByteRcvRight"
        Me.RcvH4R5.valrevexGrpIndex = 3
        '
        'RcvH4R4
        '
        Me.RcvH4R4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4R4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4R4.ForeColor = System.Drawing.Color.Black
        Me.RcvH4R4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvH4R4.Location = New System.Drawing.Point(164, 107)
        Me.RcvH4R4.Name = "RcvH4R4"
        Me.RcvH4R4.Size = New System.Drawing.Size(42, 19)
        Me.RcvH4R4.TabIndex = 623
        Me.RcvH4R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4R4.valrevexDisableBackColor = False
        Me.RcvH4R4.valrevexDisableText = False
        Me.RcvH4R4.valrevexDpArrayIndex = 3
        Me.RcvH4R4.valrevexDpName = "H4ByteRcvRight"
        Me.RcvH4R4.valrevexGrpIndex = 3
        '
        'RcvH4R3
        '
        Me.RcvH4R3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4R3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4R3.ForeColor = System.Drawing.Color.Black
        Me.RcvH4R3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvH4R3.Location = New System.Drawing.Point(164, 88)
        Me.RcvH4R3.Name = "RcvH4R3"
        Me.RcvH4R3.Size = New System.Drawing.Size(42, 19)
        Me.RcvH4R3.TabIndex = 622
        Me.RcvH4R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4R3.valrevexDisableBackColor = False
        Me.RcvH4R3.valrevexDisableText = False
        Me.RcvH4R3.valrevexDpArrayIndex = 2
        Me.RcvH4R3.valrevexDpName = "H4ByteRcvRight"
        Me.RcvH4R3.valrevexGrpIndex = 3
        '
        'RcvH4R2
        '
        Me.RcvH4R2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4R2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4R2.ForeColor = System.Drawing.Color.Black
        Me.RcvH4R2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvH4R2.Location = New System.Drawing.Point(164, 69)
        Me.RcvH4R2.Name = "RcvH4R2"
        Me.RcvH4R2.Size = New System.Drawing.Size(42, 19)
        Me.RcvH4R2.TabIndex = 621
        Me.RcvH4R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4R2.valrevexDisableBackColor = False
        Me.RcvH4R2.valrevexDisableText = False
        Me.RcvH4R2.valrevexDpArrayIndex = 1
        Me.RcvH4R2.valrevexDpName = "H4ByteRcvRight"
        Me.RcvH4R2.valrevexGrpIndex = 3
        '
        'RcvH4R1
        '
        Me.RcvH4R1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4R1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4R1.ForeColor = System.Drawing.Color.Black
        Me.RcvH4R1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvH4R1.Location = New System.Drawing.Point(164, 49)
        Me.RcvH4R1.Name = "RcvH4R1"
        Me.RcvH4R1.Size = New System.Drawing.Size(42, 20)
        Me.RcvH4R1.TabIndex = 620
        Me.RcvH4R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4R1.valrevexDisableBackColor = False
        Me.RcvH4R1.valrevexDisableText = False
        Me.RcvH4R1.valrevexDpName = "H4ByteRcvRight"
        Me.RcvH4R1.valrevexGrpIndex = 3
        '
        'RcvF2R6
        '
        Me.RcvF2R6.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2R6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2R6.ForeColor = System.Drawing.Color.Black
        Me.RcvF2R6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvF2R6.Location = New System.Drawing.Point(122, 145)
        Me.RcvF2R6.Name = "RcvF2R6"
        Me.RcvF2R6.Size = New System.Drawing.Size(42, 19)
        Me.RcvF2R6.TabIndex = 618
        Me.RcvF2R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2R6.valrevexDisableBackColor = False
        Me.RcvF2R6.valrevexDisableText = False
        Me.RcvF2R6.valrevexDpArrayIndex = 5
        Me.RcvF2R6.valrevexDpName = "F2ByteRcvRight"
        Me.RcvF2R6.valrevexGrpIndex = 3
        '
        'RcvF2R5
        '
        Me.RcvF2R5.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2R5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2R5.ForeColor = System.Drawing.Color.Black
        Me.RcvF2R5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvF2R5.Location = New System.Drawing.Point(122, 126)
        Me.RcvF2R5.Name = "RcvF2R5"
        Me.RcvF2R5.Size = New System.Drawing.Size(42, 19)
        Me.RcvF2R5.TabIndex = 617
        Me.RcvF2R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2R5.valrevexDisableBackColor = False
        Me.RcvF2R5.valrevexDisableText = False
        Me.RcvF2R5.valrevexDpArrayIndex = 4
        Me.RcvF2R5.valrevexDpName = "F2ByteRcvRight"
        Me.RcvF2R5.valrevexGrpIndex = 3
        '
        'RcvF2R4
        '
        Me.RcvF2R4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2R4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2R4.ForeColor = System.Drawing.Color.Black
        Me.RcvF2R4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvF2R4.Location = New System.Drawing.Point(122, 107)
        Me.RcvF2R4.Name = "RcvF2R4"
        Me.RcvF2R4.Size = New System.Drawing.Size(42, 19)
        Me.RcvF2R4.TabIndex = 616
        Me.RcvF2R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2R4.valrevexDisableBackColor = False
        Me.RcvF2R4.valrevexDisableText = False
        Me.RcvF2R4.valrevexDpArrayIndex = 3
        Me.RcvF2R4.valrevexDpName = "F2ByteRcvRight"
        Me.RcvF2R4.valrevexGrpIndex = 3
        '
        'RcvF2R3
        '
        Me.RcvF2R3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2R3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2R3.ForeColor = System.Drawing.Color.Black
        Me.RcvF2R3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvF2R3.Location = New System.Drawing.Point(122, 88)
        Me.RcvF2R3.Name = "RcvF2R3"
        Me.RcvF2R3.Size = New System.Drawing.Size(42, 19)
        Me.RcvF2R3.TabIndex = 615
        Me.RcvF2R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2R3.valrevexDisableBackColor = False
        Me.RcvF2R3.valrevexDisableText = False
        Me.RcvF2R3.valrevexDpArrayIndex = 2
        Me.RcvF2R3.valrevexDpName = "F2ByteRcvRight"
        Me.RcvF2R3.valrevexGrpIndex = 3
        '
        'RcvF2R2
        '
        Me.RcvF2R2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2R2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2R2.ForeColor = System.Drawing.Color.Black
        Me.RcvF2R2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvF2R2.Location = New System.Drawing.Point(122, 69)
        Me.RcvF2R2.Name = "RcvF2R2"
        Me.RcvF2R2.Size = New System.Drawing.Size(42, 19)
        Me.RcvF2R2.TabIndex = 614
        Me.RcvF2R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2R2.valrevexDisableBackColor = False
        Me.RcvF2R2.valrevexDisableText = False
        Me.RcvF2R2.valrevexDpArrayIndex = 1
        Me.RcvF2R2.valrevexDpName = "F2ByteRcvRight"
        Me.RcvF2R2.valrevexGrpIndex = 3
        '
        'RcvF2R1
        '
        Me.RcvF2R1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2R1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2R1.ForeColor = System.Drawing.Color.Black
        Me.RcvF2R1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvF2R1.Location = New System.Drawing.Point(122, 49)
        Me.RcvF2R1.Name = "RcvF2R1"
        Me.RcvF2R1.Size = New System.Drawing.Size(42, 20)
        Me.RcvF2R1.TabIndex = 613
        Me.RcvF2R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2R1.valrevexDisableBackColor = False
        Me.RcvF2R1.valrevexDisableText = False
        Me.RcvF2R1.valrevexDpName = "F2ByteRcvRight"
        Me.RcvF2R1.valrevexGrpIndex = 3
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(122, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 21)
        Me.Label14.TabIndex = 611
        Me.Label14.Text = "Rcv"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SlotStatusR6
        '
        Me.SlotStatusR6.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusR6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusR6.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusR6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.SlotStatusR6.Location = New System.Drawing.Point(36, 145)
        Me.SlotStatusR6.Name = "SlotStatusR6"
        Me.SlotStatusR6.Size = New System.Drawing.Size(86, 19)
        Me.SlotStatusR6.TabIndex = 610
        Me.SlotStatusR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusR6.valrevexDisableBackColor = False
        Me.SlotStatusR6.valrevexDisableText = False
        Me.SlotStatusR6.valrevexDpArrayIndex = 5
        Me.SlotStatusR6.valrevexDpName = "PortStatusRight"
        Me.SlotStatusR6.valrevexGrpIndex = 3
        '
        'SlotStatusR5
        '
        Me.SlotStatusR5.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusR5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusR5.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusR5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.SlotStatusR5.Location = New System.Drawing.Point(36, 126)
        Me.SlotStatusR5.Name = "SlotStatusR5"
        Me.SlotStatusR5.Size = New System.Drawing.Size(86, 19)
        Me.SlotStatusR5.TabIndex = 609
        Me.SlotStatusR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusR5.valrevexDisableBackColor = False
        Me.SlotStatusR5.valrevexDisableText = False
        Me.SlotStatusR5.valrevexDpArrayIndex = 4
        Me.SlotStatusR5.valrevexDpName = "PortStatusRight"
        Me.SlotStatusR5.valrevexGrpIndex = 3
        '
        'SlotStatusR4
        '
        Me.SlotStatusR4.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusR4.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusR4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.SlotStatusR4.Location = New System.Drawing.Point(36, 107)
        Me.SlotStatusR4.Name = "SlotStatusR4"
        Me.SlotStatusR4.Size = New System.Drawing.Size(86, 19)
        Me.SlotStatusR4.TabIndex = 608
        Me.SlotStatusR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusR4.valrevexDisableBackColor = False
        Me.SlotStatusR4.valrevexDisableText = False
        Me.SlotStatusR4.valrevexDpArrayIndex = 3
        Me.SlotStatusR4.valrevexDpName = "PortStatusRight"
        Me.SlotStatusR4.valrevexGrpIndex = 3
        '
        'SlotStatusR3
        '
        Me.SlotStatusR3.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusR3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusR3.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusR3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.SlotStatusR3.Location = New System.Drawing.Point(36, 88)
        Me.SlotStatusR3.Name = "SlotStatusR3"
        Me.SlotStatusR3.Size = New System.Drawing.Size(86, 19)
        Me.SlotStatusR3.TabIndex = 607
        Me.SlotStatusR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusR3.valrevexDisableBackColor = False
        Me.SlotStatusR3.valrevexDisableText = False
        Me.SlotStatusR3.valrevexDpArrayIndex = 2
        Me.SlotStatusR3.valrevexDpName = "PortStatusRight"
        Me.SlotStatusR3.valrevexGrpIndex = 3
        '
        'lblSLot6R
        '
        Me.lblSLot6R.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSLot6R.Location = New System.Drawing.Point(8, 145)
        Me.lblSLot6R.Name = "lblSLot6R"
        Me.lblSLot6R.Size = New System.Drawing.Size(28, 19)
        Me.lblSLot6R.TabIndex = 606
        Me.lblSLot6R.Text = "6th"
        Me.lblSLot6R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot5R
        '
        Me.lblSlot5R.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot5R.Location = New System.Drawing.Point(8, 126)
        Me.lblSlot5R.Name = "lblSlot5R"
        Me.lblSlot5R.Size = New System.Drawing.Size(28, 19)
        Me.lblSlot5R.TabIndex = 605
        Me.lblSlot5R.Text = "5th"
        Me.lblSlot5R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot4R
        '
        Me.lblSlot4R.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot4R.Location = New System.Drawing.Point(8, 107)
        Me.lblSlot4R.Name = "lblSlot4R"
        Me.lblSlot4R.Size = New System.Drawing.Size(28, 19)
        Me.lblSlot4R.TabIndex = 604
        Me.lblSlot4R.Text = "4th"
        Me.lblSlot4R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot3R
        '
        Me.lblSlot3R.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot3R.Location = New System.Drawing.Point(8, 88)
        Me.lblSlot3R.Name = "lblSlot3R"
        Me.lblSlot3R.Size = New System.Drawing.Size(28, 19)
        Me.lblSlot3R.TabIndex = 603
        Me.lblSlot3R.Text = "3rd"
        Me.lblSlot3R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot2R
        '
        Me.lblSlot2R.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot2R.Location = New System.Drawing.Point(8, 69)
        Me.lblSlot2R.Name = "lblSlot2R"
        Me.lblSlot2R.Size = New System.Drawing.Size(28, 19)
        Me.lblSlot2R.TabIndex = 602
        Me.lblSlot2R.Text = "2nd"
        Me.lblSlot2R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot1R
        '
        Me.lblSlot1R.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot1R.Location = New System.Drawing.Point(8, 50)
        Me.lblSlot1R.Name = "lblSlot1R"
        Me.lblSlot1R.Size = New System.Drawing.Size(28, 19)
        Me.lblSlot1R.TabIndex = 601
        Me.lblSlot1R.Text = "1st"
        Me.lblSlot1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPortSlotR
        '
        Me.lblPortSlotR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortSlotR.Location = New System.Drawing.Point(8, 26)
        Me.lblPortSlotR.Name = "lblPortSlotR"
        Me.lblPortSlotR.Size = New System.Drawing.Size(32, 21)
        Me.lblPortSlotR.TabIndex = 600
        Me.lblPortSlotR.Text = "Path"
        Me.lblPortSlotR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocBerR2
        '
        Me.LocBerR2.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR2.ForeColor = System.Drawing.Color.Black
        Me.LocBerR2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocBerR2.Location = New System.Drawing.Point(248, 69)
        Me.LocBerR2.Name = "LocBerR2"
        Me.LocBerR2.Size = New System.Drawing.Size(55, 19)
        Me.LocBerR2.TabIndex = 518
        Me.LocBerR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR2.valrevexDisableBackColor = False
        Me.LocBerR2.valrevexDisableText = False
        Me.LocBerR2.valrevexDpArrayIndex = 1
        Me.LocBerR2.valrevexDpName = "LocBerRight"
        Me.LocBerR2.valrevexGrpIndex = 3
        '
        'LocCvR2
        '
        Me.LocCvR2.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvR2.ForeColor = System.Drawing.Color.Black
        Me.LocCvR2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocCvR2.Location = New System.Drawing.Point(303, 69)
        Me.LocCvR2.Name = "LocCvR2"
        Me.LocCvR2.Size = New System.Drawing.Size(55, 19)
        Me.LocCvR2.TabIndex = 519
        Me.LocCvR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvR2.valrevexDisableBackColor = False
        Me.LocCvR2.valrevexDisableText = False
        Me.LocCvR2.valrevexDpArrayIndex = 1
        Me.LocCvR2.valrevexDpName = "LocBerCountRight"
        Me.LocCvR2.valrevexGrpIndex = 3
        '
        'SlotStatusR2
        '
        Me.SlotStatusR2.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatusR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatusR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatusR2.ForeColor = System.Drawing.Color.Black
        Me.SlotStatusR2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.SlotStatusR2.Location = New System.Drawing.Point(36, 69)
        Me.SlotStatusR2.Name = "SlotStatusR2"
        Me.SlotStatusR2.Size = New System.Drawing.Size(86, 19)
        Me.SlotStatusR2.TabIndex = 517
        Me.SlotStatusR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatusR2.valrevexDisableBackColor = False
        Me.SlotStatusR2.valrevexDisableText = False
        Me.SlotStatusR2.valrevexDpArrayIndex = 1
        Me.SlotStatusR2.valrevexDpName = "PortStatusRight"
        Me.SlotStatusR2.valrevexGrpIndex = 3
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(248, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(94, 10)
        Me.Label24.TabIndex = 511
        Me.Label24.Text = "Near-End Errors"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocBerR1
        '
        Me.LocBerR1.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR1.ForeColor = System.Drawing.Color.Black
        Me.LocBerR1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocBerR1.Location = New System.Drawing.Point(248, 49)
        Me.LocBerR1.Name = "LocBerR1"
        Me.LocBerR1.Size = New System.Drawing.Size(55, 20)
        Me.LocBerR1.TabIndex = 485
        Me.LocBerR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR1.valrevexDisableBackColor = False
        Me.LocBerR1.valrevexDisableText = False
        Me.LocBerR1.valrevexDpName = "LocBerRight"
        Me.LocBerR1.valrevexGrpIndex = 3
        '
        'LocCvR1
        '
        Me.LocCvR1.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvR1.ForeColor = System.Drawing.Color.Black
        Me.LocCvR1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocCvR1.Location = New System.Drawing.Point(303, 49)
        Me.LocCvR1.Name = "LocCvR1"
        Me.LocCvR1.Size = New System.Drawing.Size(55, 20)
        Me.LocCvR1.TabIndex = 486
        Me.LocCvR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvR1.valrevexDisableBackColor = False
        Me.LocCvR1.valrevexDisableText = False
        Me.LocCvR1.valrevexDpName = "LocBerCountRight"
        Me.LocCvR1.valrevexGrpIndex = 3
        '
        'LocCvR4
        '
        Me.LocCvR4.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvR4.ForeColor = System.Drawing.Color.Black
        Me.LocCvR4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocCvR4.Location = New System.Drawing.Point(303, 107)
        Me.LocCvR4.Name = "LocCvR4"
        Me.LocCvR4.Size = New System.Drawing.Size(55, 19)
        Me.LocCvR4.TabIndex = 631
        Me.LocCvR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvR4.valrevexDisableBackColor = False
        Me.LocCvR4.valrevexDisableText = False
        Me.LocCvR4.valrevexDpArrayIndex = 3
        Me.LocCvR4.valrevexDpName = "LocBerCountRight"
        Me.LocCvR4.valrevexGrpIndex = 3
        '
        'LocBerR5
        '
        Me.LocBerR5.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR5.ForeColor = System.Drawing.Color.Black
        Me.LocBerR5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocBerR5.Location = New System.Drawing.Point(248, 126)
        Me.LocBerR5.Name = "LocBerR5"
        Me.LocBerR5.Size = New System.Drawing.Size(55, 19)
        Me.LocBerR5.TabIndex = 628
        Me.LocBerR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR5.valrevexDisableBackColor = False
        Me.LocBerR5.valrevexDisableText = False
        Me.LocBerR5.valrevexDpArrayIndex = 4
        Me.LocBerR5.valrevexDpName = "LocBerRight"
        Me.LocBerR5.valrevexGrpIndex = 3
        '
        'LocBerR4
        '
        Me.LocBerR4.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR4.ForeColor = System.Drawing.Color.Black
        Me.LocBerR4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Hexadecimal
        Me.LocBerR4.Location = New System.Drawing.Point(248, 107)
        Me.LocBerR4.Name = "LocBerR4"
        Me.LocBerR4.Size = New System.Drawing.Size(55, 19)
        Me.LocBerR4.TabIndex = 627
        Me.LocBerR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR4.valrevexDisableBackColor = False
        Me.LocBerR4.valrevexDisableText = False
        Me.LocBerR4.valrevexDpArrayIndex = 3
        Me.LocBerR4.valrevexDpName = "LocBerRight"
        Me.LocBerR4.valrevexGrpIndex = 3
        '
        'lblF2R
        '
        Me.lblF2R.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF2R.Location = New System.Drawing.Point(122, 12)
        Me.lblF2R.Name = "lblF2R"
        Me.lblF2R.Size = New System.Drawing.Size(42, 10)
        Me.lblF2R.TabIndex = 821
    End Sub
#End Region
End Class
