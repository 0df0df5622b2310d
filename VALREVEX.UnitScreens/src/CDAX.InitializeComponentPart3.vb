Partial Public Class CDAX
    Inherits UnitBaseControl

#Region " Component Designer generated code "


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(465, 8)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(66, 15)
        Me.Label134.TabIndex = 574
        Me.Label134.Text = "Test Bytes"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XmtTestByte1
        '
        Me.XmtTestByte1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestByte1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestByte1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestByte1.ForeColor = System.Drawing.Color.Black
        Me.XmtTestByte1.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestByte1.ItemHeight = 13
        Me.XmtTestByte1.Location = New System.Drawing.Point(461, 33)
        Me.XmtTestByte1.MaxDropDownItems = 20
        Me.XmtTestByte1.Name = "XmtTestByte1"
        Me.XmtTestByte1.Size = New System.Drawing.Size(45, 21)
        Me.XmtTestByte1.TabIndex = 9
        Me.XmtTestByte1.Text = "-"
        Me.XmtTestByte1.ValuesToDiscard = Nothing
        Me.XmtTestByte1.ValuesToKeep = Nothing
        Me.XmtTestByte1.valrevexDisableText = True
        Me.XmtTestByte1.valrevexDpAdditionalValue = Nothing
        Me.XmtTestByte1.valrevexDpMax = 0
        Me.XmtTestByte1.valrevexDpMin = 0
        Me.XmtTestByte1.valrevexDpName = "SlotXmtTByte"
        Me.XmtTestByte1.valrevexGrpIndex = 1
        '
        'RcvTestByte7
        '
        Me.RcvTestByte7.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestByte7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestByte7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestByte7.ForeColor = System.Drawing.Color.Black
        Me.RcvTestByte7.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestByte7.Location = New System.Drawing.Point(508, 159)
        Me.RcvTestByte7.Name = "RcvTestByte7"
        Me.RcvTestByte7.Size = New System.Drawing.Size(26, 21)
        Me.RcvTestByte7.TabIndex = 70
        Me.RcvTestByte7.Text = "-"
        Me.RcvTestByte7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestByte7.valrevexDisableBackColor = False
        Me.RcvTestByte7.valrevexDisableText = True
        Me.RcvTestByte7.valrevexDpArrayIndex = 6
        Me.RcvTestByte7.valrevexDpName = "SlotRcvTByte"
        Me.RcvTestByte7.valrevexGrpIndex = 1
        '
        'RcvTestByte6
        '
        Me.RcvTestByte6.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestByte6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestByte6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestByte6.ForeColor = System.Drawing.Color.Black
        Me.RcvTestByte6.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestByte6.Location = New System.Drawing.Point(508, 138)
        Me.RcvTestByte6.Name = "RcvTestByte6"
        Me.RcvTestByte6.Size = New System.Drawing.Size(26, 21)
        Me.RcvTestByte6.TabIndex = 60
        Me.RcvTestByte6.Text = "-"
        Me.RcvTestByte6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestByte6.valrevexDisableBackColor = False
        Me.RcvTestByte6.valrevexDisableText = True
        Me.RcvTestByte6.valrevexDpArrayIndex = 5
        Me.RcvTestByte6.valrevexDpName = "SlotRcvTByte"
        Me.RcvTestByte6.valrevexGrpIndex = 1
        '
        'RcvTestByte5
        '
        Me.RcvTestByte5.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestByte5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestByte5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestByte5.ForeColor = System.Drawing.Color.Black
        Me.RcvTestByte5.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestByte5.Location = New System.Drawing.Point(508, 117)
        Me.RcvTestByte5.Name = "RcvTestByte5"
        Me.RcvTestByte5.Size = New System.Drawing.Size(26, 21)
        Me.RcvTestByte5.TabIndex = 50
        Me.RcvTestByte5.Text = "-"
        Me.RcvTestByte5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestByte5.valrevexDisableBackColor = False
        Me.RcvTestByte5.valrevexDisableText = True
        Me.RcvTestByte5.valrevexDpArrayIndex = 4
        Me.RcvTestByte5.valrevexDpName = "SlotRcvTByte"
        Me.RcvTestByte5.valrevexGrpIndex = 1
        '
        'RcvTestByte4
        '
        Me.RcvTestByte4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestByte4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestByte4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestByte4.ForeColor = System.Drawing.Color.Black
        Me.RcvTestByte4.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestByte4.Location = New System.Drawing.Point(508, 96)
        Me.RcvTestByte4.Name = "RcvTestByte4"
        Me.RcvTestByte4.Size = New System.Drawing.Size(26, 21)
        Me.RcvTestByte4.TabIndex = 40
        Me.RcvTestByte4.Text = "-"
        Me.RcvTestByte4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestByte4.valrevexDisableBackColor = False
        Me.RcvTestByte4.valrevexDisableText = True
        Me.RcvTestByte4.valrevexDpArrayIndex = 3
        Me.RcvTestByte4.valrevexDpName = "SlotRcvTByte"
        Me.RcvTestByte4.valrevexGrpIndex = 1
        '
        'RcvTestByte3
        '
        Me.RcvTestByte3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestByte3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestByte3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestByte3.ForeColor = System.Drawing.Color.Black
        Me.RcvTestByte3.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestByte3.Location = New System.Drawing.Point(508, 75)
        Me.RcvTestByte3.Name = "RcvTestByte3"
        Me.RcvTestByte3.Size = New System.Drawing.Size(26, 21)
        Me.RcvTestByte3.TabIndex = NumOfRowsE1
        Me.RcvTestByte3.Text = "-"
        Me.RcvTestByte3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestByte3.valrevexDisableBackColor = False
        Me.RcvTestByte3.valrevexDisableText = True
        Me.RcvTestByte3.valrevexDpArrayIndex = 2
        Me.RcvTestByte3.valrevexDpName = "SlotRcvTByte"
        Me.RcvTestByte3.valrevexGrpIndex = 1
        '
        'RcvTestByte2
        '
        Me.RcvTestByte2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestByte2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestByte2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestByte2.ForeColor = System.Drawing.Color.Black
        Me.RcvTestByte2.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestByte2.Location = New System.Drawing.Point(508, 54)
        Me.RcvTestByte2.Name = "RcvTestByte2"
        Me.RcvTestByte2.Size = New System.Drawing.Size(26, 21)
        Me.RcvTestByte2.TabIndex = 20
        Me.RcvTestByte2.Text = "-"
        Me.RcvTestByte2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestByte2.valrevexDisableBackColor = False
        Me.RcvTestByte2.valrevexDisableText = True
        Me.RcvTestByte2.valrevexDpArrayIndex = 1
        Me.RcvTestByte2.valrevexDpName = "SlotRcvTByte"
        Me.RcvTestByte2.valrevexGrpIndex = 1
        '
        'RcvTestByte1
        '
        Me.RcvTestByte1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvTestByte1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvTestByte1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvTestByte1.ForeColor = System.Drawing.Color.Black
        Me.RcvTestByte1.FormatToType = valrevexLabel.FormatType.None
        Me.RcvTestByte1.Location = New System.Drawing.Point(508, 33)
        Me.RcvTestByte1.Name = "RcvTestByte1"
        Me.RcvTestByte1.Size = New System.Drawing.Size(26, 21)
        Me.RcvTestByte1.TabIndex = 10
        Me.RcvTestByte1.Text = "-"
        Me.RcvTestByte1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvTestByte1.valrevexDisableBackColor = False
        Me.RcvTestByte1.valrevexDisableText = True
        Me.RcvTestByte1.valrevexDpName = "SlotRcvTByte"
        Me.RcvTestByte1.valrevexGrpIndex = 1
        '
        'FarBerCount7
        '
        Me.FarBerCount7.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerCount7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerCount7.ForeColor = System.Drawing.Color.Black
        Me.FarBerCount7.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerCount7.Location = New System.Drawing.Point(398, 159)
        Me.FarBerCount7.Name = "FarBerCount7"
        Me.FarBerCount7.Size = New System.Drawing.Size(61, 21)
        Me.FarBerCount7.TabIndex = 68
        Me.FarBerCount7.Text = "-"
        Me.FarBerCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerCount7.valrevexDisableBackColor = False
        Me.FarBerCount7.valrevexDisableText = True
        Me.FarBerCount7.valrevexDpArrayIndex = 6
        Me.FarBerCount7.valrevexDpName = "SlotFarBerCnt"
        Me.FarBerCount7.valrevexGrpIndex = 1
        '
        'FarBerCount6
        '
        Me.FarBerCount6.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerCount6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerCount6.ForeColor = System.Drawing.Color.Black
        Me.FarBerCount6.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerCount6.Location = New System.Drawing.Point(398, 138)
        Me.FarBerCount6.Name = "FarBerCount6"
        Me.FarBerCount6.Size = New System.Drawing.Size(61, 21)
        Me.FarBerCount6.TabIndex = 58
        Me.FarBerCount6.Text = "-"
        Me.FarBerCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerCount6.valrevexDisableBackColor = False
        Me.FarBerCount6.valrevexDisableText = True
        Me.FarBerCount6.valrevexDpArrayIndex = 5
        Me.FarBerCount6.valrevexDpName = "SlotFarBerCnt"
        Me.FarBerCount6.valrevexGrpIndex = 1
        '
        'FarBerCount5
        '
        Me.FarBerCount5.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerCount5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerCount5.ForeColor = System.Drawing.Color.Black
        Me.FarBerCount5.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerCount5.Location = New System.Drawing.Point(398, 117)
        Me.FarBerCount5.Name = "FarBerCount5"
        Me.FarBerCount5.Size = New System.Drawing.Size(61, 21)
        Me.FarBerCount5.TabIndex = 48
        Me.FarBerCount5.Text = "-"
        Me.FarBerCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerCount5.valrevexDisableBackColor = False
        Me.FarBerCount5.valrevexDisableText = True
        Me.FarBerCount5.valrevexDpArrayIndex = 4
        Me.FarBerCount5.valrevexDpName = "SlotFarBerCnt"
        Me.FarBerCount5.valrevexGrpIndex = 1
        '
        'FarBerCount4
        '
        Me.FarBerCount4.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerCount4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerCount4.ForeColor = System.Drawing.Color.Black
        Me.FarBerCount4.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerCount4.Location = New System.Drawing.Point(398, 96)
        Me.FarBerCount4.Name = "FarBerCount4"
        Me.FarBerCount4.Size = New System.Drawing.Size(61, 21)
        Me.FarBerCount4.TabIndex = 38
        Me.FarBerCount4.Text = "-"
        Me.FarBerCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerCount4.valrevexDisableBackColor = False
        Me.FarBerCount4.valrevexDisableText = True
        Me.FarBerCount4.valrevexDpArrayIndex = 3
        Me.FarBerCount4.valrevexDpName = "SlotFarBerCnt"
        Me.FarBerCount4.valrevexGrpIndex = 1
        '
        'FarBerCount3
        '
        Me.FarBerCount3.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerCount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerCount3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerCount3.ForeColor = System.Drawing.Color.Black
        Me.FarBerCount3.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerCount3.Location = New System.Drawing.Point(398, 75)
        Me.FarBerCount3.Name = "FarBerCount3"
        Me.FarBerCount3.Size = New System.Drawing.Size(61, 21)
        Me.FarBerCount3.TabIndex = 28
        Me.FarBerCount3.Text = "-"
        Me.FarBerCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerCount3.valrevexDisableBackColor = False
        Me.FarBerCount3.valrevexDisableText = True
        Me.FarBerCount3.valrevexDpArrayIndex = 2
        Me.FarBerCount3.valrevexDpName = "SlotFarBerCnt"
        Me.FarBerCount3.valrevexGrpIndex = 1
        '
        'FarBerCount2
        '
        Me.FarBerCount2.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerCount2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerCount2.ForeColor = System.Drawing.Color.Black
        Me.FarBerCount2.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerCount2.Location = New System.Drawing.Point(398, 54)
        Me.FarBerCount2.Name = "FarBerCount2"
        Me.FarBerCount2.Size = New System.Drawing.Size(61, 21)
        Me.FarBerCount2.TabIndex = 18
        Me.FarBerCount2.Text = "-"
        Me.FarBerCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerCount2.valrevexDisableBackColor = False
        Me.FarBerCount2.valrevexDisableText = True
        Me.FarBerCount2.valrevexDpArrayIndex = 1
        Me.FarBerCount2.valrevexDpName = "SlotFarBerCnt"
        Me.FarBerCount2.valrevexGrpIndex = 1
        '
        'FarBerCount1
        '
        Me.FarBerCount1.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerCount1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerCount1.ForeColor = System.Drawing.Color.Black
        Me.FarBerCount1.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerCount1.Location = New System.Drawing.Point(398, 33)
        Me.FarBerCount1.Name = "FarBerCount1"
        Me.FarBerCount1.Size = New System.Drawing.Size(61, 21)
        Me.FarBerCount1.TabIndex = 8
        Me.FarBerCount1.Text = "-"
        Me.FarBerCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerCount1.valrevexDisableBackColor = False
        Me.FarBerCount1.valrevexDisableText = True
        Me.FarBerCount1.valrevexDpName = "SlotFarBerCnt"
        Me.FarBerCount1.valrevexGrpIndex = 1
        '
        'FarCvCount7
        '
        Me.FarCvCount7.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvCount7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvCount7.ForeColor = System.Drawing.Color.Black
        Me.FarCvCount7.FormatToType = valrevexLabel.FormatType.None
        Me.FarCvCount7.Location = New System.Drawing.Point(342, 159)
        Me.FarCvCount7.Name = "FarCvCount7"
        Me.FarCvCount7.Size = New System.Drawing.Size(54, 21)
        Me.FarCvCount7.TabIndex = 67
        Me.FarCvCount7.Text = "-"
        Me.FarCvCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvCount7.valrevexDisableBackColor = False
        Me.FarCvCount7.valrevexDisableText = True
        Me.FarCvCount7.valrevexDpArrayIndex = 6
        Me.FarCvCount7.valrevexDpName = "SlotFarCvCnt"
        Me.FarCvCount7.valrevexGrpIndex = 1
        '
        'FarCvCount6
        '
        Me.FarCvCount6.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvCount6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvCount6.ForeColor = System.Drawing.Color.Black
        Me.FarCvCount6.FormatToType = valrevexLabel.FormatType.None
        Me.FarCvCount6.Location = New System.Drawing.Point(342, 138)
        Me.FarCvCount6.Name = "FarCvCount6"
        Me.FarCvCount6.Size = New System.Drawing.Size(54, 21)
        Me.FarCvCount6.TabIndex = 57
        Me.FarCvCount6.Text = "-"
        Me.FarCvCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvCount6.valrevexDisableBackColor = False
        Me.FarCvCount6.valrevexDisableText = True
        Me.FarCvCount6.valrevexDpArrayIndex = 5
        Me.FarCvCount6.valrevexDpName = "SlotFarCvCnt"
        Me.FarCvCount6.valrevexGrpIndex = 1
        '
        'FarCvCount5
        '
        Me.FarCvCount5.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvCount5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvCount5.ForeColor = System.Drawing.Color.Black
        Me.FarCvCount5.FormatToType = valrevexLabel.FormatType.None
        Me.FarCvCount5.Location = New System.Drawing.Point(342, 117)
        Me.FarCvCount5.Name = "FarCvCount5"
        Me.FarCvCount5.Size = New System.Drawing.Size(54, 21)
        Me.FarCvCount5.TabIndex = 47
        Me.FarCvCount5.Text = "-"
        Me.FarCvCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvCount5.valrevexDisableBackColor = False
        Me.FarCvCount5.valrevexDisableText = True
        Me.FarCvCount5.valrevexDpArrayIndex = 4
        Me.FarCvCount5.valrevexDpName = "SlotFarCvCnt"
        Me.FarCvCount5.valrevexGrpIndex = 1
        '
        'FarCvCount4
        '
        Me.FarCvCount4.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvCount4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvCount4.ForeColor = System.Drawing.Color.Black
        Me.FarCvCount4.FormatToType = valrevexLabel.FormatType.None
        Me.FarCvCount4.Location = New System.Drawing.Point(342, 96)
        Me.FarCvCount4.Name = "FarCvCount4"
        Me.FarCvCount4.Size = New System.Drawing.Size(54, 21)
        Me.FarCvCount4.TabIndex = 37
        Me.FarCvCount4.Text = "-"
        Me.FarCvCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvCount4.valrevexDisableBackColor = False
        Me.FarCvCount4.valrevexDisableText = True
        Me.FarCvCount4.valrevexDpArrayIndex = 3
        Me.FarCvCount4.valrevexDpName = "SlotFarCvCnt"
        Me.FarCvCount4.valrevexGrpIndex = 1
        '
        'FarCvCount3
        '
        Me.FarCvCount3.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvCount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvCount3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvCount3.ForeColor = System.Drawing.Color.Black
        Me.FarCvCount3.FormatToType = valrevexLabel.FormatType.None
        Me.FarCvCount3.Location = New System.Drawing.Point(342, 75)
        Me.FarCvCount3.Name = "FarCvCount3"
        Me.FarCvCount3.Size = New System.Drawing.Size(54, 21)
        Me.FarCvCount3.TabIndex = 27
        Me.FarCvCount3.Text = "-"
        Me.FarCvCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvCount3.valrevexDisableBackColor = False
        Me.FarCvCount3.valrevexDisableText = True
        Me.FarCvCount3.valrevexDpArrayIndex = 2
        Me.FarCvCount3.valrevexDpName = "SlotFarCvCnt"
        Me.FarCvCount3.valrevexGrpIndex = 1
        '
        'FarCvCount2
        '
        Me.FarCvCount2.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvCount2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvCount2.ForeColor = System.Drawing.Color.Black
        Me.FarCvCount2.FormatToType = valrevexLabel.FormatType.None
        Me.FarCvCount2.Location = New System.Drawing.Point(342, 54)
        Me.FarCvCount2.Name = "FarCvCount2"
        Me.FarCvCount2.Size = New System.Drawing.Size(54, 21)
        Me.FarCvCount2.TabIndex = 17
        Me.FarCvCount2.Text = "-"
        Me.FarCvCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvCount2.valrevexDisableBackColor = False
        Me.FarCvCount2.valrevexDisableText = True
        Me.FarCvCount2.valrevexDpArrayIndex = 1
        Me.FarCvCount2.valrevexDpName = "SlotFarCvCnt"
        Me.FarCvCount2.valrevexGrpIndex = 1
        '
        'FarCvCount1
        '
        Me.FarCvCount1.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvCount1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvCount1.ForeColor = System.Drawing.Color.Black
        Me.FarCvCount1.FormatToType = valrevexLabel.FormatType.None
        Me.FarCvCount1.Location = New System.Drawing.Point(342, 33)
        Me.FarCvCount1.Name = "FarCvCount1"
        Me.FarCvCount1.Size = New System.Drawing.Size(54, 21)
        Me.FarCvCount1.TabIndex = 7
        Me.FarCvCount1.Text = "-"
        Me.FarCvCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvCount1.valrevexDisableBackColor = False
        Me.FarCvCount1.valrevexDisableText = True
        Me.FarCvCount1.valrevexDpName = "SlotFarCvCnt"
        Me.FarCvCount1.valrevexGrpIndex = 1
        '
        'BerCount7
        '
        Me.BerCount7.BackColor = System.Drawing.SystemColors.Control
        Me.BerCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BerCount7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerCount7.ForeColor = System.Drawing.Color.Black
        Me.BerCount7.FormatToType = valrevexLabel.FormatType.None
        Me.BerCount7.Location = New System.Drawing.Point(205, 159)
        Me.BerCount7.Name = "BerCount7"
        Me.BerCount7.Size = New System.Drawing.Size(61, 21)
        Me.BerCount7.TabIndex = 65
        Me.BerCount7.Text = "-"
        Me.BerCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerCount7.valrevexDisableBackColor = False
        Me.BerCount7.valrevexDisableText = True
        Me.BerCount7.valrevexDpArrayIndex = 6
        Me.BerCount7.valrevexDpName = "SlotBerCnt"
        Me.BerCount7.valrevexGrpIndex = 1
        '
        'BerCount6
        '
        Me.BerCount6.BackColor = System.Drawing.SystemColors.Control
        Me.BerCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BerCount6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerCount6.ForeColor = System.Drawing.Color.Black
        Me.BerCount6.FormatToType = valrevexLabel.FormatType.None
        Me.BerCount6.Location = New System.Drawing.Point(205, 138)
        Me.BerCount6.Name = "BerCount6"
        Me.BerCount6.Size = New System.Drawing.Size(61, 21)
        Me.BerCount6.TabIndex = 55
        Me.BerCount6.Text = "-"
        Me.BerCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerCount6.valrevexDisableBackColor = False
        Me.BerCount6.valrevexDisableText = True
        Me.BerCount6.valrevexDpArrayIndex = 5
        Me.BerCount6.valrevexDpName = "SlotBerCnt"
        Me.BerCount6.valrevexGrpIndex = 1
        '
        'BerCount5
        '
        Me.BerCount5.BackColor = System.Drawing.SystemColors.Control
        Me.BerCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BerCount5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerCount5.ForeColor = System.Drawing.Color.Black
        Me.BerCount5.FormatToType = valrevexLabel.FormatType.None
        Me.BerCount5.Location = New System.Drawing.Point(205, 117)
        Me.BerCount5.Name = "BerCount5"
        Me.BerCount5.Size = New System.Drawing.Size(61, 21)
        Me.BerCount5.TabIndex = 45
        Me.BerCount5.Text = "-"
        Me.BerCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerCount5.valrevexDisableBackColor = False
        Me.BerCount5.valrevexDisableText = True
        Me.BerCount5.valrevexDpArrayIndex = 4
        Me.BerCount5.valrevexDpName = "SlotBerCnt"
        Me.BerCount5.valrevexGrpIndex = 1
        '
        'BerCount4
        '
        Me.BerCount4.BackColor = System.Drawing.SystemColors.Control
        Me.BerCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BerCount4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerCount4.ForeColor = System.Drawing.Color.Black
        Me.BerCount4.FormatToType = valrevexLabel.FormatType.None
        Me.BerCount4.Location = New System.Drawing.Point(205, 96)
        Me.BerCount4.Name = "BerCount4"
        Me.BerCount4.Size = New System.Drawing.Size(61, 21)
        Me.BerCount4.TabIndex = 35
        Me.BerCount4.Text = "-"
        Me.BerCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerCount4.valrevexDisableBackColor = False
        Me.BerCount4.valrevexDisableText = True
        Me.BerCount4.valrevexDpArrayIndex = 3
        Me.BerCount4.valrevexDpName = "SlotBerCnt"
        Me.BerCount4.valrevexGrpIndex = 1
        '
        'BerCount3
        '
        Me.BerCount3.BackColor = System.Drawing.SystemColors.Control
        Me.BerCount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BerCount3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerCount3.ForeColor = System.Drawing.Color.Black
        Me.BerCount3.FormatToType = valrevexLabel.FormatType.None
        Me.BerCount3.Location = New System.Drawing.Point(205, 75)
        Me.BerCount3.Name = "BerCount3"
        Me.BerCount3.Size = New System.Drawing.Size(61, 21)
        Me.BerCount3.TabIndex = 25
        Me.BerCount3.Text = "-"
        Me.BerCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerCount3.valrevexDisableBackColor = False
        Me.BerCount3.valrevexDisableText = True
        Me.BerCount3.valrevexDpArrayIndex = 2
        Me.BerCount3.valrevexDpName = "SlotBerCnt"
        Me.BerCount3.valrevexGrpIndex = 1
        '
        'BerCount2
        '
        Me.BerCount2.BackColor = System.Drawing.SystemColors.Control
        Me.BerCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BerCount2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerCount2.ForeColor = System.Drawing.Color.Black
        Me.BerCount2.FormatToType = valrevexLabel.FormatType.None
        Me.BerCount2.Location = New System.Drawing.Point(205, 54)
        Me.BerCount2.Name = "BerCount2"
        Me.BerCount2.Size = New System.Drawing.Size(61, 21)
        Me.BerCount2.TabIndex = 15
        Me.BerCount2.Text = "-"
        Me.BerCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerCount2.valrevexDisableBackColor = False
        Me.BerCount2.valrevexDisableText = True
        Me.BerCount2.valrevexDpArrayIndex = 1
        Me.BerCount2.valrevexDpName = "SlotBerCnt"
        Me.BerCount2.valrevexGrpIndex = 1
        '
        'BerCount1
        '
        Me.BerCount1.BackColor = System.Drawing.SystemColors.Control
        Me.BerCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BerCount1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerCount1.ForeColor = System.Drawing.Color.Black
        Me.BerCount1.FormatToType = valrevexLabel.FormatType.None
        Me.BerCount1.Location = New System.Drawing.Point(205, 33)
        Me.BerCount1.Name = "BerCount1"
        Me.BerCount1.Size = New System.Drawing.Size(61, 21)
        Me.BerCount1.TabIndex = 5
        Me.BerCount1.Text = "-"
        Me.BerCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerCount1.valrevexDisableBackColor = False
        Me.BerCount1.valrevexDisableText = True
        Me.BerCount1.valrevexDpName = "SlotBerCnt"
        Me.BerCount1.valrevexGrpIndex = 1
        '
        'CvCount7
        '
        Me.CvCount7.BackColor = System.Drawing.SystemColors.Control
        Me.CvCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CvCount7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvCount7.ForeColor = System.Drawing.Color.Black
        Me.CvCount7.FormatToType = valrevexLabel.FormatType.None
        Me.CvCount7.Location = New System.Drawing.Point(149, 159)
        Me.CvCount7.Name = "CvCount7"
        Me.CvCount7.Size = New System.Drawing.Size(54, 21)
        Me.CvCount7.TabIndex = 64
        Me.CvCount7.Text = "-"
        Me.CvCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvCount7.valrevexDisableBackColor = False
        Me.CvCount7.valrevexDisableText = True
        Me.CvCount7.valrevexDpArrayIndex = 6
        Me.CvCount7.valrevexDpName = "SlotCvCnt"
        Me.CvCount7.valrevexGrpIndex = 1
        '
        'CvCount6
        '
        Me.CvCount6.BackColor = System.Drawing.SystemColors.Control
        Me.CvCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CvCount6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvCount6.ForeColor = System.Drawing.Color.Black
        Me.CvCount6.FormatToType = valrevexLabel.FormatType.None
        Me.CvCount6.Location = New System.Drawing.Point(149, 138)
        Me.CvCount6.Name = "CvCount6"
        Me.CvCount6.Size = New System.Drawing.Size(54, 21)
        Me.CvCount6.TabIndex = 54
        Me.CvCount6.Text = "-"
        Me.CvCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvCount6.valrevexDisableBackColor = False
        Me.CvCount6.valrevexDisableText = True
        Me.CvCount6.valrevexDpArrayIndex = 5
        Me.CvCount6.valrevexDpName = "SlotCvCnt"
        Me.CvCount6.valrevexGrpIndex = 1
        '
        'CvCount5
        '
        Me.CvCount5.BackColor = System.Drawing.SystemColors.Control
        Me.CvCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CvCount5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvCount5.ForeColor = System.Drawing.Color.Black
        Me.CvCount5.FormatToType = valrevexLabel.FormatType.None
        Me.CvCount5.Location = New System.Drawing.Point(149, 117)
        Me.CvCount5.Name = "CvCount5"
        Me.CvCount5.Size = New System.Drawing.Size(54, 21)
        Me.CvCount5.TabIndex = 44
        Me.CvCount5.Text = "-"
        Me.CvCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvCount5.valrevexDisableBackColor = False
        Me.CvCount5.valrevexDisableText = True
        Me.CvCount5.valrevexDpArrayIndex = 4
        Me.CvCount5.valrevexDpName = "SlotCvCnt"
        Me.CvCount5.valrevexGrpIndex = 1
        '
        'CvCount4
        '
        Me.CvCount4.BackColor = System.Drawing.SystemColors.Control
        Me.CvCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CvCount4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvCount4.ForeColor = System.Drawing.Color.Black
        Me.CvCount4.FormatToType = valrevexLabel.FormatType.None
        Me.CvCount4.Location = New System.Drawing.Point(149, 96)
        Me.CvCount4.Name = "CvCount4"
        Me.CvCount4.Size = New System.Drawing.Size(54, 21)
        Me.CvCount4.TabIndex = 34
        Me.CvCount4.Text = "-"
        Me.CvCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvCount4.valrevexDisableBackColor = False
        Me.CvCount4.valrevexDisableText = True
        Me.CvCount4.valrevexDpArrayIndex = 3
        Me.CvCount4.valrevexDpName = "SlotCvCnt"
        Me.CvCount4.valrevexGrpIndex = 1
        '
        'CvCount3
        '
        Me.CvCount3.BackColor = System.Drawing.SystemColors.Control
        Me.CvCount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CvCount3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvCount3.ForeColor = System.Drawing.Color.Black
        Me.CvCount3.FormatToType = valrevexLabel.FormatType.None
        Me.CvCount3.Location = New System.Drawing.Point(149, 75)
        Me.CvCount3.Name = "CvCount3"
        Me.CvCount3.Size = New System.Drawing.Size(54, 21)
        Me.CvCount3.TabIndex = 24
        Me.CvCount3.Text = "-"
        Me.CvCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvCount3.valrevexDisableBackColor = False
        Me.CvCount3.valrevexDisableText = True
        Me.CvCount3.valrevexDpArrayIndex = 2
        Me.CvCount3.valrevexDpName = "SlotCvCnt"
        Me.CvCount3.valrevexGrpIndex = 1
        '
        'CvCount2
        '
        Me.CvCount2.BackColor = System.Drawing.SystemColors.Control
        Me.CvCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CvCount2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvCount2.ForeColor = System.Drawing.Color.Black
        Me.CvCount2.FormatToType = valrevexLabel.FormatType.None
        Me.CvCount2.Location = New System.Drawing.Point(149, 54)
        Me.CvCount2.Name = "CvCount2"
        Me.CvCount2.Size = New System.Drawing.Size(54, 21)
        Me.CvCount2.TabIndex = 14
        Me.CvCount2.Text = "-"
        Me.CvCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvCount2.valrevexDisableBackColor = False
        Me.CvCount2.valrevexDisableText = True
        Me.CvCount2.valrevexDpArrayIndex = 1
        Me.CvCount2.valrevexDpName = "SlotCvCnt"
        Me.CvCount2.valrevexGrpIndex = 1
        '
        'CvCount1
        '
        Me.CvCount1.BackColor = System.Drawing.SystemColors.Control
        Me.CvCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CvCount1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvCount1.ForeColor = System.Drawing.Color.Black
        Me.CvCount1.FormatToType = valrevexLabel.FormatType.None
        Me.CvCount1.Location = New System.Drawing.Point(149, 33)
        Me.CvCount1.Name = "CvCount1"
        Me.CvCount1.Size = New System.Drawing.Size(54, 21)
        Me.CvCount1.TabIndex = 4
        Me.CvCount1.Text = "-"
        Me.CvCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvCount1.valrevexDisableBackColor = False
        Me.CvCount1.valrevexDisableText = True
        Me.CvCount1.valrevexDpName = "SlotCvCnt"
        Me.CvCount1.valrevexGrpIndex = 1
        '
        'SlotStatus7
        '
        Me.SlotStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatus7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatus7.ForeColor = System.Drawing.Color.Black
        Me.SlotStatus7.FormatToType = valrevexLabel.FormatType.None
        Me.SlotStatus7.Location = New System.Drawing.Point(57, 159)
        Me.SlotStatus7.Name = "SlotStatus7"
        Me.SlotStatus7.Size = New System.Drawing.Size(90, 21)
        Me.SlotStatus7.TabIndex = 63
        Me.SlotStatus7.Text = "-"
        Me.SlotStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatus7.valrevexDisableBackColor = False
        Me.SlotStatus7.valrevexDisableText = True
        Me.SlotStatus7.valrevexDpArrayIndex = 6
        Me.SlotStatus7.valrevexDpName = "SlotStatus"
        Me.SlotStatus7.valrevexGrpIndex = 1
        '
        'SlotStatus6
        '
        Me.SlotStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatus6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatus6.ForeColor = System.Drawing.Color.Black
        Me.SlotStatus6.FormatToType = valrevexLabel.FormatType.None
        Me.SlotStatus6.Location = New System.Drawing.Point(57, 138)
        Me.SlotStatus6.Name = "SlotStatus6"
        Me.SlotStatus6.Size = New System.Drawing.Size(90, 21)
        Me.SlotStatus6.TabIndex = 53
        Me.SlotStatus6.Text = "-"
        Me.SlotStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatus6.valrevexDisableBackColor = False
        Me.SlotStatus6.valrevexDisableText = True
        Me.SlotStatus6.valrevexDpArrayIndex = 5
        Me.SlotStatus6.valrevexDpName = "SlotStatus"
        Me.SlotStatus6.valrevexGrpIndex = 1
        '
        'SlotStatus5
        '
        Me.SlotStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatus5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatus5.ForeColor = System.Drawing.Color.Black
        Me.SlotStatus5.FormatToType = valrevexLabel.FormatType.None
        Me.SlotStatus5.Location = New System.Drawing.Point(57, 117)
        Me.SlotStatus5.Name = "SlotStatus5"
        Me.SlotStatus5.Size = New System.Drawing.Size(90, 21)
        Me.SlotStatus5.TabIndex = 43
        Me.SlotStatus5.Text = "-"
        Me.SlotStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatus5.valrevexDisableBackColor = False
        Me.SlotStatus5.valrevexDisableText = True
        Me.SlotStatus5.valrevexDpArrayIndex = 4
        Me.SlotStatus5.valrevexDpName = "SlotStatus"
        Me.SlotStatus5.valrevexGrpIndex = 1
        '
        'SlotStatus4
        '
        Me.SlotStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.SlotStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotStatus4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotStatus4.ForeColor = System.Drawing.Color.Black
        Me.SlotStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.SlotStatus4.Location = New System.Drawing.Point(57, 96)
        Me.SlotStatus4.Name = "SlotStatus4"
        Me.SlotStatus4.Size = New System.Drawing.Size(90, 21)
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
        Me.SlotStatus3.Size = New System.Drawing.Size(90, 21)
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
        Me.SlotStatus2.Size = New System.Drawing.Size(90, 21)
        Me.SlotStatus2.TabIndex = 13
        Me.SlotStatus2.Text = "-"
        Me.SlotStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SlotStatus2.valrevexDisableBackColor = False
        Me.SlotStatus2.valrevexDisableText = True
        Me.SlotStatus2.valrevexDpArrayIndex = 1
        Me.SlotStatus2.valrevexDpName = "SlotStatus"
        Me.SlotStatus2.valrevexGrpIndex = 1

    End Sub


#End Region
End Class
