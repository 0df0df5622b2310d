Imports System.Collections.Generic
Imports System.ComponentModel
Imports ValrevexControls.Defs
Imports ValrevexControls.valrevexMessageBox

Partial Public Class CDAXold
    Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

        Me.JvtVt3.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt3.valrevexGrpIndex = CType(1, Short)
        '
        'JvtVt2
        '
        Me.JvtVt2.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt2.ForeColor = System.Drawing.Color.Black
        Me.JvtVt2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.JvtVt2.Location = New System.Drawing.Point(33, 54)
        Me.JvtVt2.Name = "JvtVt2"
        Me.JvtVt2.Size = New System.Drawing.Size(22, 21)
        Me.JvtVt2.TabIndex = 12
        Me.JvtVt2.Text = "-"
        Me.JvtVt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt2.valrevexDisableBackColor = False
        Me.JvtVt2.valrevexDisableText = True
        Me.JvtVt2.valrevexDpArrayIndex = 1
        Me.JvtVt2.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt2.valrevexGrpIndex = CType(1, Short)
        '
        'JvtVt1
        '
        Me.JvtVt1.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt1.ForeColor = System.Drawing.Color.Black
        Me.JvtVt1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.JvtVt1.Location = New System.Drawing.Point(33, 33)
        Me.JvtVt1.Name = "JvtVt1"
        Me.JvtVt1.Size = New System.Drawing.Size(22, 21)
        Me.JvtVt1.TabIndex = 2
        Me.JvtVt1.Text = "-"
        Me.JvtVt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt1.valrevexDisableBackColor = False
        Me.JvtVt1.valrevexDisableText = True
        Me.JvtVt1.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt1.valrevexGrpIndex = CType(1, Short)
        '
        'SlotAssigned7
        '
        Me.SlotAssigned7.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned7.Location = New System.Drawing.Point(14, 159)
        Me.SlotAssigned7.Name = "SlotAssigned7"
        Me.SlotAssigned7.Size = New System.Drawing.Size(16, 21)
        Me.SlotAssigned7.TabIndex = 61
        Me.SlotAssigned7.UseVisualStyleBackColor = False
        Me.SlotAssigned7.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned7.valrevexDisableBackColor = False
        Me.SlotAssigned7.valrevexDisableText = False
        Me.SlotAssigned7.valrevexDpArrayIndex = 6
        Me.SlotAssigned7.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned7.valrevexGrpIndex = CType(1, Short)
        '
        'SlotAssigned6
        '
        Me.SlotAssigned6.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned6.Location = New System.Drawing.Point(14, 138)
        Me.SlotAssigned6.Name = "SlotAssigned6"
        Me.SlotAssigned6.Size = New System.Drawing.Size(16, 21)
        Me.SlotAssigned6.TabIndex = 51
        Me.SlotAssigned6.UseVisualStyleBackColor = False
        Me.SlotAssigned6.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned6.valrevexDisableBackColor = False
        Me.SlotAssigned6.valrevexDisableText = False
        Me.SlotAssigned6.valrevexDpArrayIndex = 5
        Me.SlotAssigned6.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned6.valrevexGrpIndex = CType(1, Short)
        '
        'SlotAssigned5
        '
        Me.SlotAssigned5.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned5.Location = New System.Drawing.Point(14, 117)
        Me.SlotAssigned5.Name = "SlotAssigned5"
        Me.SlotAssigned5.Size = New System.Drawing.Size(16, 21)
        Me.SlotAssigned5.TabIndex = 41
        Me.SlotAssigned5.UseVisualStyleBackColor = False
        Me.SlotAssigned5.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned5.valrevexDisableBackColor = False
        Me.SlotAssigned5.valrevexDisableText = False
        Me.SlotAssigned5.valrevexDpArrayIndex = 4
        Me.SlotAssigned5.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned5.valrevexGrpIndex = CType(1, Short)
        '
        'SlotAssigned4
        '
        Me.SlotAssigned4.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned4.Location = New System.Drawing.Point(14, 96)
        Me.SlotAssigned4.Name = "SlotAssigned4"
        Me.SlotAssigned4.Size = New System.Drawing.Size(16, 21)
        Me.SlotAssigned4.TabIndex = 31
        Me.SlotAssigned4.UseVisualStyleBackColor = False
        Me.SlotAssigned4.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned4.valrevexDisableBackColor = False
        Me.SlotAssigned4.valrevexDisableText = False
        Me.SlotAssigned4.valrevexDpArrayIndex = 3
        Me.SlotAssigned4.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned4.valrevexGrpIndex = CType(1, Short)
        '
        'SlotAssigned3
        '
        Me.SlotAssigned3.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned3.Location = New System.Drawing.Point(14, 75)
        Me.SlotAssigned3.Name = "SlotAssigned3"
        Me.SlotAssigned3.Size = New System.Drawing.Size(16, 21)
        Me.SlotAssigned3.TabIndex = 21
        Me.SlotAssigned3.UseVisualStyleBackColor = False
        Me.SlotAssigned3.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned3.valrevexDisableBackColor = False
        Me.SlotAssigned3.valrevexDisableText = False
        Me.SlotAssigned3.valrevexDpArrayIndex = 2
        Me.SlotAssigned3.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned3.valrevexGrpIndex = CType(1, Short)
        '
        'SlotAssigned2
        '
        Me.SlotAssigned2.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned2.Location = New System.Drawing.Point(14, 54)
        Me.SlotAssigned2.Name = "SlotAssigned2"
        Me.SlotAssigned2.Size = New System.Drawing.Size(16, 21)
        Me.SlotAssigned2.TabIndex = 11
        Me.SlotAssigned2.UseVisualStyleBackColor = False
        Me.SlotAssigned2.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned2.valrevexDisableBackColor = False
        Me.SlotAssigned2.valrevexDisableText = False
        Me.SlotAssigned2.valrevexDpArrayIndex = 1
        Me.SlotAssigned2.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned2.valrevexGrpIndex = CType(1, Short)
        '
        'SlotAssigned1
        '
        Me.SlotAssigned1.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned1.Location = New System.Drawing.Point(14, 33)
        Me.SlotAssigned1.Name = "SlotAssigned1"
        Me.SlotAssigned1.Size = New System.Drawing.Size(16, 21)
        Me.SlotAssigned1.TabIndex = 1
        Me.SlotAssigned1.UseVisualStyleBackColor = False
        Me.SlotAssigned1.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned1.valrevexDisableBackColor = False
        Me.SlotAssigned1.valrevexDisableText = False
        Me.SlotAssigned1.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned1.valrevexGrpIndex = CType(1, Short)
        '
        'lblSlot7
        '
        Me.lblSlot7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot7.Location = New System.Drawing.Point(3, 159)
        Me.lblSlot7.Name = "lblSlot7"
        Me.lblSlot7.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot7.TabIndex = 492
        Me.lblSlot7.Text = "7"
        Me.lblSlot7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(3, 138)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, 21)
        Me.Label67.TabIndex = 491
        Me.Label67.Text = "6"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot5
        '
        Me.lblSlot5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot5.Location = New System.Drawing.Point(3, 117)
        Me.lblSlot5.Name = "lblSlot5"
        Me.lblSlot5.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot5.TabIndex = 490
        Me.lblSlot5.Text = "5"
        Me.lblSlot5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot4
        '
        Me.lblSlot4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot4.Location = New System.Drawing.Point(3, 96)
        Me.lblSlot4.Name = "lblSlot4"
        Me.lblSlot4.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot4.TabIndex = 489
        Me.lblSlot4.Text = "4"
        Me.lblSlot4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot3
        '
        Me.lblSlot3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot3.Location = New System.Drawing.Point(3, 75)
        Me.lblSlot3.Name = "lblSlot3"
        Me.lblSlot3.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot3.TabIndex = 488
        Me.lblSlot3.Text = "3"
        Me.lblSlot3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot2
        '
        Me.lblSlot2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot2.Location = New System.Drawing.Point(3, 54)
        Me.lblSlot2.Name = "lblSlot2"
        Me.lblSlot2.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot2.TabIndex = 487
        Me.lblSlot2.Text = "2"
        Me.lblSlot2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot1
        '
        Me.lblSlot1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot1.Location = New System.Drawing.Point(3, 33)
        Me.lblSlot1.Name = "lblSlot1"
        Me.lblSlot1.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot1.TabIndex = 2
        Me.lblSlot1.Text = "1"
        Me.lblSlot1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFarCvCount
        '
        Me.lblFarCvCount.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarCvCount.Location = New System.Drawing.Point(342, 20)
        Me.lblFarCvCount.Name = "lblFarCvCount"
        Me.lblFarCvCount.Size = New System.Drawing.Size(52, 15)
        Me.lblFarCvCount.TabIndex = 548
        Me.lblFarCvCount.Text = "CV"
        Me.lblFarCvCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFarCvCount.valrevexDpName = "SlotFarCvCnt"
        Me.lblFarCvCount.valrevexGrpIndex = CType(1, Short)
        '
        'lblBerCount
        '
        Me.lblBerCount.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBerCount.Location = New System.Drawing.Point(205, 20)
        Me.lblBerCount.Name = "lblBerCount"
        Me.lblBerCount.Size = New System.Drawing.Size(61, 15)
        Me.lblBerCount.TabIndex = 540
        Me.lblBerCount.Text = "BER"
        Me.lblBerCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBerCount.valrevexDpName = "SlotBerCnt"
        Me.lblBerCount.valrevexGrpIndex = CType(1, Short)
        '
        'lblCvCount
        '
        Me.lblCvCount.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCvCount.Location = New System.Drawing.Point(149, 20)
        Me.lblCvCount.Name = "lblCvCount"
        Me.lblCvCount.Size = New System.Drawing.Size(54, 15)
        Me.lblCvCount.TabIndex = 532
        Me.lblCvCount.Text = "CV"
        Me.lblCvCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCvCount.valrevexDpName = "SlotCvCnt"
        Me.lblCvCount.valrevexGrpIndex = CType(1, Short)
        '
        'lblXmtTestByte
        '
        Me.lblXmtTestByte.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtTestByte.Location = New System.Drawing.Point(461, 20)
        Me.lblXmtTestByte.Name = "lblXmtTestByte"
        Me.lblXmtTestByte.Size = New System.Drawing.Size(45, 15)
        Me.lblXmtTestByte.TabIndex = 575
        Me.lblXmtTestByte.Text = "XMT"
        Me.lblXmtTestByte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXmtTestByte.valrevexDpName = "SlotXmtTByte"
        Me.lblXmtTestByte.valrevexGrpIndex = CType(1, Short)
        '
        'lblRcvTestByte
        '
        Me.lblRcvTestByte.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvTestByte.Location = New System.Drawing.Point(507, 20)
        Me.lblRcvTestByte.Name = "lblRcvTestByte"
        Me.lblRcvTestByte.Size = New System.Drawing.Size(27, 15)
        Me.lblRcvTestByte.TabIndex = 564
        Me.lblRcvTestByte.Text = "RCV"
        Me.lblRcvTestByte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvTestByte.valrevexDpName = "SlotRcvTByte"
        Me.lblRcvTestByte.valrevexGrpIndex = CType(1, Short)
        '
        'lblFarBerCount
        '
        Me.lblFarBerCount.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBerCount.Location = New System.Drawing.Point(398, 20)
        Me.lblFarBerCount.Name = "lblFarBerCount"
        Me.lblFarBerCount.Size = New System.Drawing.Size(59, 15)
        Me.lblFarBerCount.TabIndex = 556
        Me.lblFarBerCount.Text = "BER"
        Me.lblFarBerCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFarBerCount.valrevexDpName = "SlotFarBerCnt"
        Me.lblFarBerCount.valrevexGrpIndex = CType(1, Short)
        '
        'lblSlotVt
        '
        Me.lblSlotVt.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlotVt.Location = New System.Drawing.Point(31, 20)
        Me.lblSlotVt.Name = "lblSlotVt"
        Me.lblSlotVt.Size = New System.Drawing.Size(32, 15)
        Me.lblSlotVt.TabIndex = 508
        Me.lblSlotVt.Text = "VT#"
        Me.lblSlotVt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSlotVt.valrevexDpName = "SlotVtAssigned"
        Me.lblSlotVt.valrevexGrpIndex = CType(1, Short)
        '
        'lblSlotAssigned
        '
        Me.lblSlotAssigned.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlotAssigned.Location = New System.Drawing.Point(2, 20)
        Me.lblSlotAssigned.Name = "lblSlotAssigned"
        Me.lblSlotAssigned.Size = New System.Drawing.Size(26, 15)
        Me.lblSlotAssigned.TabIndex = 494
        Me.lblSlotAssigned.Text = "Slot"
        Me.lblSlotAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlotAssigned.valrevexDpName = "SlotAssigned"
        Me.lblSlotAssigned.valrevexGrpIndex = CType(1, Short)
        '
        'lblBerThreshold
        '
        Me.lblBerThreshold.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBerThreshold.Location = New System.Drawing.Point(268, 20)
        Me.lblBerThreshold.Name = "lblBerThreshold"
        Me.lblBerThreshold.Size = New System.Drawing.Size(72, 15)
        Me.lblBerThreshold.TabIndex = 585
        Me.lblBerThreshold.Text = "Alarm @"
        Me.lblBerThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBerThreshold.valrevexDpName = "SlotBerAlarm"
        Me.lblBerThreshold.valrevexGrpIndex = CType(1, Short)
        '
        'CvCntClrAll
        '
        Me.CvCntClrAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.CvCntClrAll.BackColor = System.Drawing.SystemColors.Control
        Me.CvCntClrAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CvCntClrAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CvCntClrAll.ForeColor = System.Drawing.Color.Black
        Me.CvCntClrAll.Location = New System.Drawing.Point(148, 181)
        Me.CvCntClrAll.Name = "CvCntClrAll"
        Me.CvCntClrAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CvCntClrAll.Size = New System.Drawing.Size(57, 16)
        Me.CvCntClrAll.TabIndex = 71
        Me.CvCntClrAll.Text = "Clear CVs"
        Me.CvCntClrAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvCntClrAll.UseVisualStyleBackColor = False
        Me.CvCntClrAll.valrevexAllowCheckedWhenDisabled = False
        Me.CvCntClrAll.valrevexDisableBackColor = False
        Me.CvCntClrAll.valrevexDisableText = False
        Me.CvCntClrAll.valrevexDpName = "SlotCvCntClrAll"
        Me.CvCntClrAll.valrevexGrpIndex = CType(1, Short)
        '
        'FarCvCntClrAll
        '
        Me.FarCvCntClrAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.FarCvCntClrAll.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvCntClrAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.FarCvCntClrAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FarCvCntClrAll.ForeColor = System.Drawing.Color.Black
        Me.FarCvCntClrAll.Location = New System.Drawing.Point(341, 181)
        Me.FarCvCntClrAll.Name = "FarCvCntClrAll"
        Me.FarCvCntClrAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FarCvCntClrAll.Size = New System.Drawing.Size(57, 16)
        Me.FarCvCntClrAll.TabIndex = 72
        Me.FarCvCntClrAll.Text = "Clear CVs"
        Me.FarCvCntClrAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvCntClrAll.UseVisualStyleBackColor = False
        Me.FarCvCntClrAll.valrevexAllowCheckedWhenDisabled = False
        Me.FarCvCntClrAll.valrevexDisableBackColor = False
        Me.FarCvCntClrAll.valrevexDisableText = False
        Me.FarCvCntClrAll.valrevexDpName = "SlotFarCvCntClrAll"
        Me.FarCvCntClrAll.valrevexGrpIndex = CType(1, Short)
        '
        'lblSlotStatus
        '
        Me.lblSlotStatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlotStatus.Location = New System.Drawing.Point(57, 20)
        Me.lblSlotStatus.Name = "lblSlotStatus"
        Me.lblSlotStatus.Size = New System.Drawing.Size(90, 15)
        Me.lblSlotStatus.TabIndex = 524
        Me.lblSlotStatus.Text = "Status"
        Me.lblSlotStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSlotStatus.valrevexDpName = "SlotStatus"
        Me.lblSlotStatus.valrevexGrpIndex = CType(1, Short)
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.Slot)
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Controls.Add(Me.lblSlot)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLocation.Location = New System.Drawing.Point(NumOfRowsT1, 404)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(322, 37)
        Me.grbLocation.TabIndex = 4
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'Slot
        '
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.Location = New System.Drawing.Point(248, 13)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(46, 21)
        Me.Slot.TabIndex = 107
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = CType(1, Short)
        '
        'Shelf
        '
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.Location = New System.Drawing.Point(151, 13)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(46, 21)
        Me.Shelf.TabIndex = 106
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = CType(1, Short)
        '
        'Rack
        '
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.Location = New System.Drawing.Point(42, 13)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(46, 21)
        Me.Rack.TabIndex = 105
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = CType(1, Short)
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(216, 13)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(49, 21)
        Me.lblSlot.TabIndex = 388
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = CType(1, Short)
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(111, 13)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(49, 21)
        Me.lblShelf.TabIndex = 387
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = CType(1, Short)
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(7, 13)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(49, 21)
        Me.lblRack.TabIndex = 386
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = CType(1, Short)
        '
        'grbUnit
        '
        Me.grbUnit.Controls.Add(Me.VCXOVoltage)
        Me.grbUnit.Controls.Add(Me.lblVCXOVoltage)
        Me.grbUnit.Controls.Add(Me.Temperature)
        Me.grbUnit.Controls.Add(Me.UnitStatus)
        Me.grbUnit.Controls.Add(Me.Paddleboard)
        Me.grbUnit.Controls.Add(Me.lblPaddleboard)
        Me.grbUnit.Controls.Add(Me.lblTemperature)
        Me.grbUnit.Controls.Add(Me.lblUnitStatus)
        Me.grbUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbUnit.Location = New System.Drawing.Point(352, 344)
        Me.grbUnit.Name = "grbUnit"
        Me.grbUnit.Size = New System.Drawing.Size(214, 97)
        Me.grbUnit.TabIndex = 5
        Me.grbUnit.TabStop = False
        Me.grbUnit.Text = "Unit Monitor"
        '
        'VCXOVoltage
        '
        Me.VCXOVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.VCXOVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VCXOVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCXOVoltage.ForeColor = System.Drawing.Color.Black
        Me.VCXOVoltage.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VCXOVoltage.Location = New System.Drawing.Point(91, 54)
        Me.VCXOVoltage.Name = "VCXOVoltage"
        Me.VCXOVoltage.Size = New System.Drawing.Size(114, 19)
        Me.VCXOVoltage.TabIndex = 545
        Me.VCXOVoltage.Text = "-"
        Me.VCXOVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VCXOVoltage.valrevexDisableBackColor = False
        Me.VCXOVoltage.valrevexDisableText = False
        Me.VCXOVoltage.valrevexDpName = "VCXOVoltage"
        Me.VCXOVoltage.valrevexGrpIndex = CType(1, Short)
        '
        'lblVCXOVoltage
        '
        Me.lblVCXOVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVCXOVoltage.Location = New System.Drawing.Point(6, 54)
        Me.lblVCXOVoltage.Name = "lblVCXOVoltage"
        Me.lblVCXOVoltage.Size = New System.Drawing.Size(88, 19)
        Me.lblVCXOVoltage.TabIndex = 546
        Me.lblVCXOVoltage.Text = "VCXO Voltage"
        Me.lblVCXOVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVCXOVoltage.valrevexDpName = "VCXOVoltage"
        Me.lblVCXOVoltage.valrevexGrpIndex = CType(1, Short)
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Temperature.Location = New System.Drawing.Point(91, 74)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(114, 19)
        Me.Temperature.TabIndex = 110
        Me.Temperature.Text = "-"
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = CType(1, Short)
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(91, 14)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(114, 19)
        Me.UnitStatus.TabIndex = 108
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = CType(1, Short)
        '
        'Paddleboard
        '
        Me.Paddleboard.BackColor = System.Drawing.SystemColors.Control
        Me.Paddleboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Paddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paddleboard.ForeColor = System.Drawing.Color.Black
        Me.Paddleboard.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Paddleboard.Location = New System.Drawing.Point(91, 34)
        Me.Paddleboard.Name = "Paddleboard"
        Me.Paddleboard.Size = New System.Drawing.Size(114, 19)
        Me.Paddleboard.TabIndex = 109
        Me.Paddleboard.Text = "-"
        Me.Paddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Paddleboard.valrevexDisableBackColor = False
        Me.Paddleboard.valrevexDisableText = False
        Me.Paddleboard.valrevexDpName = "Paddleboard"
        Me.Paddleboard.valrevexGrpIndex = CType(1, Short)
        '
        'lblPaddleboard
        '
        Me.lblPaddleboard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleboard.Location = New System.Drawing.Point(6, 34)
        Me.lblPaddleboard.Name = "lblPaddleboard"
        Me.lblPaddleboard.Size = New System.Drawing.Size(88, 19)
        Me.lblPaddleboard.TabIndex = 387
        Me.lblPaddleboard.Text = "Paddleboard"
        Me.lblPaddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaddleboard.valrevexDpName = "Paddleboard"
        Me.lblPaddleboard.valrevexGrpIndex = CType(1, Short)
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(6, 74)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(88, 19)
        Me.lblTemperature.TabIndex = 544
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = CType(1, Short)
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(6, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(88, 19)
        Me.lblUnitStatus.TabIndex = 542
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = CType(1, Short)
        '
        'grbMode
        '
        Me.grbMode.Controls.Add(Me.OpModeAwake)
        Me.grbMode.Controls.Add(Me.UnitMode)
        Me.grbMode.Controls.Add(Me.lblUnitMode)
        Me.grbMode.Controls.Add(Me.OpModeSleep)
        Me.grbMode.Controls.Add(Me.lblOpMode)
        Me.grbMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMode.Location = New System.Drawing.Point(NumOfRowsT1, 344)
        Me.grbMode.Name = "grbMode"
        Me.grbMode.Size = New System.Drawing.Size(160, 59)
        Me.grbMode.TabIndex = 546
        Me.grbMode.TabStop = False
        Me.grbMode.Text = "Mode"
        '
        'OpModeAwake
        '
        Me.OpModeAwake.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeAwake.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeAwake.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeAwake.ForeColor = System.Drawing.Color.Black
        Me.OpModeAwake.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OpModeAwake.ItemHeight = 13
        Me.OpModeAwake.Location = New System.Drawing.Point(67, 13)
        Me.OpModeAwake.MaxDropDownItems = 20
        Me.OpModeAwake.Name = "OpModeAwake"
        Me.OpModeAwake.Size = New System.Drawing.Size(85, 21)
        Me.OpModeAwake.TabIndex = 547
        Me.OpModeAwake.ValuesToDiscard = Nothing
        Me.OpModeAwake.ValuesToKeep = Nothing
        Me.OpModeAwake.valrevexDisableText = False
        Me.OpModeAwake.valrevexDpAdditionalValue = Nothing
        Me.OpModeAwake.valrevexDpMax = CType(0, Short)
        Me.OpModeAwake.valrevexDpMin = CType(0, Short)
        Me.OpModeAwake.valrevexDpName = "OpModeAwake"
        Me.OpModeAwake.valrevexGrpIndex = CType(1, Short)
        '
        'UnitMode
        '
        Me.UnitMode.BackColor = System.Drawing.SystemColors.Control
        Me.UnitMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitMode.ForeColor = System.Drawing.Color.Black
        Me.UnitMode.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitMode.Location = New System.Drawing.Point(67, 34)
        Me.UnitMode.Name = "UnitMode"
        Me.UnitMode.Size = New System.Drawing.Size(85, 21)
        Me.UnitMode.TabIndex = 546
        Me.UnitMode.Text = "-"
        Me.UnitMode.valrevexDisableBackColor = False
        Me.UnitMode.valrevexDisableText = False
        Me.UnitMode.valrevexDpName = "UnitMode"
        Me.UnitMode.valrevexGrpIndex = CType(1, Short)
        '
        'lblUnitMode
        '
        Me.lblUnitMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitMode.Location = New System.Drawing.Point(6, 34)
        Me.lblUnitMode.Name = "lblUnitMode"
        Me.lblUnitMode.Size = New System.Drawing.Size(88, 19)
        Me.lblUnitMode.TabIndex = 545
        Me.lblUnitMode.Text = "PDH"
        Me.lblUnitMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitMode.valrevexDpName = "UnitMode"
        Me.lblUnitMode.valrevexGrpIndex = CType(1, Short)
        '
        'OpModeSleep
        '
        Me.OpModeSleep.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeSleep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeSleep.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeSleep.ForeColor = System.Drawing.Color.Black
        Me.OpModeSleep.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OpModeSleep.ItemHeight = 13
        Me.OpModeSleep.Location = New System.Drawing.Point(67, 13)
        Me.OpModeSleep.MaxDropDownItems = 20
        Me.OpModeSleep.Name = "OpModeSleep"
        Me.OpModeSleep.Size = New System.Drawing.Size(85, 21)
        Me.OpModeSleep.TabIndex = 544
        Me.OpModeSleep.ValuesToDiscard = Nothing
        Me.OpModeSleep.ValuesToKeep = Nothing
        Me.OpModeSleep.valrevexDisableText = False
        Me.OpModeSleep.valrevexDpAdditionalValue = Nothing
        Me.OpModeSleep.valrevexDpMax = CType(0, Short)
        Me.OpModeSleep.valrevexDpMin = CType(0, Short)
        Me.OpModeSleep.valrevexDpName = "OpModeSleep"
        Me.OpModeSleep.valrevexGrpIndex = CType(1, Short)
        '
        'lblOpMode
        '
        Me.lblOpMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpMode.Location = New System.Drawing.Point(6, 14)
        Me.lblOpMode.Name = "lblOpMode"
        Me.lblOpMode.Size = New System.Drawing.Size(88, 19)
        Me.lblOpMode.TabIndex = 542
        Me.lblOpMode.Text = "Operation"
        Me.lblOpMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpMode.valrevexDpName = "OpModeAwake"
        Me.lblOpMode.valrevexGrpIndex = CType(1, Short)
        '
        'TabCrossConnect
        '
        Me.TabCrossConnect.Controls.Add(Me.grbCrossConnect)
        Me.TabCrossConnect.Location = New System.Drawing.Point(4, 23)
        Me.TabCrossConnect.Name = "TabCrossConnect"
        Me.TabCrossConnect.Size = New System.Drawing.Size(594, 453)
        Me.TabCrossConnect.TabIndex = 7
        Me.TabCrossConnect.Text = "Cross-Connect"
        '
        'grbCrossConnect
        '
        Me.grbCrossConnect.Controls.Add(Me.Label7)
        Me.grbCrossConnect.Controls.Add(Me.Label8)
        Me.grbCrossConnect.Controls.Add(Me.Label9)
        Me.grbCrossConnect.Controls.Add(Me.Label10)
        Me.grbCrossConnect.Controls.Add(Me.ColumnChNums)
        Me.grbCrossConnect.Controls.Add(Me.PortPColumn)
        Me.grbCrossConnect.Controls.Add(Me.PortQColumn)
        Me.grbCrossConnect.Controls.Add(Me.PortRColumn)
        Me.grbCrossConnect.Controls.Add(Me.PortSColumn)
        Me.grbCrossConnect.Controls.Add(Me.Label6)
        Me.grbCrossConnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grbCrossConnect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbCrossConnect.Location = New System.Drawing.Point(0, -6)
        Me.grbCrossConnect.Name = "grbCrossConnect"
        Me.grbCrossConnect.Size = New System.Drawing.Size(594, 438)
        Me.grbCrossConnect.TabIndex = 6
        Me.grbCrossConnect.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(318, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 16)
        Me.Label7.TabIndex = 577
        Me.Label7.Text = "Port Q"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(454, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 16)
        Me.Label8.TabIndex = 576
        Me.Label8.Text = "Port P"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(182, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 16)
        Me.Label9.TabIndex = 575
        Me.Label9.Text = "Port R"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(46, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 16)
        Me.Label10.TabIndex = 574
        Me.Label10.Text = "Port S"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColumnChNums
        '
        Me.ColumnChNums.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnChNums.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnChNums.ItemHeight = 12
        Me.ColumnChNums.Location = New System.Drawing.Point(8, 47)
        Me.ColumnChNums.Name = "ColumnChNums"
        Me.ColumnChNums.NumberOfRows = NumOfRowsT1
        Me.ColumnChNums.Prefix = ""
        Me.ColumnChNums.Size = New System.Drawing.Size(NumOfRowsT1, 289)
        Me.ColumnChNums.TabIndex = 617
        '
        'PortPColumn
        '
        Me.PortPColumn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PortPColumn.BackColor = System.Drawing.SystemColors.Control
        Me.PortPColumn.ContextMenu = Me.cmSlot
        Me.PortPColumn.ContextMenuChan = Me.cmPort
        Me.PortPColumn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortPColumn.Location = New System.Drawing.Point(453, NumOfRowsT1)
        Me.PortPColumn.Name = "PortPColumn"
        Me.PortPColumn.Size = New System.Drawing.Size(136, 408)
        Me.PortPColumn.SlotsAssigned = False
        Me.PortPColumn.TabIndex = 4
        Me.PortPColumn.UnitMode = valrevexCrossConnectOld.UnitModes.T1
        Me.PortPColumn.valrevexDpArrayIndex = 3
        Me.PortPColumn.valrevexDpName = "PortP"
        Me.PortPColumn.valrevexGrpIndex = CType(3, Short)
        '
        'cmSlot
        '
        Me.cmSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.bulkslot1, Me.bulkslot2, Me.bulkslot3, Me.bulkslot4, Me.bulkslot5, Me.bulkslot6, Me.bulkslot7, Me.MenuItem1, Me.bulkslotClear})
        '
        'bulkslot1
        '
        Me.bulkslot1.Index = 0
        Me.bulkslot1.Text = "Slot 1"
        '
        'bulkslot2
        '
        Me.bulkslot2.Index = 1
        Me.bulkslot2.Text = "Slot 2"
        '
        'bulkslot3
        '
        Me.bulkslot3.Index = 2
        Me.bulkslot3.Text = "Slot 3"
        '
        'bulkslot4
        '
        Me.bulkslot4.Index = 3
        Me.bulkslot4.Text = "Slot 4"
        '
        'bulkslot5
        '
        Me.bulkslot5.Index = 4
        Me.bulkslot5.Text = "Slot 5"
        '
        'bulkslot6
        '
        Me.bulkslot6.Index = 5
        Me.bulkslot6.Text = "Slot 6"
        '
        'bulkslot7
        '
        Me.bulkslot7.Index = 6
        Me.bulkslot7.Text = "Slot 7"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 7
        Me.MenuItem1.Text = "-"
        '
        'bulkslotClear
        '
        Me.bulkslotClear.Index = 8
        Me.bulkslotClear.Text = "Clear Port"
        '
        'cmPort
        '
        Me.cmPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearCh, Me.ConnectCh, Me.HpCh, Me.sep1, Me.ClearPort, Me.ConnectPort, Me.HpPort, Me.HpPtmChA, Me.HpPtmChB, Me.MenuItem4, Me.SetToNMS, Me.MenuItem2, Me.SetToCleared, Me.SetAllToCleared, Me.ResetAllCleared, Me.MenuItem6, Me.SetToPRBS, Me.SetAllToPRBS, Me.ResetAllPRBS, Me.MenuItem5, Me.ClearTable})
        '
    End Sub

#End Region


End Class
