Partial Class CDAXv3
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'SlotStatus4
        '
        Me.SlotStatus4.Name = "SlotStatus4"
        Me.SlotStatus4.Size = New System.Drawing.Size(c_grbMode_Height_with_Evol_Mode, m_E1Option)
        Me.SlotStatus4.TabIndex = 33
        Me.SlotStatus4.Text = "-"
        Me.SlotStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatus4.valrevexDisableBackColor = False
        Me.SlotStatus4.valrevexDisableText = True
        Me.SlotStatus4.valrevexDpArrayIndex = 3
        Me.SlotStatus4.valrevexDpName = "SlotStatus"
        Me.SlotStatus4.valrevexGrpIndex = 1
        '
        'SlotStatus3
        '
        Me.SlotStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatus3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatus3.ForeColor = System.Drawing.Color.Black
        Me.SlotStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.SlotStatus3.Location = New System.Drawing.Point(57, 75)
        Me.SlotStatus3.Name = "SlotStatus3"
        Me.SlotStatus3.Size = New System.Drawing.Size(c_grbMode_Height_with_Evol_Mode, m_E1Option)
        Me.SlotStatus3.TabIndex = 23
        Me.SlotStatus3.Text = "-"
        Me.SlotStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatus3.valrevexDisableBackColor = False
        Me.SlotStatus3.valrevexDisableText = True
        Me.SlotStatus3.valrevexDpArrayIndex = 2
        Me.SlotStatus3.valrevexDpName = "SlotStatus"
        Me.SlotStatus3.valrevexGrpIndex = 1
        '
        'SlotStatus2
        '
        Me.SlotStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatus2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatus2.ForeColor = System.Drawing.Color.Black
        Me.SlotStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.SlotStatus2.Location = New System.Drawing.Point(57, 54)
        Me.SlotStatus2.Name = "SlotStatus2"
        Me.SlotStatus2.Size = New System.Drawing.Size(c_grbMode_Height_with_Evol_Mode, m_E1Option)
        Me.SlotStatus2.TabIndex = AlertsGroupIndex
        Me.SlotStatus2.Text = "-"
        Me.SlotStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatus2.valrevexDisableBackColor = False
        Me.SlotStatus2.valrevexDisableText = True
        Me.SlotStatus2.valrevexDpArrayIndex = 1
        Me.SlotStatus2.valrevexDpName = "SlotStatus"
        Me.SlotStatus2.valrevexGrpIndex = 1
        '
        'SlotStatus1
        '
        Me.SlotStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatus1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatus1.ForeColor = System.Drawing.Color.Black
        Me.SlotStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.SlotStatus1.Location = New System.Drawing.Point(57, 33)
        Me.SlotStatus1.Name = "SlotStatus1"
        Me.SlotStatus1.Size = New System.Drawing.Size(c_grbMode_Height_with_Evol_Mode, m_E1Option)
        Me.SlotStatus1.TabIndex = 3
        Me.SlotStatus1.Text = "-"
        Me.SlotStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatus1.valrevexDisableBackColor = False
        Me.SlotStatus1.valrevexDisableText = True
        Me.SlotStatus1.valrevexDpName = "SlotStatus"
        Me.SlotStatus1.valrevexGrpIndex = 1
        '
        'JvtVt7
        '
        Me.JvtVt7.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt7.ForeColor = System.Drawing.Color.Black
        Me.JvtVt7.FormatToType = valrevexLabel.FormatType.None
        Me.JvtVt7.Location = New System.Drawing.Point(33, 159)
        Me.JvtVt7.Name = "JvtVt7"
        Me.JvtVt7.Size = New System.Drawing.Size(22, m_E1Option)
        Me.JvtVt7.TabIndex = 62
        Me.JvtVt7.Text = "-"
        Me.JvtVt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt7.valrevexDisableBackColor = False
        Me.JvtVt7.valrevexDisableText = True
        Me.JvtVt7.valrevexDpArrayIndex = 6
        Me.JvtVt7.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt7.valrevexGrpIndex = 1
        '
        'JvtVt6
        '
        Me.JvtVt6.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt6.ForeColor = System.Drawing.Color.Black
        Me.JvtVt6.FormatToType = valrevexLabel.FormatType.None
        Me.JvtVt6.Location = New System.Drawing.Point(33, 138)
        Me.JvtVt6.Name = "JvtVt6"
        Me.JvtVt6.Size = New System.Drawing.Size(22, m_E1Option)
        Me.JvtVt6.TabIndex = 52
        Me.JvtVt6.Text = "-"
        Me.JvtVt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt6.valrevexDisableBackColor = False
        Me.JvtVt6.valrevexDisableText = True
        Me.JvtVt6.valrevexDpArrayIndex = 5
        Me.JvtVt6.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt6.valrevexGrpIndex = 1
        '
        'JvtVt5
        '
        Me.JvtVt5.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt5.ForeColor = System.Drawing.Color.Black
        Me.JvtVt5.FormatToType = valrevexLabel.FormatType.None
        Me.JvtVt5.Location = New System.Drawing.Point(33, 117)
        Me.JvtVt5.Name = "JvtVt5"
        Me.JvtVt5.Size = New System.Drawing.Size(22, m_E1Option)
        Me.JvtVt5.TabIndex = 42
        Me.JvtVt5.Text = "-"
        Me.JvtVt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt5.valrevexDisableBackColor = False
        Me.JvtVt5.valrevexDisableText = True
        Me.JvtVt5.valrevexDpArrayIndex = 4
        Me.JvtVt5.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt5.valrevexGrpIndex = 1
        '
        'JvtVt4
        '
        Me.JvtVt4.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt4.ForeColor = System.Drawing.Color.Black
        Me.JvtVt4.FormatToType = valrevexLabel.FormatType.None
        Me.JvtVt4.Location = New System.Drawing.Point(33, 96)
        Me.JvtVt4.Name = "JvtVt4"
        Me.JvtVt4.Size = New System.Drawing.Size(22, m_E1Option)
        Me.JvtVt4.TabIndex = 32
        Me.JvtVt4.Text = "-"
        Me.JvtVt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt4.valrevexDisableBackColor = False
        Me.JvtVt4.valrevexDisableText = True
        Me.JvtVt4.valrevexDpArrayIndex = 3
        Me.JvtVt4.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt4.valrevexGrpIndex = 1
        '
        'JvtVt3
        '
        Me.JvtVt3.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt3.ForeColor = System.Drawing.Color.Black
        Me.JvtVt3.FormatToType = valrevexLabel.FormatType.None
        Me.JvtVt3.Location = New System.Drawing.Point(33, 75)
        Me.JvtVt3.Name = "JvtVt3"
        Me.JvtVt3.Size = New System.Drawing.Size(22, m_E1Option)
        Me.JvtVt3.TabIndex = 22
        Me.JvtVt3.Text = "-"
        Me.JvtVt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt3.valrevexDisableBackColor = False
        Me.JvtVt3.valrevexDisableText = True
        Me.JvtVt3.valrevexDpArrayIndex = 2
        Me.JvtVt3.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt3.valrevexGrpIndex = 1
        '
        'JvtVt2
        '
        Me.JvtVt2.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt2.ForeColor = System.Drawing.Color.Black
        Me.JvtVt2.FormatToType = valrevexLabel.FormatType.None
        Me.JvtVt2.Location = New System.Drawing.Point(33, 54)
        Me.JvtVt2.Name = "JvtVt2"
        Me.JvtVt2.Size = New System.Drawing.Size(22, m_E1Option)
        Me.JvtVt2.TabIndex = 12
        Me.JvtVt2.Text = "-"
        Me.JvtVt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt2.valrevexDisableBackColor = False
        Me.JvtVt2.valrevexDisableText = True
        Me.JvtVt2.valrevexDpArrayIndex = 1
        Me.JvtVt2.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt2.valrevexGrpIndex = 1
        '
        'JvtVt1
        '
        Me.JvtVt1.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt1.ForeColor = System.Drawing.Color.Black
        Me.JvtVt1.FormatToType = valrevexLabel.FormatType.None
        Me.JvtVt1.Location = New System.Drawing.Point(33, 33)
        Me.JvtVt1.Name = "JvtVt1"
        Me.JvtVt1.Size = New System.Drawing.Size(22, m_E1Option)
        Me.JvtVt1.TabIndex = 2
        Me.JvtVt1.Text = "-"
        Me.JvtVt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt1.valrevexDisableBackColor = False
        Me.JvtVt1.valrevexDisableText = True
        Me.JvtVt1.valrevexDpName = "SlotVtAssigned"
        Me.JvtVt1.valrevexGrpIndex = 1
        '
        'SlotAssigned7
        '
        Me.SlotAssigned7.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned7.Location = New System.Drawing.Point(14, 159)
        Me.SlotAssigned7.Name = "SlotAssigned7"
        Me.SlotAssigned7.Size = New System.Drawing.Size(16, m_E1Option)
        Me.SlotAssigned7.TabIndex = 61
        Me.SlotAssigned7.UseVisualStyleBackColor = False
        Me.SlotAssigned7.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned7.valrevexDisableBackColor = False
        Me.SlotAssigned7.valrevexDisableText = False
        Me.SlotAssigned7.valrevexDpArrayIndex = 6
        Me.SlotAssigned7.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned7.valrevexGrpIndex = 1
        '
        'SlotAssigned6
        '
        Me.SlotAssigned6.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned6.Location = New System.Drawing.Point(14, 138)
        Me.SlotAssigned6.Name = "SlotAssigned6"
        Me.SlotAssigned6.Size = New System.Drawing.Size(16, m_E1Option)
        Me.SlotAssigned6.TabIndex = 51
        Me.SlotAssigned6.UseVisualStyleBackColor = False
        Me.SlotAssigned6.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned6.valrevexDisableBackColor = False
        Me.SlotAssigned6.valrevexDisableText = False
        Me.SlotAssigned6.valrevexDpArrayIndex = 5
        Me.SlotAssigned6.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned6.valrevexGrpIndex = 1
        '
        'SlotAssigned5
        '
        Me.SlotAssigned5.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned5.Location = New System.Drawing.Point(14, 117)
        Me.SlotAssigned5.Name = "SlotAssigned5"
        Me.SlotAssigned5.Size = New System.Drawing.Size(16, m_E1Option)
        Me.SlotAssigned5.TabIndex = 41
        Me.SlotAssigned5.UseVisualStyleBackColor = False
        Me.SlotAssigned5.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned5.valrevexDisableBackColor = False
        Me.SlotAssigned5.valrevexDisableText = False
        Me.SlotAssigned5.valrevexDpArrayIndex = 4
        Me.SlotAssigned5.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned5.valrevexGrpIndex = 1
        '
        'SlotAssigned4
        '
        Me.SlotAssigned4.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned4.Location = New System.Drawing.Point(14, 96)
        Me.SlotAssigned4.Name = "SlotAssigned4"
        Me.SlotAssigned4.Size = New System.Drawing.Size(16, m_E1Option)
        Me.SlotAssigned4.TabIndex = 31
        Me.SlotAssigned4.UseVisualStyleBackColor = False
        Me.SlotAssigned4.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned4.valrevexDisableBackColor = False
        Me.SlotAssigned4.valrevexDisableText = False
        Me.SlotAssigned4.valrevexDpArrayIndex = 3
        Me.SlotAssigned4.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned4.valrevexGrpIndex = 1
        '
        'SlotAssigned3
        '
        Me.SlotAssigned3.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned3.Location = New System.Drawing.Point(14, 75)
        Me.SlotAssigned3.Name = "SlotAssigned3"
        Me.SlotAssigned3.Size = New System.Drawing.Size(16, m_E1Option)
        Me.SlotAssigned3.TabIndex = m_E1Option
        Me.SlotAssigned3.UseVisualStyleBackColor = False
        Me.SlotAssigned3.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned3.valrevexDisableBackColor = False
        Me.SlotAssigned3.valrevexDisableText = False
        Me.SlotAssigned3.valrevexDpArrayIndex = 2
        Me.SlotAssigned3.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned3.valrevexGrpIndex = 1
        '
        'SlotAssigned2
        '
        Me.SlotAssigned2.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned2.Location = New System.Drawing.Point(14, 54)
        Me.SlotAssigned2.Name = "SlotAssigned2"
        Me.SlotAssigned2.Size = New System.Drawing.Size(16, m_E1Option)
        Me.SlotAssigned2.TabIndex = 11
        Me.SlotAssigned2.UseVisualStyleBackColor = False
        Me.SlotAssigned2.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned2.valrevexDisableBackColor = False
        Me.SlotAssigned2.valrevexDisableText = False
        Me.SlotAssigned2.valrevexDpArrayIndex = 1
        Me.SlotAssigned2.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned2.valrevexGrpIndex = 1
        '
        'SlotAssigned1
        '
        Me.SlotAssigned1.BackColor = System.Drawing.SystemColors.Window
        Me.SlotAssigned1.Location = New System.Drawing.Point(14, 33)
        Me.SlotAssigned1.Name = "SlotAssigned1"
        Me.SlotAssigned1.Size = New System.Drawing.Size(16, m_E1Option)
        Me.SlotAssigned1.TabIndex = 1
        Me.SlotAssigned1.UseVisualStyleBackColor = False
        Me.SlotAssigned1.valrevexAllowCheckedWhenDisabled = False
        Me.SlotAssigned1.valrevexDisableBackColor = False
        Me.SlotAssigned1.valrevexDisableText = False
        Me.SlotAssigned1.valrevexDpName = "SlotAssigned"
        Me.SlotAssigned1.valrevexGrpIndex = 1
        '
        'lblSlot7
        '
        Me.lblSlot7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot7.Location = New System.Drawing.Point(3, 159)
        Me.lblSlot7.Name = "lblSlot7"
        Me.lblSlot7.Size = New System.Drawing.Size(32, m_E1Option)
        Me.lblSlot7.TabIndex = 492
        Me.lblSlot7.Text = "7"
        Me.lblSlot7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(3, 138)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, m_E1Option)
        Me.Label67.TabIndex = 491
        Me.Label67.Text = "6"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot5
        '
        Me.lblSlot5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot5.Location = New System.Drawing.Point(3, 117)
        Me.lblSlot5.Name = "lblSlot5"
        Me.lblSlot5.Size = New System.Drawing.Size(32, m_E1Option)
        Me.lblSlot5.TabIndex = 490
        Me.lblSlot5.Text = "5"
        Me.lblSlot5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot4
        '
        Me.lblSlot4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot4.Location = New System.Drawing.Point(3, 96)
        Me.lblSlot4.Name = "lblSlot4"
        Me.lblSlot4.Size = New System.Drawing.Size(32, m_E1Option)
        Me.lblSlot4.TabIndex = 489
        Me.lblSlot4.Text = "4"
        Me.lblSlot4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot3
        '
        Me.lblSlot3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot3.Location = New System.Drawing.Point(3, 75)
        Me.lblSlot3.Name = "lblSlot3"
        Me.lblSlot3.Size = New System.Drawing.Size(32, m_E1Option)
        Me.lblSlot3.TabIndex = 488
        Me.lblSlot3.Text = "3"
        Me.lblSlot3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot2
        '
        Me.lblSlot2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot2.Location = New System.Drawing.Point(3, 54)
        Me.lblSlot2.Name = "lblSlot2"
        Me.lblSlot2.Size = New System.Drawing.Size(32, m_E1Option)
        Me.lblSlot2.TabIndex = 487
        Me.lblSlot2.Text = "2"
        Me.lblSlot2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlot1
        '
        Me.lblSlot1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot1.Location = New System.Drawing.Point(3, 33)
        Me.lblSlot1.Name = "lblSlot1"
        Me.lblSlot1.Size = New System.Drawing.Size(32, m_E1Option)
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
        Me.lblFarCvCount.valrevexGrpIndex = 1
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
        Me.lblBerCount.valrevexGrpIndex = 1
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
        Me.lblCvCount.valrevexGrpIndex = 1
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
        Me.lblXmtTestByte.valrevexGrpIndex = 1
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
        Me.lblRcvTestByte.valrevexGrpIndex = 1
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
        Me.lblFarBerCount.valrevexGrpIndex = 1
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
        Me.lblSlotVt.valrevexGrpIndex = 1
        '
        'lblSlotAssigned
        '
        Me.lblSlotAssigned.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlotAssigned.Location = New System.Drawing.Point(2, 20)
        Me.lblSlotAssigned.Name = "lblSlotAssigned"
        Me.lblSlotAssigned.Size = New System.Drawing.Size(c_grbLocation_Location_X, 15)
        Me.lblSlotAssigned.TabIndex = 494
        Me.lblSlotAssigned.Text = "Slot"
        Me.lblSlotAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlotAssigned.valrevexDpName = "SlotAssigned"
        Me.lblSlotAssigned.valrevexGrpIndex = 1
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
        Me.lblBerThreshold.valrevexGrpIndex = 1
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
        Me.CvCntClrAll.valrevexGrpIndex = 1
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
        Me.FarCvCntClrAll.valrevexGrpIndex = 1
        '
        'lblSlotStatus
        '
        Me.lblSlotStatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlotStatus.Location = New System.Drawing.Point(57, 20)
        Me.lblSlotStatus.Name = "lblSlotStatus"
        Me.lblSlotStatus.Size = New System.Drawing.Size(c_grbMode_Height_with_Evol_Mode, 15)
        Me.lblSlotStatus.TabIndex = 524
        Me.lblSlotStatus.Text = "Status"
        Me.lblSlotStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSlotStatus.valrevexDpName = "SlotStatus"
        Me.lblSlotStatus.valrevexGrpIndex = 1
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.Node)
        Me.grbLocation.Controls.Add(Me.lblNode)
        Me.grbLocation.Controls.Add(Me.Cluster)
        Me.grbLocation.Controls.Add(Me.lblCluster)
        Me.grbLocation.Controls.Add(Me.Slot)
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Controls.Add(Me.lblSlot)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLocation.Location = New System.Drawing.Point(c_grbLocation_Location_X, c_grbLocation_Location_Y_with_Evol_Mode)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(326, 67)
        Me.grbLocation.TabIndex = 4
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'Node
        '
        Me.Node.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Node.Location = New System.Drawing.Point(156, 42)
        Me.Node.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Node.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Node.Name = "Node"
        Me.Node.Size = New System.Drawing.Size(45, m_E1Option)
        Me.Node.TabIndex = 391
        Me.Node.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Node.valrevexDpMax = CType(255, Byte)
        Me.Node.valrevexDpMin = CType(0, Byte)
        Me.Node.valrevexDpName = "Node"
        Me.Node.valrevexGrpIndex = 1
        '
        'lblNode
        '
        Me.lblNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNode.Location = New System.Drawing.Point(118, 42)
        Me.lblNode.Name = "lblNode"
        Me.lblNode.Size = New System.Drawing.Size(48, m_E1Option)
        Me.lblNode.TabIndex = 392
        Me.lblNode.Text = "Node"
        Me.lblNode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNode.valrevexDpName = "Node"
        Me.lblNode.valrevexGrpIndex = 1
        '
        'Cluster
        '
        Me.Cluster.BackColor = System.Drawing.SystemColors.Window
        Me.Cluster.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cluster.ForeColor = System.Drawing.Color.Black
        Me.Cluster.Location = New System.Drawing.Point(49, 42)
        Me.Cluster.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Cluster.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Cluster.Name = "Cluster"
        Me.Cluster.Size = New System.Drawing.Size(45, m_E1Option)
        Me.Cluster.TabIndex = 389
        Me.Cluster.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Cluster.valrevexDpMax = CType(255, Byte)
        Me.Cluster.valrevexDpMin = CType(0, Byte)
        Me.Cluster.valrevexDpName = "Cluster"
        Me.Cluster.valrevexGrpIndex = 1
        '
        'lblCluster
        '
        Me.lblCluster.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCluster.Location = New System.Drawing.Point(9, 41)
        Me.lblCluster.Name = "lblCluster"
        Me.lblCluster.Size = New System.Drawing.Size(48, m_E1Option)
        Me.lblCluster.TabIndex = 390
        Me.lblCluster.Text = "Group"
        Me.lblCluster.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCluster.valrevexDpName = "Cluster"
        Me.lblCluster.valrevexGrpIndex = 1
        '
        'Slot
        '
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.Location = New System.Drawing.Point(258, 17)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(45, m_E1Option)
        Me.Slot.TabIndex = 107
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = CType(15, Byte)
        Me.Slot.valrevexDpMin = CType(1, Byte)
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        '
        'Shelf
        '
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.Location = New System.Drawing.Point(156, 17)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(45, m_E1Option)
        Me.Shelf.TabIndex = 106
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = CType(64, Byte)
        Me.Shelf.valrevexDpMin = CType(1, Byte)
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'Rack
        '
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.Location = New System.Drawing.Point(49, 17)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(45, m_E1Option)
        Me.Rack.TabIndex = 105
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = CType(64, Byte)
        Me.Rack.valrevexDpMin = CType(1, Byte)
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(226, 17)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(49, m_E1Option)
        Me.lblSlot.TabIndex = 388
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(118, 17)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(49, m_E1Option)
        Me.lblShelf.TabIndex = 387
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(9, 17)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(49, m_E1Option)
        Me.lblRack.TabIndex = 386
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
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
        Me.grbUnit.Location = New System.Drawing.Point(c_grbUnit_Location_X, c_grbUnit_Location_Y_with_Evol_Mode)
        Me.grbUnit.Name = "grbUnit"
        Me.grbUnit.Size = New System.Drawing.Size(214, 134)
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
        Me.VCXOVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.VCXOVoltage.Location = New System.Drawing.Point(91, 72)
        Me.VCXOVoltage.Name = "VCXOVoltage"
        Me.VCXOVoltage.Size = New System.Drawing.Size(114, m_E1Option)
        Me.VCXOVoltage.TabIndex = 545
        Me.VCXOVoltage.Text = "-"
        Me.VCXOVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VCXOVoltage.valrevexDisableBackColor = False
        Me.VCXOVoltage.valrevexDisableText = False
        Me.VCXOVoltage.valrevexDpName = "VCXOVoltage"
        Me.VCXOVoltage.valrevexGrpIndex = 1
        '
        'lblVCXOVoltage
        '
        Me.lblVCXOVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVCXOVoltage.Location = New System.Drawing.Point(6, 72)
        Me.lblVCXOVoltage.Name = "lblVCXOVoltage"
        Me.lblVCXOVoltage.Size = New System.Drawing.Size(88, m_E1Option)
        Me.lblVCXOVoltage.TabIndex = 546
        Me.lblVCXOVoltage.Text = "VCXO Voltage"
        Me.lblVCXOVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVCXOVoltage.valrevexDpName = "VCXOVoltage"
        Me.lblVCXOVoltage.valrevexGrpIndex = 1
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = valrevexLabel.FormatType.None
        Me.Temperature.Location = New System.Drawing.Point(91, 98)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(114, m_E1Option)
        Me.Temperature.TabIndex = 110
        Me.Temperature.Text = "-"
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(91, 20)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(114, m_E1Option)
        Me.UnitStatus.TabIndex = 108
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'Paddleboard
        '
        Me.Paddleboard.BackColor = System.Drawing.SystemColors.Control
        Me.Paddleboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Paddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paddleboard.ForeColor = System.Drawing.Color.Black
        Me.Paddleboard.FormatToType = valrevexLabel.FormatType.None
        Me.Paddleboard.Location = New System.Drawing.Point(91, 46)
        Me.Paddleboard.Name = "Paddleboard"
        Me.Paddleboard.Size = New System.Drawing.Size(114, m_E1Option)
        Me.Paddleboard.TabIndex = 109
        Me.Paddleboard.Text = "-"
        Me.Paddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Paddleboard.valrevexDisableBackColor = False
        Me.Paddleboard.valrevexDisableText = False
        Me.Paddleboard.valrevexDpName = "Paddleboard"
        Me.Paddleboard.valrevexGrpIndex = 1
        '
        'lblPaddleboard
        '
        Me.lblPaddleboard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleboard.Location = New System.Drawing.Point(6, 46)
        Me.lblPaddleboard.Name = "lblPaddleboard"
        Me.lblPaddleboard.Size = New System.Drawing.Size(88, m_E1Option)
        Me.lblPaddleboard.TabIndex = 387
        Me.lblPaddleboard.Text = "Paddleboard"
        Me.lblPaddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub
End Class
