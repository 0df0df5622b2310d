Partial Class VIDEO_I
    Inherits UnitBaseControl

   <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'ForeignAlarm16
        '
        Me.ForeignAlarm16.Location = New System.Drawing.Point(413, 353)
        Me.ForeignAlarm16.Name = "ForeignAlarm16"
        Me.ForeignAlarm16.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm16.TabIndex = 83
        Me.ForeignAlarm16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm16.valrevexDisableBackColor = False
        Me.ForeignAlarm16.valrevexDisableText = False
        Me.ForeignAlarm16.valrevexDpArrayIndex = 15
        Me.ForeignAlarm16.valrevexDpName = "Far End Status"
        Me.ForeignAlarm16.valrevexGrpIndex = 1
        '
        'ForeignAlarm2
        '
        Me.ForeignAlarm2.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm2.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ForeignAlarm2.Location = New System.Drawing.Point(413, 47)
        Me.ForeignAlarm2.Name = "ForeignAlarm2"
        Me.ForeignAlarm2.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm2.TabIndex = 82
        Me.ForeignAlarm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm2.valrevexDisableBackColor = False
        Me.ForeignAlarm2.valrevexDisableText = False
        Me.ForeignAlarm2.valrevexDpArrayIndex = 1
        Me.ForeignAlarm2.valrevexDpName = "Far End Status"
        Me.ForeignAlarm2.valrevexGrpIndex = 1
        '
        'ForeignAlarm1
        '
        Me.ForeignAlarm1.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm1.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ForeignAlarm1.Location = New System.Drawing.Point(413, 26)
        Me.ForeignAlarm1.Name = "ForeignAlarm1"
        Me.ForeignAlarm1.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm1.TabIndex = 81
        Me.ForeignAlarm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm1.valrevexDisableBackColor = False
        Me.ForeignAlarm1.valrevexDisableText = False
        Me.ForeignAlarm1.valrevexDpName = "Far End Status"
        Me.ForeignAlarm1.valrevexGrpIndex = 1
        '
        'ExtInput3
        '
        Me.ExtInput3.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput3.ForeColor = System.Drawing.Color.Black
        Me.ExtInput3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput3.Location = New System.Drawing.Point(48, 68)
        Me.ExtInput3.Name = "ExtInput3"
        Me.ExtInput3.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput3.TabIndex = 80
        Me.ExtInput3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput3.valrevexDisableBackColor = False
        Me.ExtInput3.valrevexDisableText = False
        Me.ExtInput3.valrevexDpArrayIndex = 2
        Me.ExtInput3.valrevexDpName = "Ext Input"
        Me.ExtInput3.valrevexGrpIndex = 1
        '
        'ExtInput4
        '
        Me.ExtInput4.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput4.ForeColor = System.Drawing.Color.Black
        Me.ExtInput4.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput4.Location = New System.Drawing.Point(48, 89)
        Me.ExtInput4.Name = "ExtInput4"
        Me.ExtInput4.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput4.TabIndex = 79
        Me.ExtInput4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput4.valrevexDisableBackColor = False
        Me.ExtInput4.valrevexDisableText = False
        Me.ExtInput4.valrevexDpArrayIndex = 3
        Me.ExtInput4.valrevexDpName = "Ext Input"
        Me.ExtInput4.valrevexGrpIndex = 1
        '
        'ExtInput5
        '
        Me.ExtInput5.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput5.ForeColor = System.Drawing.Color.Black
        Me.ExtInput5.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput5.Location = New System.Drawing.Point(48, 114)
        Me.ExtInput5.Name = "ExtInput5"
        Me.ExtInput5.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput5.TabIndex = 78
        Me.ExtInput5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput5.valrevexDisableBackColor = False
        Me.ExtInput5.valrevexDisableText = False
        Me.ExtInput5.valrevexDpArrayIndex = 4
        Me.ExtInput5.valrevexDpName = "Ext Input"
        Me.ExtInput5.valrevexGrpIndex = 1
        '
        'ExtInput6
        '
        Me.ExtInput6.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput6.ForeColor = System.Drawing.Color.Black
        Me.ExtInput6.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput6.Location = New System.Drawing.Point(48, 135)
        Me.ExtInput6.Name = "ExtInput6"
        Me.ExtInput6.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput6.TabIndex = 77
        Me.ExtInput6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput6.valrevexDisableBackColor = False
        Me.ExtInput6.valrevexDisableText = False
        Me.ExtInput6.valrevexDpArrayIndex = 5
        Me.ExtInput6.valrevexDpName = "Ext Input"
        Me.ExtInput6.valrevexGrpIndex = 1
        '
        'ExtInput7
        '
        Me.ExtInput7.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput7.ForeColor = System.Drawing.Color.Black
        Me.ExtInput7.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput7.Location = New System.Drawing.Point(48, 156)
        Me.ExtInput7.Name = "ExtInput7"
        Me.ExtInput7.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput7.TabIndex = 76
        Me.ExtInput7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput7.valrevexDisableBackColor = False
        Me.ExtInput7.valrevexDisableText = False
        Me.ExtInput7.valrevexDpArrayIndex = 6
        Me.ExtInput7.valrevexDpName = "Ext Input"
        Me.ExtInput7.valrevexGrpIndex = 1
        '
        'ExtInput8
        '
        Me.ExtInput8.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput8.ForeColor = System.Drawing.Color.Black
        Me.ExtInput8.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput8.Location = New System.Drawing.Point(48, 177)
        Me.ExtInput8.Name = "ExtInput8"
        Me.ExtInput8.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput8.TabIndex = 75
        Me.ExtInput8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput8.valrevexDisableBackColor = False
        Me.ExtInput8.valrevexDisableText = False
        Me.ExtInput8.valrevexDpArrayIndex = 7
        Me.ExtInput8.valrevexDpName = "Ext Input"
        Me.ExtInput8.valrevexGrpIndex = 1
        '
        'ExtInput9
        '
        Me.ExtInput9.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput9.ForeColor = System.Drawing.Color.Black
        Me.ExtInput9.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput9.Location = New System.Drawing.Point(48, 202)
        Me.ExtInput9.Name = "ExtInput9"
        Me.ExtInput9.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput9.TabIndex = 74
        Me.ExtInput9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput9.valrevexDisableBackColor = False
        Me.ExtInput9.valrevexDisableText = False
        Me.ExtInput9.valrevexDpArrayIndex = 8
        Me.ExtInput9.valrevexDpName = "Ext Input"
        Me.ExtInput9.valrevexGrpIndex = 1
        '
        'ExtInput10
        '
        Me.ExtInput10.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput10.ForeColor = System.Drawing.Color.Black
        Me.ExtInput10.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput10.Location = New System.Drawing.Point(48, 223)
        Me.ExtInput10.Name = "ExtInput10"
        Me.ExtInput10.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput10.TabIndex = 73
        Me.ExtInput10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput10.valrevexDisableBackColor = False
        Me.ExtInput10.valrevexDisableText = False
        Me.ExtInput10.valrevexDpArrayIndex = 9
        Me.ExtInput10.valrevexDpName = "Ext Input"
        Me.ExtInput10.valrevexGrpIndex = 1
        '
        'ExtInput11
        '
        Me.ExtInput11.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput11.ForeColor = System.Drawing.Color.Black
        Me.ExtInput11.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput11.Location = New System.Drawing.Point(48, 244)
        Me.ExtInput11.Name = "ExtInput11"
        Me.ExtInput11.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput11.TabIndex = 72
        Me.ExtInput11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput11.valrevexDisableBackColor = False
        Me.ExtInput11.valrevexDisableText = False
        Me.ExtInput11.valrevexDpArrayIndex = 10
        Me.ExtInput11.valrevexDpName = "Ext Input"
        Me.ExtInput11.valrevexGrpIndex = 1
        '
        'ExtInput12
        '
        Me.ExtInput12.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput12.ForeColor = System.Drawing.Color.Black
        Me.ExtInput12.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput12.Location = New System.Drawing.Point(48, 265)
        Me.ExtInput12.Name = "ExtInput12"
        Me.ExtInput12.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput12.TabIndex = 71
        Me.ExtInput12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput12.valrevexDisableBackColor = False
        Me.ExtInput12.valrevexDisableText = False
        Me.ExtInput12.valrevexDpArrayIndex = 11
        Me.ExtInput12.valrevexDpName = "Ext Input"
        Me.ExtInput12.valrevexGrpIndex = 1
        '
        'ExtInput13
        '
        Me.ExtInput13.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput13.ForeColor = System.Drawing.Color.Black
        Me.ExtInput13.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput13.Location = New System.Drawing.Point(48, 290)
        Me.ExtInput13.Name = "ExtInput13"
        Me.ExtInput13.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput13.TabIndex = 70
        Me.ExtInput13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput13.valrevexDisableBackColor = False
        Me.ExtInput13.valrevexDisableText = False
        Me.ExtInput13.valrevexDpArrayIndex = 12
        Me.ExtInput13.valrevexDpName = "Ext Input"
        Me.ExtInput13.valrevexGrpIndex = 1
        '
        'ExtInput14
        '
        Me.ExtInput14.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput14.ForeColor = System.Drawing.Color.Black
        Me.ExtInput14.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput14.Location = New System.Drawing.Point(48, 311)
        Me.ExtInput14.Name = "ExtInput14"
        Me.ExtInput14.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput14.TabIndex = 69
        Me.ExtInput14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput14.valrevexDisableBackColor = False
        Me.ExtInput14.valrevexDisableText = False
        Me.ExtInput14.valrevexDpArrayIndex = 13
        Me.ExtInput14.valrevexDpName = "Ext Input"
        Me.ExtInput14.valrevexGrpIndex = 1
        '
        'ExtInput15
        '
        Me.ExtInput15.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput15.ForeColor = System.Drawing.Color.Black
        Me.ExtInput15.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput15.Location = New System.Drawing.Point(48, 332)
        Me.ExtInput15.Name = "ExtInput15"
        Me.ExtInput15.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput15.TabIndex = 68
        Me.ExtInput15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput15.valrevexDisableBackColor = False
        Me.ExtInput15.valrevexDisableText = False
        Me.ExtInput15.valrevexDpArrayIndex = 14
        Me.ExtInput15.valrevexDpName = "Ext Input"
        Me.ExtInput15.valrevexGrpIndex = 1
        '
        'ExtInput16
        '
        Me.ExtInput16.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput16.ForeColor = System.Drawing.Color.Black
        Me.ExtInput16.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput16.Location = New System.Drawing.Point(48, 353)
        Me.ExtInput16.Name = "ExtInput16"
        Me.ExtInput16.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput16.TabIndex = 67
        Me.ExtInput16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput16.valrevexDisableBackColor = False
        Me.ExtInput16.valrevexDisableText = False
        Me.ExtInput16.valrevexDpArrayIndex = 15
        Me.ExtInput16.valrevexDpName = "Ext Input"
        Me.ExtInput16.valrevexGrpIndex = 1
        '
        'ExtInput2
        '
        Me.ExtInput2.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput2.ForeColor = System.Drawing.Color.Black
        Me.ExtInput2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput2.Location = New System.Drawing.Point(48, 47)
        Me.ExtInput2.Name = "ExtInput2"
        Me.ExtInput2.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput2.TabIndex = 66
        Me.ExtInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput2.valrevexDisableBackColor = False
        Me.ExtInput2.valrevexDisableText = False
        Me.ExtInput2.valrevexDpArrayIndex = 1
        Me.ExtInput2.valrevexDpName = "Ext Input"
        Me.ExtInput2.valrevexGrpIndex = 1
        '
        'ExtInput1
        '
        Me.ExtInput1.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput1.ForeColor = System.Drawing.Color.Black
        Me.ExtInput1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.ExtInput1.Location = New System.Drawing.Point(48, 26)
        Me.ExtInput1.Name = "ExtInput1"
        Me.ExtInput1.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput1.TabIndex = 65
        Me.ExtInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput1.valrevexDisableBackColor = False
        Me.ExtInput1.valrevexDisableText = False
        Me.ExtInput1.valrevexDpName = "Ext Input"
        Me.ExtInput1.valrevexGrpIndex = 1
        '
        'lblExtInput
        '
        Me.lblExtInput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtInput.Location = New System.Drawing.Point(48, 9)
        Me.lblExtInput.Name = "lblExtInput"
        Me.lblExtInput.Size = New System.Drawing.Size(56, 16)
        Me.lblExtInput.TabIndex = 64
        Me.lblExtInput.Text = "Ext Input"
        Me.lblExtInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblExtInput.valrevexDpName = "Ext Input"
        Me.lblExtInput.valrevexGrpIndex = 1
        '
        'lblInput2
        '
        Me.lblInput2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput2.Location = New System.Drawing.Point(20, 47)
        Me.lblInput2.Name = "lblInput2"
        Me.lblInput2.Size = New System.Drawing.Size(25, 21)
        Me.lblInput2.TabIndex = 59
        Me.lblInput2.Text = "2"
        Me.lblInput2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput3
        '
        Me.lblInput3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput3.Location = New System.Drawing.Point(20, 68)
        Me.lblInput3.Name = "lblInput3"
        Me.lblInput3.Size = New System.Drawing.Size(25, 21)
        Me.lblInput3.TabIndex = 58
        Me.lblInput3.Text = "3"
        Me.lblInput3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput4
        '
        Me.lblInput4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput4.Location = New System.Drawing.Point(20, 89)
        Me.lblInput4.Name = "lblInput4"
        Me.lblInput4.Size = New System.Drawing.Size(25, 21)
        Me.lblInput4.TabIndex = 57
        Me.lblInput4.Text = "4"
        Me.lblInput4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput5
        '
        Me.lblInput5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput5.Location = New System.Drawing.Point(20, 114)
        Me.lblInput5.Name = "lblInput5"
        Me.lblInput5.Size = New System.Drawing.Size(25, 21)
        Me.lblInput5.TabIndex = 56
        Me.lblInput5.Text = "5"
        Me.lblInput5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput6
        '
        Me.lblInput6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput6.Location = New System.Drawing.Point(20, 135)
        Me.lblInput6.Name = "lblInput6"
        Me.lblInput6.Size = New System.Drawing.Size(25, 21)
        Me.lblInput6.TabIndex = 55
        Me.lblInput6.Text = "6"
        Me.lblInput6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput7
        '
        Me.lblInput7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput7.Location = New System.Drawing.Point(20, 156)
        Me.lblInput7.Name = "lblInput7"
        Me.lblInput7.Size = New System.Drawing.Size(25, 21)
        Me.lblInput7.TabIndex = 54
        Me.lblInput7.Text = "7"
        Me.lblInput7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput8
        '
        Me.lblInput8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput8.Location = New System.Drawing.Point(20, 177)
        Me.lblInput8.Name = "lblInput8"
        Me.lblInput8.Size = New System.Drawing.Size(25, 21)
        Me.lblInput8.TabIndex = 53
        Me.lblInput8.Text = "8"
        Me.lblInput8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput9
        '
        Me.lblInput9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput9.Location = New System.Drawing.Point(20, 202)
        Me.lblInput9.Name = "lblInput9"
        Me.lblInput9.Size = New System.Drawing.Size(25, 21)
        Me.lblInput9.TabIndex = 52
        Me.lblInput9.Text = "9"
        Me.lblInput9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput10
        '
        Me.lblInput10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput10.Location = New System.Drawing.Point(20, 223)
        Me.lblInput10.Name = "lblInput10"
        Me.lblInput10.Size = New System.Drawing.Size(25, 21)
        Me.lblInput10.TabIndex = 51
        Me.lblInput10.Text = "10"
        Me.lblInput10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput11
        '
        Me.lblInput11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput11.Location = New System.Drawing.Point(20, 244)
        Me.lblInput11.Name = "lblInput11"
        Me.lblInput11.Size = New System.Drawing.Size(25, 21)
        Me.lblInput11.TabIndex = 50
        Me.lblInput11.Text = "11"
        Me.lblInput11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput12
        '
        Me.lblInput12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput12.Location = New System.Drawing.Point(20, 265)
        Me.lblInput12.Name = "lblInput12"
        Me.lblInput12.Size = New System.Drawing.Size(25, 21)
        Me.lblInput12.TabIndex = 49
        Me.lblInput12.Text = "12"
        Me.lblInput12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput13
        '
        Me.lblInput13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput13.Location = New System.Drawing.Point(20, 290)
        Me.lblInput13.Name = "lblInput13"
        Me.lblInput13.Size = New System.Drawing.Size(25, 21)
        Me.lblInput13.TabIndex = 48
        Me.lblInput13.Text = "13"
        Me.lblInput13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput14
        '
        Me.lblInput14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput14.Location = New System.Drawing.Point(20, 311)
        Me.lblInput14.Name = "lblInput14"
        Me.lblInput14.Size = New System.Drawing.Size(25, 21)
        Me.lblInput14.TabIndex = 47
        Me.lblInput14.Text = "14"
        Me.lblInput14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput15
        '
        Me.lblInput15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput15.Location = New System.Drawing.Point(20, 332)
        Me.lblInput15.Name = "lblInput15"
        Me.lblInput15.Size = New System.Drawing.Size(25, 21)
        Me.lblInput15.TabIndex = 46
        Me.lblInput15.Text = "15"
        Me.lblInput15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput16
        '
        Me.lblInput16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput16.Location = New System.Drawing.Point(20, 353)
        Me.lblInput16.Name = "lblInput16"
        Me.lblInput16.Size = New System.Drawing.Size(25, 21)
        Me.lblInput16.TabIndex = 45
        Me.lblInput16.Text = "16"
        Me.lblInput16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput1
        '
        Me.lblInput1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput1.Location = New System.Drawing.Point(20, 26)
        Me.lblInput1.Name = "lblInput1"
        Me.lblInput1.Size = New System.Drawing.Size(25, 21)
        Me.lblInput1.TabIndex = 44
        Me.lblInput1.Text = "1"
        Me.lblInput1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 16)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "#"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCctDelay
        '
        Me.lblCctDelay.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctDelay.Location = New System.Drawing.Point(269, 9)
        Me.lblCctDelay.Name = "lblCctDelay"
        Me.lblCctDelay.Size = New System.Drawing.Size(80, 16)
        Me.lblCctDelay.TabIndex = 166
        Me.lblCctDelay.Text = "Delay"
        Me.lblCctDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCctDelay.valrevexDpName = "Cct Delay"
        Me.lblCctDelay.valrevexGrpIndex = 1
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tpMain1)
        Me.MainTabControl.Controls.Add(Me.tpMain2)
        Me.MainTabControl.Controls.Add(Me.tpAudio)
        Me.MainTabControl.Controls.Add(Me.tpMB)
        Me.MainTabControl.Controls.Add(Me.tpSB)
        Me.MainTabControl.ItemSize = New System.Drawing.Size(47, 17)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 22)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(500, 416)
        Me.MainTabControl.TabIndex = 0
        Me.MainTabControl.Visible = False
        '
        'tpMain1
        '
        Me.tpMain1.Controls.Add(Me.grbVideoSource)
        Me.tpMain1.Controls.Add(Me.grbBasicSetup)
        Me.tpMain1.Controls.Add(Me.grbVideoQuality)
        Me.tpMain1.Controls.Add(Me.grbVideoOutputs)
        Me.tpMain1.Controls.Add(Me.grbUnitLocation)
        Me.tpMain1.Controls.Add(Me.grbUnitID)
        Me.tpMain1.Location = New System.Drawing.Point(4, 21)
        Me.tpMain1.Name = "tpMain1"
        Me.tpMain1.Size = New System.Drawing.Size(492, 391)
        Me.tpMain1.TabIndex = 0
        Me.tpMain1.Text = "Main 1"
        '
        'grbVideoSource
        '
        Me.grbVideoSource.Controls.Add(Me.VideoSourceBoot)
        Me.grbVideoSource.Controls.Add(Me.VideoSourceWanted)
        Me.grbVideoSource.Controls.Add(Me.VideoSourceForce)
        Me.grbVideoSource.Controls.Add(Me.VideoSourceNow)
        Me.grbVideoSource.Controls.Add(Me.lblVideoSourceNow)
        Me.grbVideoSource.Controls.Add(Me.lblVideoSourceForce)
        Me.grbVideoSource.Controls.Add(Me.lblVideoSourceWanted)
        Me.grbVideoSource.Controls.Add(Me.lblVideoSourceBoot)
        Me.grbVideoSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoSource.Location = New System.Drawing.Point(8, 3)
        Me.grbVideoSource.Name = "grbVideoSource"
        Me.grbVideoSource.Size = New System.Drawing.Size(184, 108)
        Me.grbVideoSource.TabIndex = 33
        Me.grbVideoSource.TabStop = False
        Me.grbVideoSource.Text = " Video Source"
        '
        'VideoSourceBoot
        '
        Me.VideoSourceBoot.BackColor = System.Drawing.SystemColors.Window
        Me.VideoSourceBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VideoSourceBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceBoot.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceBoot.FormatToType = valrevexComboBox.FormatType.None
        Me.VideoSourceBoot.ItemHeight = 13
        Me.VideoSourceBoot.Location = New System.Drawing.Point(56, 15)
        Me.VideoSourceBoot.MaxDropDownItems = 15
        Me.VideoSourceBoot.Name = "VideoSourceBoot"
        Me.VideoSourceBoot.Size = New System.Drawing.Size(120, 21)
        Me.VideoSourceBoot.TabIndex = 1
        Me.VideoSourceBoot.valrevexDisableText = False
        Me.VideoSourceBoot.valrevexDpAdditionalValue = Nothing
        Me.VideoSourceBoot.valrevexDpMax = 0
        Me.VideoSourceBoot.valrevexDpMin = 0
        Me.VideoSourceBoot.valrevexDpName = "VideoSourceBoot"
        Me.VideoSourceBoot.valrevexGrpIndex = 1
        '
        'VideoSourceWanted
        '
        Me.VideoSourceWanted.BackColor = System.Drawing.SystemColors.Control
        Me.VideoSourceWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoSourceWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceWanted.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceWanted.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.VideoSourceWanted.Location = New System.Drawing.Point(56, 37)
        Me.VideoSourceWanted.Name = "VideoSourceWanted"
        Me.VideoSourceWanted.Size = New System.Drawing.Size(120, 21)
        Me.VideoSourceWanted.TabIndex = 31
        Me.VideoSourceWanted.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.VideoSourceWanted.valrevexDisableBackColor = False
        Me.VideoSourceWanted.valrevexDisableText = False
        Me.VideoSourceWanted.valrevexDpName = "VideoSourceWanted"
        Me.VideoSourceWanted.valrevexGrpIndex = 1
        '
        'VideoSourceForce
        '
        Me.VideoSourceForce.BackColor = System.Drawing.SystemColors.Window
        Me.VideoSourceForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VideoSourceForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceForce.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceForce.FormatToType = valrevexComboBox.FormatType.None
        Me.VideoSourceForce.ItemHeight = 13
        Me.VideoSourceForce.Location = New System.Drawing.Point(56, 59)
        Me.VideoSourceForce.MaxDropDownItems = 15
        Me.VideoSourceForce.Name = "VideoSourceForce"
        Me.VideoSourceForce.Size = New System.Drawing.Size(120, 21)
        Me.VideoSourceForce.TabIndex = 2
        Me.VideoSourceForce.valrevexDisableText = False
        Me.VideoSourceForce.valrevexDpAdditionalValue = Nothing
        Me.VideoSourceForce.valrevexDpMax = 0
        Me.VideoSourceForce.valrevexDpMin = 0
        Me.VideoSourceForce.valrevexDpName = "VideoSourceForce"
        Me.VideoSourceForce.valrevexGrpIndex = 1
        '
        'VideoSourceNow
        '
        Me.VideoSourceNow.BackColor = System.Drawing.SystemColors.Control
        Me.VideoSourceNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoSourceNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceNow.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceNow.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.VideoSourceNow.Location = New System.Drawing.Point(56, 81)
        Me.VideoSourceNow.Name = "VideoSourceNow"
        Me.VideoSourceNow.Size = New System.Drawing.Size(120, 21)
        Me.VideoSourceNow.TabIndex = 34
        Me.VideoSourceNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.VideoSourceNow.valrevexDisableBackColor = False
        Me.VideoSourceNow.valrevexDisableText = False
        Me.VideoSourceNow.valrevexDpName = "VideoSourceNow"
        Me.VideoSourceNow.valrevexGrpIndex = 1
        '
        'lblVideoSourceNow
        '
        Me.lblVideoSourceNow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoSourceNow.Location = New System.Drawing.Point(7, 81)
        Me.lblVideoSourceNow.Name = "lblVideoSourceNow"
        Me.lblVideoSourceNow.Size = New System.Drawing.Size(81, 21)
        Me.lblVideoSourceNow.TabIndex = 7
        Me.lblVideoSourceNow.Text = "In Use"
        Me.lblVideoSourceNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoSourceNow.valrevexDpName = "VideoSourceNow"
        Me.lblVideoSourceNow.valrevexGrpIndex = 1
        '
        'lblVideoSourceForce
        '
        Me.lblVideoSourceForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoSourceForce.Location = New System.Drawing.Point(7, 59)
        Me.lblVideoSourceForce.Name = "lblVideoSourceForce"
        Me.lblVideoSourceForce.Size = New System.Drawing.Size(81, 21)
        Me.lblVideoSourceForce.TabIndex = 3
        Me.lblVideoSourceForce.Text = "Force"
        Me.lblVideoSourceForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoSourceForce.valrevexDpName = "VideoSourceForce"
        Me.lblVideoSourceForce.valrevexGrpIndex = 1
        '
        'lblVideoSourceWanted
        '
        Me.lblVideoSourceWanted.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoSourceWanted.Location = New System.Drawing.Point(7, 37)
        Me.lblVideoSourceWanted.Name = "lblVideoSourceWanted"
        Me.lblVideoSourceWanted.Size = New System.Drawing.Size(81, 21)
        Me.lblVideoSourceWanted.TabIndex = 1
        Me.lblVideoSourceWanted.Text = "Wanted"
        Me.lblVideoSourceWanted.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoSourceWanted.valrevexDpName = "VideoSourceWanted"
        Me.lblVideoSourceWanted.valrevexGrpIndex = 1
        '
        'lblVideoSourceBoot
        '
        Me.lblVideoSourceBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoSourceBoot.Location = New System.Drawing.Point(7, 15)
        Me.lblVideoSourceBoot.Name = "lblVideoSourceBoot"
        Me.lblVideoSourceBoot.Size = New System.Drawing.Size(81, 21)
        Me.lblVideoSourceBoot.TabIndex = 0
        Me.lblVideoSourceBoot.Text = "Boot"
        Me.lblVideoSourceBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoSourceBoot.valrevexDpName = "VideoSourceBoot"
        Me.lblVideoSourceBoot.valrevexGrpIndex = 1
        '
        'grbBasicSetup
        '
        Me.grbBasicSetup.Controls.Add(Me.LocalVNA)
        Me.grbBasicSetup.Controls.Add(Me.SyncMode)
        Me.grbBasicSetup.Controls.Add(Me.lblSyncMode)
        Me.grbBasicSetup.Controls.Add(Me.lblLocalVNA)
        Me.grbBasicSetup.Controls.Add(Me.grbVideoMode)
        Me.grbBasicSetup.Controls.Add(Me.grbVideoSignal)
        Me.grbBasicSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBasicSetup.Location = New System.Drawing.Point(200, 3)
        Me.grbBasicSetup.Name = "grbBasicSetup"
        Me.grbBasicSetup.Size = New System.Drawing.Size(288, 108)
        Me.grbBasicSetup.TabIndex = 62
        Me.grbBasicSetup.TabStop = False
        Me.grbBasicSetup.Text = " Basic Setup"
        '
        'LocalVNA
        '
        Me.LocalVNA.BackColor = System.Drawing.SystemColors.Window
        Me.LocalVNA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalVNA.ForeColor = System.Drawing.Color.Black
        Me.LocalVNA.Location = New System.Drawing.Point(78, 78)
        Me.LocalVNA.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.LocalVNA.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.LocalVNA.Name = "LocalVNA"
        Me.LocalVNA.Size = New System.Drawing.Size(66, 21)
        Me.LocalVNA.TabIndex = 7
        Me.LocalVNA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LocalVNA.valrevexDpMax = 6143
        Me.LocalVNA.valrevexDpMin = 1
        Me.LocalVNA.valrevexDpName = "LocalVNA"
        Me.LocalVNA.valrevexGrpIndex = 1
        '
        'SyncMode
        '
        Me.SyncMode.BackColor = System.Drawing.SystemColors.Window
        Me.SyncMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SyncMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncMode.ForeColor = System.Drawing.Color.Black
        Me.SyncMode.FormatToType = valrevexComboBox.FormatType.None
        Me.SyncMode.ItemHeight = 13
        Me.SyncMode.Location = New System.Drawing.Point(214, 78)
        Me.SyncMode.MaxDropDownItems = 15
        Me.SyncMode.Name = "SyncMode"
        Me.SyncMode.Size = New System.Drawing.Size(66, 21)
        Me.SyncMode.TabIndex = 8
        Me.SyncMode.valrevexDisableText = False
        Me.SyncMode.valrevexDpAdditionalValue = Nothing
        Me.SyncMode.valrevexDpMax = 0
        Me.SyncMode.valrevexDpMin = 0
        Me.SyncMode.valrevexDpName = "SyncMode"
        Me.SyncMode.valrevexGrpIndex = 1
        '
        'lblSyncMode
        '
        Me.lblSyncMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncMode.Location = New System.Drawing.Point(150, 78)
        Me.lblSyncMode.Name = "lblSyncMode"
        Me.lblSyncMode.Size = New System.Drawing.Size(69, 21)
        Me.lblSyncMode.TabIndex = 42
        Me.lblSyncMode.Text = "Sync Mode"
        Me.lblSyncMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncMode.valrevexDpName = "SyncMode"
        Me.lblSyncMode.valrevexGrpIndex = 1
        '
        'lblLocalVNA
        '
        Me.lblLocalVNA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalVNA.Location = New System.Drawing.Point(8, 78)
        Me.lblLocalVNA.Name = "lblLocalVNA"
        Me.lblLocalVNA.Size = New System.Drawing.Size(72, 21)
        Me.lblLocalVNA.TabIndex = 40
        Me.lblLocalVNA.Text = "Local VNA#"
        Me.lblLocalVNA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalVNA.valrevexDpName = "LocalVNA"
        Me.lblLocalVNA.valrevexGrpIndex = 1
        '
        'grbVideoMode
        '
        Me.grbVideoMode.Controls.Add(Me.pVideoMode)
        Me.grbVideoMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoMode.Location = New System.Drawing.Point(7, 16)
        Me.grbVideoMode.Name = "grbVideoMode"
        Me.grbVideoMode.Size = New System.Drawing.Size(136, 48)
        Me.grbVideoMode.TabIndex = 63
        Me.grbVideoMode.TabStop = False
        Me.grbVideoMode.Text = " Video Mode"
        '
        'pVideoMode
        '
        Me.pVideoMode.Controls.Add(Me.VideoIn)
        Me.pVideoMode.Controls.Add(Me.VideoOut)
        Me.pVideoMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pVideoMode.Location = New System.Drawing.Point(8, 15)
        Me.pVideoMode.Name = "pVideoMode"
        Me.pVideoMode.Size = New System.Drawing.Size(120, 31)
        Me.pVideoMode.TabIndex = 43
        Me.pVideoMode.Text = " Video Mode"
        Me.pVideoMode.valrevexDisableBackColor = True
        Me.pVideoMode.valrevexDisableText = False
        Me.pVideoMode.valrevexDpName = "VideoMode"
        Me.pVideoMode.valrevexGrpIndex = 1
        Me.pVideoMode.valrevexShowValueAsLabel = True
        Me.pVideoMode.valrevexUseOwnStatusColor = False
        '
        'VideoIn
        '
        Me.VideoIn.CausesValidation = False
        Me.VideoIn.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VideoIn.HiddenValue = Nothing
        Me.VideoIn.Location = New System.Drawing.Point(4, 8)
        Me.VideoIn.Name = "VideoIn"
        Me.VideoIn.SetColor = System.Drawing.Color.Empty
        Me.VideoIn.SetNoCheck = False
        Me.VideoIn.SetReadOnly = False
        Me.VideoIn.Size = New System.Drawing.Size(49, 16)
        Me.VideoIn.StatusColor = System.Drawing.SystemColors.Window
        Me.VideoIn.TabIndex = 3
        Me.VideoIn.Text = "IN"
        '
        'VideoOut
        '
        Me.VideoOut.CausesValidation = False
        Me.VideoOut.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VideoOut.HiddenValue = Nothing
        Me.VideoOut.Location = New System.Drawing.Point(62, 8)
        Me.VideoOut.Name = "VideoOut"
        Me.VideoOut.SetColor = System.Drawing.Color.Empty
        Me.VideoOut.SetNoCheck = False
        Me.VideoOut.SetReadOnly = False
    End Sub

End Class
