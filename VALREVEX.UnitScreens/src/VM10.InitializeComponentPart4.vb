Imports Misanix.Valrevex.Control

Partial Public Class VM10
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'grbJvt
        '
        grbJvt.Controls.Add(JvtVt3L)
        grbJvt.Controls.Add(JvtFCnt2L)
        grbJvt.Controls.Add(JvtLCnt2L)
        grbJvt.Controls.Add(JvtFBer2L)
        grbJvt.Controls.Add(JvtLBer2L)
        grbJvt.Controls.Add(JvtRcvByte2L)
        grbJvt.Controls.Add(JvtStatus2L)
        grbJvt.Controls.Add(JvtVt2L)
        grbJvt.Controls.Add(JvtFCnt1L)
        grbJvt.Controls.Add(JvtLCnt1L)
        grbJvt.Controls.Add(JvtFBer1L)
        grbJvt.Controls.Add(JvtLBer1L)
        grbJvt.Controls.Add(JvtRcvByte1L)
        grbJvt.Controls.Add(JvtStatus1L)
        grbJvt.Controls.Add(JvtVt1L)
        grbJvt.Controls.Add(Label1)
        grbJvt.Controls.Add(Label2)
        grbJvt.Controls.Add(Label3)
        grbJvt.Controls.Add(lblFCntL)
        grbJvt.Controls.Add(lblLCntL)
        grbJvt.Controls.Add(lblFBerL)
        grbJvt.Controls.Add(lblLBerL)
        grbJvt.Controls.Add(lblJvtRcvTestL)
        grbJvt.Controls.Add(lblJvtXmtByteL)
        grbJvt.Controls.Add(lblJvtStatusL)
        grbJvt.Controls.Add(lblJvtVtL)
        grbJvt.Controls.Add(JvtFCnt1R)
        grbJvt.Controls.Add(JvtLCnt1R)
        grbJvt.Controls.Add(JvtFBer1R)
        grbJvt.Controls.Add(JvtLBer1R)
        grbJvt.Controls.Add(JvtRcvByte1R)
        grbJvt.Controls.Add(JvtStatus1R)
        grbJvt.Controls.Add(JvtVt1R)
        grbJvt.Controls.Add(JvtXmtByte1R)
        grbJvt.Controls.Add(JvtFCnt2R)
        grbJvt.Controls.Add(JvtLCnt2R)
        grbJvt.Controls.Add(JvtFBer2R)
        grbJvt.Controls.Add(JvtLBer2R)
        grbJvt.Controls.Add(JvtRcvByte2R)
        grbJvt.Controls.Add(JvtStatus2R)
        grbJvt.Controls.Add(JvtVt2R)
        grbJvt.Controls.Add(JvtXmtByte2R)
        grbJvt.Controls.Add(JvtFCnt3R)
        grbJvt.Controls.Add(JvtLCnt3R)
        grbJvt.Controls.Add(JvtFBer3R)
        grbJvt.Controls.Add(JvtLBer3R)
        grbJvt.Controls.Add(JvtRcvByte3R)
        grbJvt.Controls.Add(JvtStatus3R)
        grbJvt.Controls.Add(JvtVt3R)
        grbJvt.Controls.Add(JvtXmtByte3R)
        grbJvt.Controls.Add(JvtFBer4R)
        grbJvt.Controls.Add(JvtLBer4R)
        grbJvt.Controls.Add(JvtRcvByte4R)
        grbJvt.Controls.Add(JvtStatus4R)
        grbJvt.Controls.Add(JvtVt4R)
        grbJvt.Controls.Add(JvtXmtByte4R)
        grbJvt.Controls.Add(JvtFCnt4R)
        grbJvt.Controls.Add(JvtLCnt4R)
        grbJvt.Controls.Add(JvtXmtByte5R)
        grbJvt.Controls.Add(JvtFCnt5R)
        grbJvt.Controls.Add(JvtLCnt5R)
        grbJvt.Controls.Add(JvtFBer5R)
        grbJvt.Controls.Add(JvtLBer5R)
        grbJvt.Controls.Add(JvtRcvByte5R)
        grbJvt.Controls.Add(JvtStatus5R)
        grbJvt.Controls.Add(JvtVt5R)
        grbJvt.Controls.Add(JvtXmtByte6R)
        grbJvt.Controls.Add(JvtFCnt6R)
        grbJvt.Controls.Add(JvtLCnt6R)
        grbJvt.Controls.Add(JvtFBer6R)
        grbJvt.Controls.Add(JvtLBer6R)
        grbJvt.Controls.Add(JvtRcvByte6R)
        grbJvt.Controls.Add(JvtStatus6R)
        grbJvt.Controls.Add(JvtVt6R)
        grbJvt.Controls.Add(JvtXmtByte7R)
        grbJvt.Controls.Add(JvtFCnt7R)
        grbJvt.Controls.Add(JvtLCnt7R)
        grbJvt.Controls.Add(JvtFBer7R)
        grbJvt.Controls.Add(JvtLBer7R)
        grbJvt.Controls.Add(JvtRcvByte7R)
        grbJvt.Controls.Add(JvtStatus7R)
        grbJvt.Controls.Add(JvtVt7R)
        grbJvt.Controls.Add(lblSep6)
        grbJvt.Controls.Add(Label22)
        grbJvt.Controls.Add(Label23)
        grbJvt.Controls.Add(Label20)
        grbJvt.Controls.Add(Label21)
        grbJvt.Controls.Add(Label18)
        grbJvt.Controls.Add(Label19)
        grbJvt.Controls.Add(Label16)
        grbJvt.Controls.Add(Label17)
        grbJvt.Controls.Add(Label14)
        grbJvt.Controls.Add(Label15)
        grbJvt.Controls.Add(Label12)
        grbJvt.Controls.Add(Label13)
        grbJvt.Controls.Add(Label11)
        grbJvt.Controls.Add(Label10)
        grbJvt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        grbJvt.Location = New System.Drawing.Point(2, 0)
        grbJvt.Name = "grbJvt"
        grbJvt.Size = New System.Drawing.Size(489, 368)
        grbJvt.TabIndex = 84
        grbJvt.TabStop = False
        grbJvt.Text = "JIFports"
        '
        'Slot3
        '
        Slot3.BackColor = System.Drawing.SystemColors.Window
        Slot3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Slot3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Slot3.ForeColor = System.Drawing.Color.Black
        Slot3.Location = New System.Drawing.Point(8, 146)
        Slot3.Name = "Slot3"
        Slot3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Slot3.Size = New System.Drawing.Size(30, 19)
        Slot3.TabIndex = 600
        Slot3.Text = "3"
        Slot3.UseVisualStyleBackColor = False
        Slot3.valrevexDisableBackColor = False
        Slot3.valrevexDisableText = False
        Slot3.valrevexDpArrayIndex = 2
        Slot3.valrevexDpName = "SlotAssigned"
        Slot3.valrevexGrpIndex = 1
        '
        'Slot4
        '
        Slot4.BackColor = System.Drawing.SystemColors.Window
        Slot4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Slot4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Slot4.ForeColor = System.Drawing.Color.Black
        Slot4.Location = New System.Drawing.Point(8, 193)
        Slot4.Name = "Slot4"
        Slot4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Slot4.Size = New System.Drawing.Size(30, 19)
        Slot4.TabIndex = 601
        Slot4.Text = "4"
        Slot4.UseVisualStyleBackColor = False
        Slot4.valrevexDisableBackColor = False
        Slot4.valrevexDisableText = False
        Slot4.valrevexDpArrayIndex = 3
        Slot4.valrevexDpName = "SlotAssigned"
        Slot4.valrevexGrpIndex = 1
        '
        'Slot5
        '
        Slot5.BackColor = System.Drawing.SystemColors.Window
        Slot5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Slot5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Slot5.ForeColor = System.Drawing.Color.Black
        Slot5.Location = New System.Drawing.Point(8, 240)
        Slot5.Name = "Slot5"
        Slot5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Slot5.Size = New System.Drawing.Size(30, 19)
        Slot5.TabIndex = 602
        Slot5.Text = "5"
        Slot5.UseVisualStyleBackColor = False
        Slot5.valrevexDisableBackColor = False
        Slot5.valrevexDisableText = False
        Slot5.valrevexDpArrayIndex = 4
        Slot5.valrevexDpName = "SlotAssigned"
        Slot5.valrevexGrpIndex = 1
        '
        'Slot6
        '
        Slot6.BackColor = System.Drawing.SystemColors.Window
        Slot6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Slot6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Slot6.ForeColor = System.Drawing.Color.Black
        Slot6.Location = New System.Drawing.Point(8, 287)
        Slot6.Name = "Slot6"
        Slot6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Slot6.Size = New System.Drawing.Size(30, 19)
        Slot6.TabIndex = 603
        Slot6.Text = "6"
        Slot6.UseVisualStyleBackColor = False
        Slot6.valrevexDisableBackColor = False
        Slot6.valrevexDisableText = False
        Slot6.valrevexDpArrayIndex = 5
        Slot6.valrevexDpName = "SlotAssigned"
        Slot6.valrevexGrpIndex = 1
        '
        'Slot7
        '
        Slot7.BackColor = System.Drawing.SystemColors.Window
        Slot7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Slot7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Slot7.ForeColor = System.Drawing.Color.Black
        Slot7.Location = New System.Drawing.Point(8, 334)
        Slot7.Name = "Slot7"
        Slot7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Slot7.Size = New System.Drawing.Size(30, 19)
        Slot7.TabIndex = 604
        Slot7.Text = "7"
        Slot7.UseVisualStyleBackColor = False
        Slot7.valrevexDisableBackColor = False
        Slot7.valrevexDisableText = False
        Slot7.valrevexDpArrayIndex = 6
        Slot7.valrevexDpName = "SlotAssigned"
        Slot7.valrevexGrpIndex = 1
        '
        'Slot2
        '
        Slot2.BackColor = System.Drawing.SystemColors.Window
        Slot2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Slot2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Slot2.ForeColor = System.Drawing.Color.Black
        Slot2.Location = New System.Drawing.Point(8, 99)
        Slot2.Name = "Slot2"
        Slot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Slot2.Size = New System.Drawing.Size(30, 19)
        Slot2.TabIndex = 599
        Slot2.Text = "2"
        Slot2.UseVisualStyleBackColor = False
        Slot2.valrevexDisableBackColor = False
        Slot2.valrevexDisableText = False
        Slot2.valrevexDpArrayIndex = 1
        Slot2.valrevexDpName = "SlotAssigned"
        Slot2.valrevexGrpIndex = 1
        '
        'Slot1
        '
        Slot1.BackColor = System.Drawing.SystemColors.Window
        Slot1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Slot1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Slot1.ForeColor = System.Drawing.Color.Black
        Slot1.Location = New System.Drawing.Point(8, 52)
        Slot1.Name = "Slot1"
        Slot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Slot1.Size = New System.Drawing.Size(30, 19)
        Slot1.TabIndex = 598
        Slot1.Text = "1"
        Slot1.UseVisualStyleBackColor = False
        Slot1.valrevexDisableBackColor = False
        Slot1.valrevexDisableText = False
        Slot1.valrevexDpName = "SlotAssigned"
        Slot1.valrevexGrpIndex = 1
        '
        'lblSep4
        '
        lblSep4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSep4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSep4.Location = New System.Drawing.Point(0, 225)
        lblSep4.Name = "lblSep4"
        lblSep4.Size = New System.Drawing.Size(489, 2)
        lblSep4.TabIndex = 625
        'lblSep5
        '
        lblSep5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSep5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSep5.Location = New System.Drawing.Point(0, 273)
        lblSep5.Name = "lblSep5"
        lblSep5.Size = New System.Drawing.Size(489, 2)
        lblSep5.TabIndex = 624
        'lblSep3
        '
        lblSep3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSep3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSep3.Location = New System.Drawing.Point(0, 178)
        lblSep3.Name = "lblSep3"
        lblSep3.Size = New System.Drawing.Size(489, 2)
        lblSep3.TabIndex = 623
        'lblSep2
        '
        lblSep2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSep2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSep2.Location = New System.Drawing.Point(0, 132)
        lblSep2.Name = "lblSep2"
        lblSep2.Size = New System.Drawing.Size(489, 2)
        lblSep2.TabIndex = 622
        'lblSep1
        '
        lblSep1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSep1.Location = New System.Drawing.Point(0, 85)
        lblSep1.Name = "lblSep1"
        lblSep1.Size = New System.Drawing.Size(489, 2)
        lblSep1.TabIndex = 621
        'Label4
        '
        Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(43, 25)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(32, 16)
        Label4.TabIndex = 605
        Label4.Text = "Side"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblJvtSlot
        '
        lblJvtSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJvtSlot.Location = New System.Drawing.Point(8, 25)
        lblJvtSlot.Name = "lblJvtSlot"
        lblJvtSlot.Size = New System.Drawing.Size(32, 16)
        lblJvtSlot.TabIndex = 486
        lblJvtSlot.Text = "Slot"
        lblJvtSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblJvtSlot.valrevexDpName = "SlotAssigned"
        lblJvtSlot.valrevexGrpIndex = 1
        'JvtXmtByte7L
        '
        JvtXmtByte7L.BackColor = System.Drawing.SystemColors.Control
        JvtXmtByte7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtXmtByte7L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtXmtByte7L.ForeColor = System.Drawing.Color.Black
        JvtXmtByte7L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtXmtByte7L.Location = New System.Drawing.Point(186, 325)
        JvtXmtByte7L.Name = "JvtXmtByte7L"
        JvtXmtByte7L.Size = New System.Drawing.Size(32, 19)
        JvtXmtByte7L.TabIndex = 596
        JvtXmtByte7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtXmtByte7L.valrevexDisableBackColor = False
        JvtXmtByte7L.valrevexDisableText = False
        JvtXmtByte7L.valrevexDpName = "XmtByte7"
        JvtXmtByte7L.valrevexGrpIndex = 1
        'JvtXmtByte6L
        '
        JvtXmtByte6L.BackColor = System.Drawing.SystemColors.Control
        JvtXmtByte6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtXmtByte6L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtXmtByte6L.ForeColor = System.Drawing.Color.Black
        JvtXmtByte6L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtXmtByte6L.Location = New System.Drawing.Point(186, 278)
        JvtXmtByte6L.Name = "JvtXmtByte6L"
        JvtXmtByte6L.Size = New System.Drawing.Size(32, 19)
        JvtXmtByte6L.TabIndex = 595
        JvtXmtByte6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtXmtByte6L.valrevexDisableBackColor = False
        JvtXmtByte6L.valrevexDisableText = False
        JvtXmtByte6L.valrevexDpName = "XmtByte6"
        JvtXmtByte6L.valrevexGrpIndex = 1
        'JvtXmtByte5L
        '
        JvtXmtByte5L.BackColor = System.Drawing.SystemColors.Control
        JvtXmtByte5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtXmtByte5L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtXmtByte5L.ForeColor = System.Drawing.Color.Black
        JvtXmtByte5L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtXmtByte5L.Location = New System.Drawing.Point(186, 231)
        JvtXmtByte5L.Name = "JvtXmtByte5L"
        JvtXmtByte5L.Size = New System.Drawing.Size(32, 19)
        JvtXmtByte5L.TabIndex = 594
        JvtXmtByte5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtXmtByte5L.valrevexDisableBackColor = False
        JvtXmtByte5L.valrevexDisableText = False
        JvtXmtByte5L.valrevexDpName = "XmtByte5"
        JvtXmtByte5L.valrevexGrpIndex = 1
        'JvtXmtByte4L
        '
        JvtXmtByte4L.BackColor = System.Drawing.SystemColors.Control
        JvtXmtByte4L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtXmtByte4L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtXmtByte4L.ForeColor = System.Drawing.Color.Black
        JvtXmtByte4L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtXmtByte4L.Location = New System.Drawing.Point(186, 184)
        JvtXmtByte4L.Name = "JvtXmtByte4L"
        JvtXmtByte4L.Size = New System.Drawing.Size(32, 19)
        JvtXmtByte4L.TabIndex = 593
        JvtXmtByte4L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtXmtByte4L.valrevexDisableBackColor = False
        JvtXmtByte4L.valrevexDisableText = False
        JvtXmtByte4L.valrevexDpName = "XmtByte4"
        JvtXmtByte4L.valrevexGrpIndex = 1
        'JvtXmtByte3L
        '
        JvtXmtByte3L.BackColor = System.Drawing.SystemColors.Control
        JvtXmtByte3L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtXmtByte3L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtXmtByte3L.ForeColor = System.Drawing.Color.Black
        JvtXmtByte3L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtXmtByte3L.Location = New System.Drawing.Point(186, 137)
        JvtXmtByte3L.Name = "JvtXmtByte3L"
        JvtXmtByte3L.Size = New System.Drawing.Size(32, 19)
        JvtXmtByte3L.TabIndex = 592
        JvtXmtByte3L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtXmtByte3L.valrevexDisableBackColor = False
        JvtXmtByte3L.valrevexDisableText = False
        JvtXmtByte3L.valrevexDpName = "XmtByte3"
        JvtXmtByte3L.valrevexGrpIndex = 1
        'JvtXmtByte2L
        '
        JvtXmtByte2L.BackColor = System.Drawing.SystemColors.Control
        JvtXmtByte2L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtXmtByte2L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtXmtByte2L.ForeColor = System.Drawing.Color.Black
        JvtXmtByte2L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtXmtByte2L.Location = New System.Drawing.Point(186, 90)
        JvtXmtByte2L.Name = "JvtXmtByte2L"
        JvtXmtByte2L.Size = New System.Drawing.Size(32, 19)
        JvtXmtByte2L.TabIndex = 591
        JvtXmtByte2L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtXmtByte2L.valrevexDisableBackColor = False
        JvtXmtByte2L.valrevexDisableText = False
        JvtXmtByte2L.valrevexDpName = "XmtByte2"
        JvtXmtByte2L.valrevexGrpIndex = 1
        'JvtXmtByte1L
        '
        JvtXmtByte1L.BackColor = System.Drawing.SystemColors.Control
        JvtXmtByte1L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtXmtByte1L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtXmtByte1L.ForeColor = System.Drawing.Color.Black
        JvtXmtByte1L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtXmtByte1L.Location = New System.Drawing.Point(186, 43)
        JvtXmtByte1L.Name = "JvtXmtByte1L"
        JvtXmtByte1L.Size = New System.Drawing.Size(32, 19)
        JvtXmtByte1L.TabIndex = 590
        JvtXmtByte1L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtXmtByte1L.valrevexDisableBackColor = False
        JvtXmtByte1L.valrevexDisableText = False
        JvtXmtByte1L.valrevexDpName = "XmtByte1"
        JvtXmtByte1L.valrevexGrpIndex = 1
        'JvtFCnt7L
        '
        JvtFCnt7L.BackColor = System.Drawing.SystemColors.Control
        JvtFCnt7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtFCnt7L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtFCnt7L.ForeColor = System.Drawing.Color.Black
        JvtFCnt7L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtFCnt7L.Location = New System.Drawing.Point(419, 325)
        JvtFCnt7L.Name = "JvtFCnt7L"
        JvtFCnt7L.Size = New System.Drawing.Size(44, 19)
        JvtFCnt7L.TabIndex = 567
        JvtFCnt7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtFCnt7L.valrevexDisableBackColor = False
        JvtFCnt7L.valrevexDisableText = False
        JvtFCnt7L.valrevexDpArrayIndex = 6
        JvtFCnt7L.valrevexDpName = "Bip2FebeCount-L"
        JvtFCnt7L.valrevexGrpIndex = 1
        'JvtLCnt7L
        '
        JvtLCnt7L.BackColor = System.Drawing.SystemColors.Control
        JvtLCnt7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtLCnt7L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtLCnt7L.ForeColor = System.Drawing.Color.Black
        JvtLCnt7L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtLCnt7L.Location = New System.Drawing.Point(313, 325)
        JvtLCnt7L.Name = "JvtLCnt7L"
        JvtLCnt7L.Size = New System.Drawing.Size(44, 19)
        JvtLCnt7L.TabIndex = 566
        JvtLCnt7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtLCnt7L.valrevexDisableBackColor = False
        JvtLCnt7L.valrevexDisableText = False
        JvtLCnt7L.valrevexDpArrayIndex = 6
        JvtLCnt7L.valrevexDpName = "Bip2Count-L"
        JvtLCnt7L.valrevexGrpIndex = 1
        'JvtFBer7L
        '
        JvtFBer7L.BackColor = System.Drawing.SystemColors.Control
        JvtFBer7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtFBer7L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtFBer7L.ForeColor = System.Drawing.Color.Black
        JvtFBer7L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtFBer7L.Location = New System.Drawing.Point(358, 325)
        JvtFBer7L.Name = "JvtFBer7L"
        JvtFBer7L.Size = New System.Drawing.Size(60, 19)
        JvtFBer7L.TabIndex = 565
        JvtFBer7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtFBer7L.valrevexDisableBackColor = False
        JvtFBer7L.valrevexDisableText = False
        JvtFBer7L.valrevexDpArrayIndex = 6
        JvtFBer7L.valrevexDpName = "Bip2FebeBer-L"
        JvtFBer7L.valrevexGrpIndex = 1
        'JvtLBer7L
        '
        JvtLBer7L.BackColor = System.Drawing.SystemColors.Control
        JvtLBer7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtLBer7L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtLBer7L.ForeColor = System.Drawing.Color.Black
        JvtLBer7L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtLBer7L.Location = New System.Drawing.Point(252, 325)
        JvtLBer7L.Name = "JvtLBer7L"
        JvtLBer7L.Size = New System.Drawing.Size(60, 19)
        JvtLBer7L.TabIndex = 564
        JvtLBer7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtLBer7L.valrevexDisableBackColor = False
        JvtLBer7L.valrevexDisableText = False
        JvtLBer7L.valrevexDpArrayIndex = 6
        JvtLBer7L.valrevexDpName = "Bip2Ber-L"
        JvtLBer7L.valrevexGrpIndex = 1
        'JvtRcvByte7L
        '
        JvtRcvByte7L.BackColor = System.Drawing.SystemColors.Control
        JvtRcvByte7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtRcvByte7L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtRcvByte7L.ForeColor = System.Drawing.Color.Black
        JvtRcvByte7L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtRcvByte7L.Location = New System.Drawing.Point(219, 325)
        JvtRcvByte7L.Name = "JvtRcvByte7L"
        JvtRcvByte7L.Size = New System.Drawing.Size(32, 19)
        JvtRcvByte7L.TabIndex = 563
        JvtRcvByte7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtRcvByte7L.valrevexDisableBackColor = False
        JvtRcvByte7L.valrevexDisableText = False
        JvtRcvByte7L.valrevexDpName = "JvtRcvByteL7"
        JvtRcvByte7L.valrevexGrpIndex = 1
        'JvtStatus7L
        '
        JvtStatus7L.BackColor = System.Drawing.SystemColors.Control
        JvtStatus7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtStatus7L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtStatus7L.ForeColor = System.Drawing.Color.Black
        JvtStatus7L.FormatToType = valrevexLabel.FormatType.None
        JvtStatus7L.Location = New System.Drawing.Point(111, 325)
        JvtStatus7L.Name = "JvtStatus7L"
        JvtStatus7L.Size = New System.Drawing.Size(74, 19)
        JvtStatus7L.TabIndex = 562
        JvtStatus7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtStatus7L.valrevexDisableBackColor = False
        JvtStatus7L.valrevexDisableText = False
        JvtStatus7L.valrevexDpArrayIndex = 6
        JvtStatus7L.valrevexDpName = "JvtStatus-L"
        JvtStatus7L.valrevexGrpIndex = 1
        'JvtVt7L
        '
        JvtVt7L.BackColor = System.Drawing.SystemColors.Control
        JvtVt7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtVt7L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtVt7L.ForeColor = System.Drawing.Color.Black
        JvtVt7L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtVt7L.Location = New System.Drawing.Point(72, 325)
        JvtVt7L.Name = "JvtVt7L"
        JvtVt7L.Size = New System.Drawing.Size(38, 19)
        JvtVt7L.TabIndex = 561
        JvtVt7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtVt7L.valrevexDisableBackColor = False
        JvtVt7L.valrevexDisableText = False
        JvtVt7L.valrevexDpArrayIndex = 6
        JvtVt7L.valrevexDpName = "SlotVt-L"
        JvtVt7L.valrevexGrpIndex = 1
        'JvtFCnt6L
        '
        JvtFCnt6L.BackColor = System.Drawing.SystemColors.Control
        JvtFCnt6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtFCnt6L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtFCnt6L.ForeColor = System.Drawing.Color.Black
        JvtFCnt6L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtFCnt6L.Location = New System.Drawing.Point(419, 278)
        JvtFCnt6L.Name = "JvtFCnt6L"
        JvtFCnt6L.Size = New System.Drawing.Size(44, 19)
        JvtFCnt6L.TabIndex = 557
        JvtFCnt6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtFCnt6L.valrevexDisableBackColor = False
        JvtFCnt6L.valrevexDisableText = False
        JvtFCnt6L.valrevexDpArrayIndex = 5
        JvtFCnt6L.valrevexDpName = "Bip2FebeCount-L"
        JvtFCnt6L.valrevexGrpIndex = 1
        'JvtLCnt6L
        '
        JvtLCnt6L.BackColor = System.Drawing.SystemColors.Control
        JvtLCnt6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtLCnt6L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtLCnt6L.ForeColor = System.Drawing.Color.Black
        JvtLCnt6L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtLCnt6L.Location = New System.Drawing.Point(313, 278)
        JvtLCnt6L.Name = "JvtLCnt6L"
        JvtLCnt6L.Size = New System.Drawing.Size(44, 19)
        JvtLCnt6L.TabIndex = 556
        JvtLCnt6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtLCnt6L.valrevexDisableBackColor = False
        JvtLCnt6L.valrevexDisableText = False
        JvtLCnt6L.valrevexDpArrayIndex = 5
        JvtLCnt6L.valrevexDpName = "Bip2Count-L"
        JvtLCnt6L.valrevexGrpIndex = 1
        'JvtFBer6L
        '
        JvtFBer6L.BackColor = System.Drawing.SystemColors.Control
        JvtFBer6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtFBer6L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtFBer6L.ForeColor = System.Drawing.Color.Black
        JvtFBer6L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtFBer6L.Location = New System.Drawing.Point(358, 278)
        JvtFBer6L.Name = "JvtFBer6L"
        JvtFBer6L.Size = New System.Drawing.Size(60, 19)
        JvtFBer6L.TabIndex = 555
        JvtFBer6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtFBer6L.valrevexDisableBackColor = False
        JvtFBer6L.valrevexDisableText = False
        JvtFBer6L.valrevexDpArrayIndex = 5
        JvtFBer6L.valrevexDpName = "Bip2FebeBer-L"
        JvtFBer6L.valrevexGrpIndex = 1
        'JvtLBer6L
        '
        JvtLBer6L.BackColor = System.Drawing.SystemColors.Control
        JvtLBer6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtLBer6L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtLBer6L.ForeColor = System.Drawing.Color.Black
        JvtLBer6L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtLBer6L.Location = New System.Drawing.Point(252, 278)
        JvtLBer6L.Name = "JvtLBer6L"
        JvtLBer6L.Size = New System.Drawing.Size(60, 19)
        JvtLBer6L.TabIndex = 554
        JvtLBer6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtLBer6L.valrevexDisableBackColor = False
        JvtLBer6L.valrevexDisableText = False
        JvtLBer6L.valrevexDpArrayIndex = 5
        JvtLBer6L.valrevexDpName = "Bip2Ber-L"
        JvtLBer6L.valrevexGrpIndex = 1
        'JvtRcvByte6L
        '
        JvtRcvByte6L.BackColor = System.Drawing.SystemColors.Control
        JvtRcvByte6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtRcvByte6L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtRcvByte6L.ForeColor = System.Drawing.Color.Black
        JvtRcvByte6L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtRcvByte6L.Location = New System.Drawing.Point(219, 278)
        JvtRcvByte6L.Name = "JvtRcvByte6L"
        JvtRcvByte6L.Size = New System.Drawing.Size(32, 19)
        JvtRcvByte6L.TabIndex = 553
        JvtRcvByte6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtRcvByte6L.valrevexDisableBackColor = False
        JvtRcvByte6L.valrevexDisableText = False
        JvtRcvByte6L.valrevexDpName = "JvtRcvByteL6"
        JvtRcvByte6L.valrevexGrpIndex = 1
        'JvtStatus6L
        '
        JvtStatus6L.BackColor = System.Drawing.SystemColors.Control
        JvtStatus6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtStatus6L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtStatus6L.ForeColor = System.Drawing.Color.Black
        JvtStatus6L.FormatToType = valrevexLabel.FormatType.None
        JvtStatus6L.Location = New System.Drawing.Point(111, 278)
        JvtStatus6L.Name = "JvtStatus6L"
        JvtStatus6L.Size = New System.Drawing.Size(74, 19)
        JvtStatus6L.TabIndex = 552
        JvtStatus6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtStatus6L.valrevexDisableBackColor = False
        JvtStatus6L.valrevexDisableText = False
        JvtStatus6L.valrevexDpArrayIndex = 5
        JvtStatus6L.valrevexDpName = "JvtStatus-L"
        JvtStatus6L.valrevexGrpIndex = 1
        'JvtVt6L
        '
        JvtVt6L.BackColor = System.Drawing.SystemColors.Control
        JvtVt6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtVt6L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtVt6L.ForeColor = System.Drawing.Color.Black
        JvtVt6L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtVt6L.Location = New System.Drawing.Point(72, 278)
        JvtVt6L.Name = "JvtVt6L"
        JvtVt6L.Size = New System.Drawing.Size(38, 19)
        JvtVt6L.TabIndex = 551
        JvtVt6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtVt6L.valrevexDisableBackColor = False
        JvtVt6L.valrevexDisableText = False
        JvtVt6L.valrevexDpArrayIndex = 5
        JvtVt6L.valrevexDpName = "SlotVt-L"
        JvtVt6L.valrevexGrpIndex = 1
        'JvtFCnt5L
        '
        JvtFCnt5L.BackColor = System.Drawing.SystemColors.Control
        JvtFCnt5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtFCnt5L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtFCnt5L.ForeColor = System.Drawing.Color.Black
        JvtFCnt5L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtFCnt5L.Location = New System.Drawing.Point(419, 231)
        JvtFCnt5L.Name = "JvtFCnt5L"
        JvtFCnt5L.Size = New System.Drawing.Size(44, 19)
        JvtFCnt5L.TabIndex = 547
        JvtFCnt5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtFCnt5L.valrevexDisableBackColor = False
        JvtFCnt5L.valrevexDisableText = False
        JvtFCnt5L.valrevexDpArrayIndex = 4
        JvtFCnt5L.valrevexDpName = "Bip2FebeCount-L"
        JvtFCnt5L.valrevexGrpIndex = 1
        'JvtLCnt5L
        '
        JvtLCnt5L.BackColor = System.Drawing.SystemColors.Control
        JvtLCnt5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtLCnt5L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtLCnt5L.ForeColor = System.Drawing.Color.Black
        JvtLCnt5L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtLCnt5L.Location = New System.Drawing.Point(313, 231)
        JvtLCnt5L.Name = "JvtLCnt5L"
        JvtLCnt5L.Size = New System.Drawing.Size(44, 19)
        JvtLCnt5L.TabIndex = 546
        JvtLCnt5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtLCnt5L.valrevexDisableBackColor = False
        JvtLCnt5L.valrevexDisableText = False
        JvtLCnt5L.valrevexDpArrayIndex = 4
        JvtLCnt5L.valrevexDpName = "Bip2Count-L"
        JvtLCnt5L.valrevexGrpIndex = 1
        'JvtFBer5L
        '
        JvtFBer5L.BackColor = System.Drawing.SystemColors.Control
        JvtFBer5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtFBer5L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtFBer5L.ForeColor = System.Drawing.Color.Black
        JvtFBer5L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtFBer5L.Location = New System.Drawing.Point(358, 231)
        JvtFBer5L.Name = "JvtFBer5L"
        JvtFBer5L.Size = New System.Drawing.Size(60, 19)
        JvtFBer5L.TabIndex = 545
        JvtFBer5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtFBer5L.valrevexDisableBackColor = False
        JvtFBer5L.valrevexDisableText = False
        JvtFBer5L.valrevexDpArrayIndex = 4
        JvtFBer5L.valrevexDpName = "Bip2FebeBer-L"
        JvtFBer5L.valrevexGrpIndex = 1
        'JvtLBer5L
        '
        JvtLBer5L.BackColor = System.Drawing.SystemColors.Control
        JvtLBer5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtLBer5L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtLBer5L.ForeColor = System.Drawing.Color.Black
        JvtLBer5L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtLBer5L.Location = New System.Drawing.Point(252, 231)
        JvtLBer5L.Name = "JvtLBer5L"
        JvtLBer5L.Size = New System.Drawing.Size(60, 19)
        JvtLBer5L.TabIndex = 544
        JvtLBer5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtLBer5L.valrevexDisableBackColor = False
        JvtLBer5L.valrevexDisableText = False
        JvtLBer5L.valrevexDpArrayIndex = 4
        JvtLBer5L.valrevexDpName = "Bip2Ber-L"
        JvtLBer5L.valrevexGrpIndex = 1
        'JvtRcvByte5L
        '
        JvtRcvByte5L.BackColor = System.Drawing.SystemColors.Control
        JvtRcvByte5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtRcvByte5L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtRcvByte5L.ForeColor = System.Drawing.Color.Black
        JvtRcvByte5L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtRcvByte5L.Location = New System.Drawing.Point(219, 231)
        JvtRcvByte5L.Name = "JvtRcvByte5L"
        JvtRcvByte5L.Size = New System.Drawing.Size(32, 19)
        JvtRcvByte5L.TabIndex = 543
        JvtRcvByte5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtRcvByte5L.valrevexDisableBackColor = False
        JvtRcvByte5L.valrevexDisableText = False
        JvtRcvByte5L.valrevexDpName = "JvtRcvByteL5"
        JvtRcvByte5L.valrevexGrpIndex = 1
        'JvtStatus5L
        '
        JvtStatus5L.BackColor = System.Drawing.SystemColors.Control
        JvtStatus5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtStatus5L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtStatus5L.ForeColor = System.Drawing.Color.Black
        JvtStatus5L.FormatToType = valrevexLabel.FormatType.None
        JvtStatus5L.Location = New System.Drawing.Point(111, 231)
        JvtStatus5L.Name = "JvtStatus5L"
        JvtStatus5L.Size = New System.Drawing.Size(74, 19)
        JvtStatus5L.TabIndex = 542
        JvtStatus5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtStatus5L.valrevexDisableBackColor = False
        JvtStatus5L.valrevexDisableText = False
        JvtStatus5L.valrevexDpArrayIndex = 4
        JvtStatus5L.valrevexDpName = "JvtStatus-L"
        JvtStatus5L.valrevexGrpIndex = 1
        'JvtVt5L
        '
        JvtVt5L.BackColor = System.Drawing.SystemColors.Control
        JvtVt5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtVt5L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JvtVt5L.ForeColor = System.Drawing.Color.Black
        JvtVt5L.FormatToType = valrevexLabel.FormatType.Hexadecimal
        JvtVt5L.Location = New System.Drawing.Point(72, 231)
        JvtVt5L.Name = "JvtVt5L"
        JvtVt5L.Size = New System.Drawing.Size(38, 19)
        JvtVt5L.TabIndex = 541
        JvtVt5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JvtVt5L.valrevexDisableBackColor = False
        JvtVt5L.valrevexDisableText = False
        JvtVt5L.valrevexDpArrayIndex = 4
        JvtVt5L.valrevexDpName = "SlotVt-L"
        JvtVt5L.valrevexGrpIndex = 1
        'JvtFCnt4L
        '
        JvtFCnt4L.BackColor = System.Drawing.SystemColors.Control
        JvtFCnt4L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JvtFCnt4L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
