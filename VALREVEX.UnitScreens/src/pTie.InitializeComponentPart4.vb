Partial Class pTie

    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.FarNode6.Size = New System.Drawing.Size(54, 21)
        Me.FarNode6.TabIndex = 135
        Me.FarNode6.Text = "-"
        Me.FarNode6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarNode6.valrevexDisableBackColor = False
        Me.FarNode6.valrevexDisableText = True
        Me.FarNode6.valrevexDpArrayIndex = 5
        Me.FarNode6.valrevexDpName = "FarNode"
        Me.FarNode6.valrevexGrpIndex = 2
        '
        'FarNode5
        '
        Me.FarNode5.BackColor = System.Drawing.SystemColors.Control
        Me.FarNode5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarNode5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarNode5.ForeColor = System.Drawing.Color.Black
        Me.FarNode5.FormatToType = valrevexLabel.FormatType.Int
        Me.FarNode5.Location = New System.Drawing.Point(306, 77)
        Me.FarNode5.Name = "FarNode5"
        Me.FarNode5.Size = New System.Drawing.Size(54, 21)
        Me.FarNode5.TabIndex = 134
        Me.FarNode5.Text = "-"
        Me.FarNode5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarNode5.valrevexDisableBackColor = False
        Me.FarNode5.valrevexDisableText = True
        Me.FarNode5.valrevexDpArrayIndex = 4
        Me.FarNode5.valrevexDpName = "FarNode"
        Me.FarNode5.valrevexGrpIndex = 2
        '
        'FarNode4
        '
        Me.FarNode4.BackColor = System.Drawing.SystemColors.Control
        Me.FarNode4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarNode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarNode4.ForeColor = System.Drawing.Color.Black
        Me.FarNode4.FormatToType = valrevexLabel.FormatType.Int
        Me.FarNode4.Location = New System.Drawing.Point(250, 77)
        Me.FarNode4.Name = "FarNode4"
        Me.FarNode4.Size = New System.Drawing.Size(54, 21)
        Me.FarNode4.TabIndex = 133
        Me.FarNode4.Text = "-"
        Me.FarNode4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarNode4.valrevexDisableBackColor = False
        Me.FarNode4.valrevexDisableText = True
        Me.FarNode4.valrevexDpArrayIndex = 3
        Me.FarNode4.valrevexDpName = "FarNode"
        Me.FarNode4.valrevexGrpIndex = 2
        '
        'FarNode3
        '
        Me.FarNode3.BackColor = System.Drawing.SystemColors.Control
        Me.FarNode3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarNode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarNode3.ForeColor = System.Drawing.Color.Black
        Me.FarNode3.FormatToType = valrevexLabel.FormatType.Int
        Me.FarNode3.Location = New System.Drawing.Point(194, 77)
        Me.FarNode3.Name = "FarNode3"
        Me.FarNode3.Size = New System.Drawing.Size(54, 21)
        Me.FarNode3.TabIndex = 132
        Me.FarNode3.Text = "-"
        Me.FarNode3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarNode3.valrevexDisableBackColor = False
        Me.FarNode3.valrevexDisableText = True
        Me.FarNode3.valrevexDpArrayIndex = 2
        Me.FarNode3.valrevexDpName = "FarNode"
        Me.FarNode3.valrevexGrpIndex = 2
        '
        'FarNode2
        '
        Me.FarNode2.BackColor = System.Drawing.SystemColors.Control
        Me.FarNode2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarNode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarNode2.ForeColor = System.Drawing.Color.Black
        Me.FarNode2.FormatToType = valrevexLabel.FormatType.Int
        Me.FarNode2.Location = New System.Drawing.Point(138, 77)
        Me.FarNode2.Name = "FarNode2"
        Me.FarNode2.Size = New System.Drawing.Size(54, 21)
        Me.FarNode2.TabIndex = 131
        Me.FarNode2.Text = "-"
        Me.FarNode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarNode2.valrevexDisableBackColor = False
        Me.FarNode2.valrevexDisableText = True
        Me.FarNode2.valrevexDpArrayIndex = 1
        Me.FarNode2.valrevexDpName = "FarNode"
        Me.FarNode2.valrevexGrpIndex = 2
        '
        'FarNode1
        '
        Me.FarNode1.BackColor = System.Drawing.SystemColors.Control
        Me.FarNode1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarNode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarNode1.ForeColor = System.Drawing.Color.Black
        Me.FarNode1.FormatToType = valrevexLabel.FormatType.Int
        Me.FarNode1.Location = New System.Drawing.Point(82, 77)
        Me.FarNode1.Name = "FarNode1"
        Me.FarNode1.Size = New System.Drawing.Size(54, 21)
        Me.FarNode1.TabIndex = 130
        Me.FarNode1.Text = "-"
        Me.FarNode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarNode1.valrevexDisableBackColor = False
        Me.FarNode1.valrevexDisableText = True
        Me.FarNode1.valrevexDpName = "FarNode"
        Me.FarNode1.valrevexGrpIndex = 2
        '
        'lblFarNode
        '
        Me.lblFarNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarNode.Location = New System.Drawing.Point(8, 77)
        Me.lblFarNode.Name = "lblFarNode"
        Me.lblFarNode.Size = New System.Drawing.Size(74, 21)
        Me.lblFarNode.TabIndex = 129
        Me.lblFarNode.Text = "Far Node#"
        Me.lblFarNode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarNode.valrevexDpName = "FarNode"
        Me.lblFarNode.valrevexGrpIndex = 2
        '
        'FarRing7
        '
        Me.FarRing7.BackColor = System.Drawing.SystemColors.Control
        Me.FarRing7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarRing7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarRing7.ForeColor = System.Drawing.Color.Black
        Me.FarRing7.FormatToType = valrevexLabel.FormatType.Int
        Me.FarRing7.Location = New System.Drawing.Point(418, 56)
        Me.FarRing7.Name = "FarRing7"
        Me.FarRing7.Size = New System.Drawing.Size(54, 21)
        Me.FarRing7.TabIndex = 128
        Me.FarRing7.Text = "-"
        Me.FarRing7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarRing7.valrevexDisableBackColor = False
        Me.FarRing7.valrevexDisableText = True
        Me.FarRing7.valrevexDpArrayIndex = 6
        Me.FarRing7.valrevexDpName = "FarRing"
        Me.FarRing7.valrevexGrpIndex = 2
        '
        'FarRing6
        '
        Me.FarRing6.BackColor = System.Drawing.SystemColors.Control
        Me.FarRing6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarRing6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarRing6.ForeColor = System.Drawing.Color.Black
        Me.FarRing6.FormatToType = valrevexLabel.FormatType.Int
        Me.FarRing6.Location = New System.Drawing.Point(362, 56)
        Me.FarRing6.Name = "FarRing6"
        Me.FarRing6.Size = New System.Drawing.Size(54, 21)
        Me.FarRing6.TabIndex = 127
        Me.FarRing6.Text = "-"
        Me.FarRing6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarRing6.valrevexDisableBackColor = False
        Me.FarRing6.valrevexDisableText = True
        Me.FarRing6.valrevexDpArrayIndex = 5
        Me.FarRing6.valrevexDpName = "FarRing"
        Me.FarRing6.valrevexGrpIndex = 2
        '
        'FarRing5
        '
        Me.FarRing5.BackColor = System.Drawing.SystemColors.Control
        Me.FarRing5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarRing5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarRing5.ForeColor = System.Drawing.Color.Black
        Me.FarRing5.FormatToType = valrevexLabel.FormatType.Int
        Me.FarRing5.Location = New System.Drawing.Point(306, 56)
        Me.FarRing5.Name = "FarRing5"
        Me.FarRing5.Size = New System.Drawing.Size(54, 21)
        Me.FarRing5.TabIndex = 126
        Me.FarRing5.Text = "-"
        Me.FarRing5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarRing5.valrevexDisableBackColor = False
        Me.FarRing5.valrevexDisableText = True
        Me.FarRing5.valrevexDpArrayIndex = 4
        Me.FarRing5.valrevexDpName = "FarRing"
        Me.FarRing5.valrevexGrpIndex = 2
        '
        'FarRing4
        '
        Me.FarRing4.BackColor = System.Drawing.SystemColors.Control
        Me.FarRing4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarRing4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarRing4.ForeColor = System.Drawing.Color.Black
        Me.FarRing4.FormatToType = valrevexLabel.FormatType.Int
        Me.FarRing4.Location = New System.Drawing.Point(250, 56)
        Me.FarRing4.Name = "FarRing4"
        Me.FarRing4.Size = New System.Drawing.Size(54, 21)
        Me.FarRing4.TabIndex = 125
        Me.FarRing4.Text = "-"
        Me.FarRing4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarRing4.valrevexDisableBackColor = False
        Me.FarRing4.valrevexDisableText = True
        Me.FarRing4.valrevexDpArrayIndex = 3
        Me.FarRing4.valrevexDpName = "FarRing"
        Me.FarRing4.valrevexGrpIndex = 2
        '
        'FarRing3
        '
        Me.FarRing3.BackColor = System.Drawing.SystemColors.Control
        Me.FarRing3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarRing3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarRing3.ForeColor = System.Drawing.Color.Black
        Me.FarRing3.FormatToType = valrevexLabel.FormatType.Int
        Me.FarRing3.Location = New System.Drawing.Point(194, 56)
        Me.FarRing3.Name = "FarRing3"
        Me.FarRing3.Size = New System.Drawing.Size(54, 21)
        Me.FarRing3.TabIndex = 124
        Me.FarRing3.Text = "-"
        Me.FarRing3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarRing3.valrevexDisableBackColor = False
        Me.FarRing3.valrevexDisableText = True
        Me.FarRing3.valrevexDpArrayIndex = 2
        Me.FarRing3.valrevexDpName = "FarRing"
        Me.FarRing3.valrevexGrpIndex = 2
        '
        'FarRing2
        '
        Me.FarRing2.BackColor = System.Drawing.SystemColors.Control
        Me.FarRing2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarRing2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarRing2.ForeColor = System.Drawing.Color.Black
        Me.FarRing2.FormatToType = valrevexLabel.FormatType.Int
        Me.FarRing2.Location = New System.Drawing.Point(138, 56)
        Me.FarRing2.Name = "FarRing2"
        Me.FarRing2.Size = New System.Drawing.Size(54, 21)
        Me.FarRing2.TabIndex = 123
        Me.FarRing2.Text = "-"
        Me.FarRing2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarRing2.valrevexDisableBackColor = False
        Me.FarRing2.valrevexDisableText = True
        Me.FarRing2.valrevexDpArrayIndex = 1
        Me.FarRing2.valrevexDpName = "FarRing"
        Me.FarRing2.valrevexGrpIndex = 2
        '
        'FarRing1
        '
        Me.FarRing1.BackColor = System.Drawing.SystemColors.Control
        Me.FarRing1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarRing1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarRing1.ForeColor = System.Drawing.Color.Black
        Me.FarRing1.FormatToType = valrevexLabel.FormatType.Int
        Me.FarRing1.Location = New System.Drawing.Point(82, 56)
        Me.FarRing1.Name = "FarRing1"
        Me.FarRing1.Size = New System.Drawing.Size(54, 21)
        Me.FarRing1.TabIndex = 122
        Me.FarRing1.Text = "-"
        Me.FarRing1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarRing1.valrevexDisableBackColor = False
        Me.FarRing1.valrevexDisableText = True
        Me.FarRing1.valrevexDpName = "FarRing"
        Me.FarRing1.valrevexGrpIndex = 2
        '
        'lblFarRing
        '
        Me.lblFarRing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarRing.Location = New System.Drawing.Point(8, 56)
        Me.lblFarRing.Name = "lblFarRing"
        Me.lblFarRing.Size = New System.Drawing.Size(74, 21)
        Me.lblFarRing.TabIndex = 121
        Me.lblFarRing.Text = "Far Ring#"
        Me.lblFarRing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarRing.valrevexDpName = "FarRing"
        Me.lblFarRing.valrevexGrpIndex = 2
        '
        'LocPort7
        '
        Me.LocPort7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LocPort7.Location = New System.Drawing.Point(418, 17)
        Me.LocPort7.Name = "LocPort7"
        Me.LocPort7.Size = New System.Drawing.Size(54, 18)
        Me.LocPort7.TabIndex = 112
        Me.LocPort7.Text = "7"
        Me.LocPort7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocPort6
        '
        Me.LocPort6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LocPort6.Location = New System.Drawing.Point(362, 17)
        Me.LocPort6.Name = "LocPort6"
        Me.LocPort6.Size = New System.Drawing.Size(54, 18)
        Me.LocPort6.TabIndex = 111
        Me.LocPort6.Text = "6"
        Me.LocPort6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocPort5
        '
        Me.LocPort5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LocPort5.Location = New System.Drawing.Point(306, 17)
        Me.LocPort5.Name = "LocPort5"
        Me.LocPort5.Size = New System.Drawing.Size(54, 18)
        Me.LocPort5.TabIndex = 110
        Me.LocPort5.Text = "5"
        Me.LocPort5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocPort4
        '
        Me.LocPort4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LocPort4.Location = New System.Drawing.Point(250, 17)
        Me.LocPort4.Name = "LocPort4"
        Me.LocPort4.Size = New System.Drawing.Size(54, 18)
        Me.LocPort4.TabIndex = 109
        Me.LocPort4.Text = "4"
        Me.LocPort4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocPort2
        '
        Me.LocPort2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LocPort2.Location = New System.Drawing.Point(138, 17)
        Me.LocPort2.Name = "LocPort2"
        Me.LocPort2.Size = New System.Drawing.Size(54, 18)
        Me.LocPort2.TabIndex = 107
        Me.LocPort2.Text = "2"
        Me.LocPort2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocPort3
        '
        Me.LocPort3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LocPort3.Location = New System.Drawing.Point(194, 17)
        Me.LocPort3.Name = "LocPort3"
        Me.LocPort3.Size = New System.Drawing.Size(54, 18)
        Me.LocPort3.TabIndex = 108
        Me.LocPort3.Text = "3"
        Me.LocPort3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LocPort1
        '
        Me.LocPort1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LocPort1.Location = New System.Drawing.Point(82, 17)
        Me.LocPort1.Name = "LocPort1"
        Me.LocPort1.Size = New System.Drawing.Size(54, 18)
        Me.LocPort1.TabIndex = 106
        Me.LocPort1.Text = "1"
        Me.LocPort1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLport
        '
        Me.lblLport.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLport.Location = New System.Drawing.Point(6, 14)
        Me.lblLport.Name = "lblLport"
        Me.lblLport.Size = New System.Drawing.Size(74, 21)
        Me.lblLport.TabIndex = 105
        Me.lblLport.Text = "Tie Port"
        Me.lblLport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TieCable7
        '
        Me.TieCable7.BackColor = System.Drawing.SystemColors.Control
        Me.TieCable7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCable7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCable7.ForeColor = System.Drawing.Color.Black
        Me.TieCable7.FormatToType = valrevexLabel.FormatType.Int
        Me.TieCable7.Location = New System.Drawing.Point(418, 35)
        Me.TieCable7.Name = "TieCable7"
        Me.TieCable7.Size = New System.Drawing.Size(54, 21)
        Me.TieCable7.TabIndex = 120
        Me.TieCable7.Text = "-"
        Me.TieCable7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCable7.valrevexDisableBackColor = False
        Me.TieCable7.valrevexDisableText = True
        Me.TieCable7.valrevexDpArrayIndex = 6
        Me.TieCable7.valrevexDpName = "TieCableStatus"
        Me.TieCable7.valrevexGrpIndex = 2
        '
        'TieCable6
        '
        Me.TieCable6.BackColor = System.Drawing.SystemColors.Control
        Me.TieCable6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCable6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCable6.ForeColor = System.Drawing.Color.Black
        Me.TieCable6.FormatToType = valrevexLabel.FormatType.Int
        Me.TieCable6.Location = New System.Drawing.Point(362, 35)
        Me.TieCable6.Name = "TieCable6"
        Me.TieCable6.Size = New System.Drawing.Size(54, 21)
        Me.TieCable6.TabIndex = 119
        Me.TieCable6.Text = "-"
        Me.TieCable6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCable6.valrevexDisableBackColor = False
        Me.TieCable6.valrevexDisableText = True
        Me.TieCable6.valrevexDpArrayIndex = 5
        Me.TieCable6.valrevexDpName = "TieCableStatus"
        Me.TieCable6.valrevexGrpIndex = 2
        '
        'TieCable5
        '
        Me.TieCable5.BackColor = System.Drawing.SystemColors.Control
        Me.TieCable5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCable5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCable5.ForeColor = System.Drawing.Color.Black
        Me.TieCable5.FormatToType = valrevexLabel.FormatType.Int
        Me.TieCable5.Location = New System.Drawing.Point(306, 35)
        Me.TieCable5.Name = "TieCable5"
        Me.TieCable5.Size = New System.Drawing.Size(54, 21)
        Me.TieCable5.TabIndex = 118
        Me.TieCable5.Text = "-"
        Me.TieCable5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCable5.valrevexDisableBackColor = False
        Me.TieCable5.valrevexDisableText = True
        Me.TieCable5.valrevexDpArrayIndex = 4
        Me.TieCable5.valrevexDpName = "TieCableStatus"
        Me.TieCable5.valrevexGrpIndex = 2
        '
        'TieCable4
        '
        Me.TieCable4.BackColor = System.Drawing.SystemColors.Control
        Me.TieCable4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCable4.ForeColor = System.Drawing.Color.Black
        Me.TieCable4.FormatToType = valrevexLabel.FormatType.Int
        Me.TieCable4.Location = New System.Drawing.Point(250, 35)
        Me.TieCable4.Name = "TieCable4"
        Me.TieCable4.Size = New System.Drawing.Size(54, 21)
        Me.TieCable4.TabIndex = 117
        Me.TieCable4.Text = "-"
        Me.TieCable4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCable4.valrevexDisableBackColor = False
        Me.TieCable4.valrevexDisableText = True
        Me.TieCable4.valrevexDpArrayIndex = 3
        Me.TieCable4.valrevexDpName = "TieCableStatus"
        Me.TieCable4.valrevexGrpIndex = 2
        '
        'TieCable3
        '
        Me.TieCable3.BackColor = System.Drawing.SystemColors.Control
        Me.TieCable3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCable3.ForeColor = System.Drawing.Color.Black
        Me.TieCable3.FormatToType = valrevexLabel.FormatType.Int
        Me.TieCable3.Location = New System.Drawing.Point(194, 35)
        Me.TieCable3.Name = "TieCable3"
        Me.TieCable3.Size = New System.Drawing.Size(54, 21)
        Me.TieCable3.TabIndex = 116
        Me.TieCable3.Text = "-"
        Me.TieCable3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCable3.valrevexDisableBackColor = False
        Me.TieCable3.valrevexDisableText = True
        Me.TieCable3.valrevexDpArrayIndex = 2
        Me.TieCable3.valrevexDpName = "TieCableStatus"
        Me.TieCable3.valrevexGrpIndex = 2
        '
        'TieCable2
        '
        Me.TieCable2.BackColor = System.Drawing.SystemColors.Control
        Me.TieCable2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCable2.ForeColor = System.Drawing.Color.Black
        Me.TieCable2.FormatToType = valrevexLabel.FormatType.Int
        Me.TieCable2.Location = New System.Drawing.Point(138, 35)
        Me.TieCable2.Name = "TieCable2"
        Me.TieCable2.Size = New System.Drawing.Size(54, 21)
        Me.TieCable2.TabIndex = 115
        Me.TieCable2.Text = "-"
        Me.TieCable2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCable2.valrevexDisableBackColor = False
        Me.TieCable2.valrevexDisableText = True
        Me.TieCable2.valrevexDpArrayIndex = 1
        Me.TieCable2.valrevexDpName = "TieCableStatus"
        Me.TieCable2.valrevexGrpIndex = 2
        '
        'TieCable1
        '
        Me.TieCable1.BackColor = System.Drawing.SystemColors.Control
        Me.TieCable1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCable1.ForeColor = System.Drawing.Color.Black
        Me.TieCable1.FormatToType = valrevexLabel.FormatType.Int
        Me.TieCable1.Location = New System.Drawing.Point(82, 35)
        Me.TieCable1.Name = "TieCable1"
        Me.TieCable1.Size = New System.Drawing.Size(54, 21)
        Me.TieCable1.TabIndex = 114
        Me.TieCable1.Text = "-"
        Me.TieCable1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCable1.valrevexDisableBackColor = False
        Me.TieCable1.valrevexDisableText = True
        Me.TieCable1.valrevexDpName = "TieCableStatus"
        Me.TieCable1.valrevexGrpIndex = 2
        '
        'lblTieCable
        '
        Me.lblTieCable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieCable.Location = New System.Drawing.Point(8, 35)
        Me.lblTieCable.Name = "lblTieCable"
        Me.lblTieCable.Size = New System.Drawing.Size(74, 21)
        Me.lblTieCable.TabIndex = 113
        Me.lblTieCable.Text = "Cable Status"
        Me.lblTieCable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTieCable.valrevexDpName = "TieCableStatus"
        Me.lblTieCable.valrevexGrpIndex = 2
        '
        'FarTif3
        '
        Me.FarTif3.BackColor = System.Drawing.SystemColors.Control
        Me.FarTif3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTif3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTif3.ForeColor = System.Drawing.Color.Black
        Me.FarTif3.FormatToType = valrevexLabel.FormatType.Int
        Me.FarTif3.Location = New System.Drawing.Point(194, 119)
        Me.FarTif3.Name = "FarTif3"
        Me.FarTif3.Size = New System.Drawing.Size(54, 21)
        Me.FarTif3.TabIndex = 148
        Me.FarTif3.Text = "-"
        Me.FarTif3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTif3.valrevexDisableBackColor = False
        Me.FarTif3.valrevexDisableText = True
        Me.FarTif3.valrevexDpArrayIndex = 2
        Me.FarTif3.valrevexDpName = "FarTif"
        Me.FarTif3.valrevexGrpIndex = 2
        '
        'FarPort3
        '
        Me.FarPort3.BackColor = System.Drawing.SystemColors.Control
        Me.FarPort3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarPort3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarPort3.ForeColor = System.Drawing.Color.Black
        Me.FarPort3.FormatToType = valrevexLabel.FormatType.Int
        Me.FarPort3.Location = New System.Drawing.Point(194, 161)
        Me.FarPort3.Name = "FarPort3"
        Me.FarPort3.Size = New System.Drawing.Size(54, 21)
        Me.FarPort3.TabIndex = 164
        Me.FarPort3.Text = "-"
        Me.FarPort3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarPort3.valrevexDisableBackColor = False
        Me.FarPort3.valrevexDisableText = True
        Me.FarPort3.valrevexDpArrayIndex = 2
        Me.FarPort3.valrevexDpName = "FarPort"
        Me.FarPort3.valrevexGrpIndex = 2
        '
        'TabErrors
        '
        Me.TabErrors.Controls.Add(Me.GroupBox3)
        Me.TabErrors.Location = New System.Drawing.Point(4, 23)
        Me.TabErrors.Name = "TabErrors"
        Me.TabErrors.Size = New System.Drawing.Size(493, 369)
        Me.TabErrors.TabIndex = 4
        Me.TabErrors.Text = "Errors & Loopbacks"
        Me.TabErrors.ToolTipText = "Errors and Loopbacks Information"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Loopback7)
        Me.GroupBox3.Controls.Add(Me.Loopback6)
        Me.GroupBox3.Controls.Add(Me.Loopback5)
        Me.GroupBox3.Controls.Add(Me.Loopback4)
        Me.GroupBox3.Controls.Add(Me.Loopback1)
        Me.GroupBox3.Controls.Add(Me.Loopback2)
        Me.GroupBox3.Controls.Add(Me.Loopback3)
        Me.GroupBox3.Controls.Add(Me.lblLoopback)
        Me.GroupBox3.Controls.Add(Me.Status7a)
        Me.GroupBox3.Controls.Add(Me.Status6a)
        Me.GroupBox3.Controls.Add(Me.Status5a)
        Me.GroupBox3.Controls.Add(Me.Status4a)
        Me.GroupBox3.Controls.Add(Me.Status3a)
        Me.GroupBox3.Controls.Add(Me.Status2a)
        Me.GroupBox3.Controls.Add(Me.Status1a)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.rstBerAll)
        Me.GroupBox3.Controls.Add(Me.LocBer7)
        Me.GroupBox3.Controls.Add(Me.LocBer6)
        Me.GroupBox3.Controls.Add(Me.LocBer5)
        Me.GroupBox3.Controls.Add(Me.LocBer4)
        Me.GroupBox3.Controls.Add(Me.LocBer3)
        Me.GroupBox3.Controls.Add(Me.LocBer2)
        Me.GroupBox3.Controls.Add(Me.LocBer1)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.BerThresh7)
        Me.GroupBox3.Controls.Add(Me.TuB7)
        Me.GroupBox3.Controls.Add(Me.FarCount7)
        Me.GroupBox3.Controls.Add(Me.FarBer7)
        Me.GroupBox3.Controls.Add(Me.BerThresh6)
        Me.GroupBox3.Controls.Add(Me.TuB6)
        Me.GroupBox3.Controls.Add(Me.FarCount6)
        Me.GroupBox3.Controls.Add(Me.FarBer6)
        Me.GroupBox3.Controls.Add(Me.BerThresh5)
        Me.GroupBox3.Controls.Add(Me.TuB5)
        Me.GroupBox3.Controls.Add(Me.FarCount5)
        Me.GroupBox3.Controls.Add(Me.FarBer5)
        Me.GroupBox3.Controls.Add(Me.BerThresh4)
        Me.GroupBox3.Controls.Add(Me.BerThresh3)
        Me.GroupBox3.Controls.Add(Me.BerThresh2)
        Me.GroupBox3.Controls.Add(Me.BerThresh1)
        Me.GroupBox3.Controls.Add(Me.lblTuB)
        Me.GroupBox3.Controls.Add(Me.TuB4)
        Me.GroupBox3.Controls.Add(Me.FarCount4)
        Me.GroupBox3.Controls.Add(Me.FarBer4)
        Me.GroupBox3.Controls.Add(Me.TuB3)
        Me.GroupBox3.Controls.Add(Me.FarCount3)
        Me.GroupBox3.Controls.Add(Me.FarBer3)
        Me.GroupBox3.Controls.Add(Me.TuB2)
        Me.GroupBox3.Controls.Add(Me.FarCount2)
        Me.GroupBox3.Controls.Add(Me.FarBer2)
        Me.GroupBox3.Controls.Add(Me.TuB1)
        Me.GroupBox3.Controls.Add(Me.lblStatusa)
        Me.GroupBox3.Controls.Add(Me.FarCount1)
        Me.GroupBox3.Controls.Add(Me.FarBer1)
        Me.GroupBox3.Controls.Add(Me.lblFarBer)
        Me.GroupBox3.Controls.Add(Me.lblLocBer)
        Me.GroupBox3.Controls.Add(Me.lblThresh)
        Me.GroupBox3.Controls.Add(Me.lblFarCount)
        Me.GroupBox3.Controls.Add(Me.LocCount7)
        Me.GroupBox3.Controls.Add(Me.LocCount6)
        Me.GroupBox3.Controls.Add(Me.LocCount5)
        Me.GroupBox3.Controls.Add(Me.LocCount4)
        Me.GroupBox3.Controls.Add(Me.LocCount3)
        Me.GroupBox3.Controls.Add(Me.LocCount2)
        Me.GroupBox3.Controls.Add(Me.LocCount1)
        Me.GroupBox3.Controls.Add(Me.lblLocCount)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(484, 229)
        Me.GroupBox3.TabIndex = 169
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Errors && Loopbacks"
        '
        'Loopback7
        '
        Me.Loopback7.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback7.ForeColor = System.Drawing.Color.Black
        Me.Loopback7.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback7.ItemHeight = 13
        Me.Loopback7.Location = New System.Drawing.Point(132, 175)
        Me.Loopback7.MaxDropDownItems = 15
        Me.Loopback7.Name = "Loopback7"
        Me.Loopback7.Size = New System.Drawing.Size(66, 21)
        Me.Loopback7.TabIndex = 239
        Me.Loopback7.ValuesToDiscard = Nothing
        Me.Loopback7.ValuesToKeep = Nothing
        Me.Loopback7.valrevexDisableText = False
        Me.Loopback7.valrevexDpAdditionalValue = "-"
        Me.Loopback7.valrevexDpArrayIndex = 6
        Me.Loopback7.valrevexDpMax = 0
        Me.Loopback7.valrevexDpMin = 0
        Me.Loopback7.valrevexDpName = "Loopback"
        Me.Loopback7.valrevexGrpIndex = 1
        '
        'Loopback6
        '
        Me.Loopback6.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback6.ForeColor = System.Drawing.Color.Black
        Me.Loopback6.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback6.ItemHeight = 13
        Me.Loopback6.Location = New System.Drawing.Point(132, 154)
        Me.Loopback6.MaxDropDownItems = 15
        Me.Loopback6.Name = "Loopback6"
        Me.Loopback6.Size = New System.Drawing.Size(66, 21)
        Me.Loopback6.TabIndex = 230
        Me.Loopback6.ValuesToDiscard = Nothing
        Me.Loopback6.ValuesToKeep = Nothing
        Me.Loopback6.valrevexDisableText = False
        Me.Loopback6.valrevexDpAdditionalValue = "-"
        Me.Loopback6.valrevexDpArrayIndex = 5
        Me.Loopback6.valrevexDpMax = 0
        Me.Loopback6.valrevexDpMin = 0
        Me.Loopback6.valrevexDpName = "Loopback"
        Me.Loopback6.valrevexGrpIndex = 1
        '
        'Loopback5
        '
        Me.Loopback5.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback5.ForeColor = System.Drawing.Color.Black
        Me.Loopback5.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback5.ItemHeight = 13
        Me.Loopback5.Location = New System.Drawing.Point(132, 133)
        Me.Loopback5.MaxDropDownItems = 15
        Me.Loopback5.Name = "Loopback5"
        Me.Loopback5.Size = New System.Drawing.Size(66, 21)
        Me.Loopback5.TabIndex = 221
        Me.Loopback5.ValuesToDiscard = Nothing
        Me.Loopback5.ValuesToKeep = Nothing
        Me.Loopback5.valrevexDisableText = False
        Me.Loopback5.valrevexDpAdditionalValue = "-"
        Me.Loopback5.valrevexDpArrayIndex = 4
        Me.Loopback5.valrevexDpMax = 0
        Me.Loopback5.valrevexDpMin = 0
        Me.Loopback5.valrevexDpName = "Loopback"
        Me.Loopback5.valrevexGrpIndex = 1
        '
        'Loopback4
        '
        Me.Loopback4.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback4.ForeColor = System.Drawing.Color.Black
        Me.Loopback4.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback4.ItemHeight = 13
        Me.Loopback4.Location = New System.Drawing.Point(132, 112)
        Me.Loopback4.MaxDropDownItems = 15
        Me.Loopback4.Name = "Loopback4"
        Me.Loopback4.Size = New System.Drawing.Size(66, 21)
        Me.Loopback4.TabIndex = 212
        Me.Loopback4.ValuesToDiscard = Nothing
        Me.Loopback4.ValuesToKeep = Nothing
        Me.Loopback4.valrevexDisableText = False
        Me.Loopback4.valrevexDpAdditionalValue = "-"
        Me.Loopback4.valrevexDpArrayIndex = 3
        Me.Loopback4.valrevexDpMax = 0
        Me.Loopback4.valrevexDpMin = 0
        Me.Loopback4.valrevexDpName = "Loopback"
        Me.Loopback4.valrevexGrpIndex = 1
        '
        'Loopback1
        '
        Me.Loopback1.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback1.ForeColor = System.Drawing.Color.Black
        Me.Loopback1.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback1.ItemHeight = 13
        Me.Loopback1.Location = New System.Drawing.Point(132, 49)
        Me.Loopback1.MaxDropDownItems = 15
        Me.Loopback1.Name = "Loopback1"
        Me.Loopback1.Size = New System.Drawing.Size(66, 21)
        Me.Loopback1.TabIndex = 185
        Me.Loopback1.ValuesToDiscard = Nothing
        Me.Loopback1.ValuesToKeep = Nothing
        Me.Loopback1.valrevexDisableText = False
        Me.Loopback1.valrevexDpAdditionalValue = "-"
        Me.Loopback1.valrevexDpMax = 0
        Me.Loopback1.valrevexDpMin = 0
        Me.Loopback1.valrevexDpName = "Loopback"
        Me.Loopback1.valrevexGrpIndex = 1
        '
        'Loopback2
        '
        Me.Loopback2.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback2.ForeColor = System.Drawing.Color.Black
        Me.Loopback2.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback2.ItemHeight = 13
        Me.Loopback2.Location = New System.Drawing.Point(132, 70)
        Me.Loopback2.MaxDropDownItems = 15
        Me.Loopback2.Name = "Loopback2"
        Me.Loopback2.Size = New System.Drawing.Size(66, 21)
        Me.Loopback2.TabIndex = 194
        Me.Loopback2.ValuesToDiscard = Nothing
        Me.Loopback2.ValuesToKeep = Nothing
        Me.Loopback2.valrevexDisableText = False
        Me.Loopback2.valrevexDpAdditionalValue = "-"
        Me.Loopback2.valrevexDpArrayIndex = 1
        Me.Loopback2.valrevexDpMax = 0
        Me.Loopback2.valrevexDpMin = 0
        Me.Loopback2.valrevexDpName = "Loopback"
        Me.Loopback2.valrevexGrpIndex = 1
        '
        'Loopback3
        '
        Me.Loopback3.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback3.ForeColor = System.Drawing.Color.Black
        Me.Loopback3.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback3.ItemHeight = 13
        Me.Loopback3.Location = New System.Drawing.Point(132, 91)
        Me.Loopback3.MaxDropDownItems = 15
        Me.Loopback3.Name = "Loopback3"
        Me.Loopback3.Size = New System.Drawing.Size(66, 21)
        Me.Loopback3.TabIndex = 203
        Me.Loopback3.ValuesToDiscard = Nothing
        Me.Loopback3.ValuesToKeep = Nothing
        Me.Loopback3.valrevexDisableText = False
        Me.Loopback3.valrevexDpAdditionalValue = "-"
        Me.Loopback3.valrevexDpArrayIndex = 2
        Me.Loopback3.valrevexDpMax = 0
        Me.Loopback3.valrevexDpMin = 0
        Me.Loopback3.valrevexDpName = "Loopback"
        Me.Loopback3.valrevexGrpIndex = 1
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(132, 33)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(66, 15)
        Me.lblLoopback.TabIndex = 174
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 1
        '
        'Status7a
        '
        Me.Status7a.BackColor = System.Drawing.SystemColors.Control
        Me.Status7a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status7a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status7a.ForeColor = System.Drawing.Color.Black
        Me.Status7a.FormatToType = valrevexLabel.FormatType.Int
        Me.Status7a.Location = New System.Drawing.Point(69, 175)
        Me.Status7a.Name = "Status7a"
        Me.Status7a.Size = New System.Drawing.Size(63, 21)
        Me.Status7a.TabIndex = 238
        Me.Status7a.Text = "-"
        Me.Status7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status7a.valrevexDisableBackColor = False
        Me.Status7a.valrevexDisableText = False
        Me.Status7a.valrevexDpArrayIndex = 6
        Me.Status7a.valrevexDpName = "JvtStatus"
        Me.Status7a.valrevexGrpIndex = 1
        '
        'Status6a
        '
        Me.Status6a.BackColor = System.Drawing.SystemColors.Control
        Me.Status6a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status6a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status6a.ForeColor = System.Drawing.Color.Black
        Me.Status6a.FormatToType = valrevexLabel.FormatType.Int
        Me.Status6a.Location = New System.Drawing.Point(69, 154)
        Me.Status6a.Name = "Status6a"
        Me.Status6a.Size = New System.Drawing.Size(63, 21)
        Me.Status6a.TabIndex = 229
        Me.Status6a.Text = "-"
        Me.Status6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status6a.valrevexDisableBackColor = False
        Me.Status6a.valrevexDisableText = False
        Me.Status6a.valrevexDpArrayIndex = 5
        Me.Status6a.valrevexDpName = "JvtStatus"
        Me.Status6a.valrevexGrpIndex = 1
        '
        'Status5a
        '
        Me.Status5a.BackColor = System.Drawing.SystemColors.Control
        Me.Status5a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status5a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status5a.ForeColor = System.Drawing.Color.Black
        Me.Status5a.FormatToType = valrevexLabel.FormatType.Int
        Me.Status5a.Location = New System.Drawing.Point(69, 133)
        Me.Status5a.Name = "Status5a"
        Me.Status5a.Size = New System.Drawing.Size(63, 21)
        Me.Status5a.TabIndex = 220
        Me.Status5a.Text = "-"
        Me.Status5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status5a.valrevexDisableBackColor = False
        Me.Status5a.valrevexDisableText = False
        Me.Status5a.valrevexDpArrayIndex = 4
        Me.Status5a.valrevexDpName = "JvtStatus"
        Me.Status5a.valrevexGrpIndex = 1
        '
        'Status4a
        '
        Me.Status4a.BackColor = System.Drawing.SystemColors.Control
        Me.Status4a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status4a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status4a.ForeColor = System.Drawing.Color.Black
        Me.Status4a.FormatToType = valrevexLabel.FormatType.Int
        Me.Status4a.Location = New System.Drawing.Point(69, 112)
        Me.Status4a.Name = "Status4a"
        Me.Status4a.Size = New System.Drawing.Size(63, 21)
        Me.Status4a.TabIndex = 211
        Me.Status4a.Text = "-"
        Me.Status4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status4a.valrevexDisableBackColor = False
        Me.Status4a.valrevexDisableText = False
        Me.Status4a.valrevexDpArrayIndex = 3
        Me.Status4a.valrevexDpName = "JvtStatus"
        Me.Status4a.valrevexGrpIndex = 1
        '
        'Status3a
        '
        Me.Status3a.BackColor = System.Drawing.SystemColors.Control
        Me.Status3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status3a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status3a.ForeColor = System.Drawing.Color.Black
        Me.Status3a.FormatToType = valrevexLabel.FormatType.Int
        Me.Status3a.Location = New System.Drawing.Point(69, 91)
        Me.Status3a.Name = "Status3a"
    End Sub

End Class
