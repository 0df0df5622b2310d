Partial Public Class CIO
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.ExtInput12.Location = New System.Drawing.Point(56, 268)
        Me.ExtInput12.Name = "ExtInput12"
        Me.ExtInput12.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput12.TabIndex = 151
        Me.ExtInput12.Text = "-"
        Me.ExtInput12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput12.valrevexDisableBackColor = False
        Me.ExtInput12.valrevexDisableText = True
        Me.ExtInput12.valrevexDpArrayIndex = 11
        Me.ExtInput12.valrevexDpName = "Ext Input"
        Me.ExtInput12.valrevexGrpIndex = 1
        '
        'ExtInput13
        '
        Me.ExtInput13.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput13.ForeColor = System.Drawing.Color.Black
        Me.ExtInput13.FormatToType = valrevexObjects.valrevexLabel.FormatType.None
        Me.ExtInput13.Location = New System.Drawing.Point(56, 293)
        Me.ExtInput13.Name = "ExtInput13"
        Me.ExtInput13.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput13.TabIndex = 160
        Me.ExtInput13.Text = "-"
        Me.ExtInput13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput13.valrevexDisableBackColor = False
        Me.ExtInput13.valrevexDisableText = True
        Me.ExtInput13.valrevexDpArrayIndex = 12
        Me.ExtInput13.valrevexDpName = "Ext Input"
        Me.ExtInput13.valrevexGrpIndex = 1
        '
        'ExtInput14
        '
        Me.ExtInput14.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput14.ForeColor = System.Drawing.Color.Black
        Me.ExtInput14.FormatToType = valrevexObjects.valrevexLabel.FormatType.None
        Me.ExtInput14.Location = New System.Drawing.Point(56, 314)
        Me.ExtInput14.Name = "ExtInput14"
        Me.ExtInput14.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput14.TabIndex = 168
        Me.ExtInput14.Text = "-"
        Me.ExtInput14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput14.valrevexDisableBackColor = False
        Me.ExtInput14.valrevexDisableText = True
        Me.ExtInput14.valrevexDpArrayIndex = 13
        Me.ExtInput14.valrevexDpName = "Ext Input"
        Me.ExtInput14.valrevexGrpIndex = 1
        '
        'ExtInput15
        '
        Me.ExtInput15.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput15.ForeColor = System.Drawing.Color.Black
        Me.ExtInput15.FormatToType = valrevexObjects.valrevexLabel.FormatType.None
        Me.ExtInput15.Location = New System.Drawing.Point(56, 335)
        Me.ExtInput15.Name = "ExtInput15"
        Me.ExtInput15.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput15.TabIndex = 176
        Me.ExtInput15.Text = "-"
        Me.ExtInput15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput15.valrevexDisableBackColor = False
        Me.ExtInput15.valrevexDisableText = True
        Me.ExtInput15.valrevexDpArrayIndex = 14
        Me.ExtInput15.valrevexDpName = "Ext Input"
        Me.ExtInput15.valrevexGrpIndex = 1
        '
        'ExtInput16
        '
        Me.ExtInput16.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput16.ForeColor = System.Drawing.Color.Black
        Me.ExtInput16.FormatToType = valrevexObjects.valrevexLabel.FormatType.None
        Me.ExtInput16.Location = New System.Drawing.Point(56, 356)
        Me.ExtInput16.Name = "ExtInput16"
        Me.ExtInput16.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput16.TabIndex = 184
        Me.ExtInput16.Text = "-"
        Me.ExtInput16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput16.valrevexDisableBackColor = False
        Me.ExtInput16.valrevexDisableText = True
        Me.ExtInput16.valrevexDpArrayIndex = 15
        Me.ExtInput16.valrevexDpName = "Ext Input"
        Me.ExtInput16.valrevexGrpIndex = 1
        '
        'ExtInput2
        '
        Me.ExtInput2.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput2.ForeColor = System.Drawing.Color.Black
        Me.ExtInput2.FormatToType = valrevexObjects.valrevexLabel.FormatType.None
        Me.ExtInput2.Location = New System.Drawing.Point(56, 50)
        Me.ExtInput2.Name = "ExtInput2"
        Me.ExtInput2.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput2.TabIndex = 69
        Me.ExtInput2.Text = "-"
        Me.ExtInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput2.valrevexDisableBackColor = False
        Me.ExtInput2.valrevexDisableText = True
        Me.ExtInput2.valrevexDpArrayIndex = 1
        Me.ExtInput2.valrevexDpName = "Ext Input"
        Me.ExtInput2.valrevexGrpIndex = 1
        '
        'ExtInput1
        '
        Me.ExtInput1.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput1.ForeColor = System.Drawing.Color.Black
        Me.ExtInput1.FormatToType = valrevexObjects.valrevexLabel.FormatType.None
        Me.ExtInput1.Location = New System.Drawing.Point(56, 29)
        Me.ExtInput1.Name = "ExtInput1"
        Me.ExtInput1.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput1.TabIndex = 61
        Me.ExtInput1.Text = "-"
        Me.ExtInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput1.valrevexDisableBackColor = False
        Me.ExtInput1.valrevexDisableText = True
        Me.ExtInput1.valrevexDpName = "Ext Input"
        Me.ExtInput1.valrevexGrpIndex = 1
        '
        'lblExtInput
        '
        Me.lblExtInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtInput.Location = New System.Drawing.Point(56, 9)
        Me.lblExtInput.Name = "lblExtInput"
        Me.lblExtInput.Size = New System.Drawing.Size(60, 16)
        Me.lblExtInput.TabIndex = 52
        Me.lblExtInput.Text = "Ext Input"
        Me.lblExtInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblExtInput.valrevexDpName = "Ext Input"
        Me.lblExtInput.valrevexGrpIndex = 1
        '
        'lblInput2
        '
        Me.lblInput2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput2.Location = New System.Drawing.Point(8, 50)
        Me.lblInput2.Name = "lblInput2"
        Me.lblInput2.Size = New System.Drawing.Size(25, 21)
        Me.lblInput2.TabIndex = 68
        Me.lblInput2.Text = "2"
        Me.lblInput2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput3
        '
        Me.lblInput3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput3.Location = New System.Drawing.Point(8, 71)
        Me.lblInput3.Name = "lblInput3"
        Me.lblInput3.Size = New System.Drawing.Size(25, 21)
        Me.lblInput3.TabIndex = 76
        Me.lblInput3.Text = "3"
        Me.lblInput3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput4
        '
        Me.lblInput4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput4.Location = New System.Drawing.Point(8, 92)
        Me.lblInput4.Name = "lblInput4"
        Me.lblInput4.Size = New System.Drawing.Size(25, 21)
        Me.lblInput4.TabIndex = 84
        Me.lblInput4.Text = "4"
        Me.lblInput4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput5
        '
        Me.lblInput5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput5.Location = New System.Drawing.Point(8, 117)
        Me.lblInput5.Name = "lblInput5"
        Me.lblInput5.Size = New System.Drawing.Size(25, 21)
        Me.lblInput5.TabIndex = 93
        Me.lblInput5.Text = "5"
        Me.lblInput5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput6
        '
        Me.lblInput6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput6.Location = New System.Drawing.Point(8, 138)
        Me.lblInput6.Name = "lblInput6"
        Me.lblInput6.Size = New System.Drawing.Size(25, 21)
        Me.lblInput6.TabIndex = 101
        Me.lblInput6.Text = "6"
        Me.lblInput6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput7
        '
        Me.lblInput7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput7.Location = New System.Drawing.Point(8, 159)
        Me.lblInput7.Name = "lblInput7"
        Me.lblInput7.Size = New System.Drawing.Size(25, 21)
        Me.lblInput7.TabIndex = 109
        Me.lblInput7.Text = "7"
        Me.lblInput7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput8
        '
        Me.lblInput8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput8.Location = New System.Drawing.Point(8, 180)
        Me.lblInput8.Name = "lblInput8"
        Me.lblInput8.Size = New System.Drawing.Size(25, 21)
        Me.lblInput8.TabIndex = 117
        Me.lblInput8.Text = "8"
        Me.lblInput8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput9
        '
        Me.lblInput9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput9.Location = New System.Drawing.Point(8, 205)
        Me.lblInput9.Name = "lblInput9"
        Me.lblInput9.Size = New System.Drawing.Size(25, 21)
        Me.lblInput9.TabIndex = 126
        Me.lblInput9.Text = "9"
        Me.lblInput9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput10
        '
        Me.lblInput10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput10.Location = New System.Drawing.Point(8, 226)
        Me.lblInput10.Name = "lblInput10"
        Me.lblInput10.Size = New System.Drawing.Size(25, 21)
        Me.lblInput10.TabIndex = 134
        Me.lblInput10.Text = "10"
        Me.lblInput10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput11
        '
        Me.lblInput11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput11.Location = New System.Drawing.Point(8, 247)
        Me.lblInput11.Name = "lblInput11"
        Me.lblInput11.Size = New System.Drawing.Size(25, 21)
        Me.lblInput11.TabIndex = 142
        Me.lblInput11.Text = "11"
        Me.lblInput11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput12
        '
        Me.lblInput12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput12.Location = New System.Drawing.Point(8, 268)
        Me.lblInput12.Name = "lblInput12"
        Me.lblInput12.Size = New System.Drawing.Size(25, 21)
        Me.lblInput12.TabIndex = 150
        Me.lblInput12.Text = "12"
        Me.lblInput12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput13
        '
        Me.lblInput13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput13.Location = New System.Drawing.Point(8, 293)
        Me.lblInput13.Name = "lblInput13"
        Me.lblInput13.Size = New System.Drawing.Size(25, 21)
        Me.lblInput13.TabIndex = 159
        Me.lblInput13.Text = "13"
        Me.lblInput13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput14
        '
        Me.lblInput14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput14.Location = New System.Drawing.Point(8, 314)
        Me.lblInput14.Name = "lblInput14"
        Me.lblInput14.Size = New System.Drawing.Size(25, 21)
        Me.lblInput14.TabIndex = 167
        Me.lblInput14.Text = "14"
        Me.lblInput14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput15
        '
        Me.lblInput15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput15.Location = New System.Drawing.Point(8, 335)
        Me.lblInput15.Name = "lblInput15"
        Me.lblInput15.Size = New System.Drawing.Size(25, 21)
        Me.lblInput15.TabIndex = 175
        Me.lblInput15.Text = "15"
        Me.lblInput15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput16
        '
        Me.lblInput16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput16.Location = New System.Drawing.Point(8, 356)
        Me.lblInput16.Name = "lblInput16"
        Me.lblInput16.Size = New System.Drawing.Size(25, 21)
        Me.lblInput16.TabIndex = 183
        Me.lblInput16.Text = "16"
        Me.lblInput16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInput1
        '
        Me.lblInput1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput1.Location = New System.Drawing.Point(8, 29)
        Me.lblInput1.Name = "lblInput1"
        Me.lblInput1.Size = New System.Drawing.Size(25, 21)
        Me.lblInput1.TabIndex = 60
        Me.lblInput1.Text = "1"
        Me.lblInput1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSW
        '
        Me.lblSW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSW.Location = New System.Drawing.Point(13, 9)
        Me.lblSW.Name = "lblSW"
        Me.lblSW.Size = New System.Drawing.Size(32, 16)
        Me.lblSW.TabIndex = 51
        Me.lblSW.Text = "SW#"
        Me.lblSW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInputStatus
        '
        Me.lblInputStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputStatus.Location = New System.Drawing.Point(242, 9)
        Me.lblInputStatus.Name = "lblInputStatus"
        Me.lblInputStatus.Size = New System.Drawing.Size(70, 16)
        Me.lblInputStatus.TabIndex = 55
        Me.lblInputStatus.Text = "Input State"
        Me.lblInputStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInputStatus.valrevexDpName = "Input Status"
        Me.lblInputStatus.valrevexGrpIndex = 1
        '
        'lblCctMode
        '
        Me.lblCctMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctMode.Location = New System.Drawing.Point(191, 9)
        Me.lblCctMode.Name = "lblCctMode"
        Me.lblCctMode.Size = New System.Drawing.Size(46, 16)
        Me.lblCctMode.TabIndex = 54
        Me.lblCctMode.Text = "Invert"
        Me.lblCctMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCctMode.valrevexDpName = "Cct Mode"
        Me.lblCctMode.valrevexGrpIndex = 1
        '
        'lblCctDelay
        '
        Me.lblCctDelay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctDelay.Location = New System.Drawing.Point(308, 9)
        Me.lblCctDelay.Name = "lblCctDelay"
        Me.lblCctDelay.Size = New System.Drawing.Size(65, 16)
        Me.lblCctDelay.TabIndex = 56
        Me.lblCctDelay.Text = "Delay"
        Me.lblCctDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCctDelay.valrevexDpName = "Cct Delay"
        Me.lblCctDelay.valrevexGrpIndex = 1
        '
        'TabCOut
        '
        Me.TabCOut.Controls.Add(Me.grbCout)
        Me.TabCOut.Location = New System.Drawing.Point(4, 23)
        Me.TabCOut.Name = "TabCOut"
        Me.TabCOut.Size = New System.Drawing.Size(492, 377)
        Me.TabCOut.TabIndex = 3
        Me.TabCOut.Text = "Contact Out"
        '
        'grbCout
        '
        Me.grbCout.Controls.Add(Me.lblCctFailMode)
        Me.grbCout.Controls.Add(Me.lblSep4)
        Me.grbCout.Controls.Add(Me.lblSep5)
        Me.grbCout.Controls.Add(Me.lblSep6)
        Me.grbCout.Controls.Add(Me.lblSep7)
        Me.grbCout.Controls.Add(Me.CctFailMode16)
        Me.grbCout.Controls.Add(Me.CctFailMode15)
        Me.grbCout.Controls.Add(Me.CctFailMode14)
        Me.grbCout.Controls.Add(Me.CctFailMode13)
        Me.grbCout.Controls.Add(Me.CctFailMode12)
        Me.grbCout.Controls.Add(Me.CctFailMode11)
        Me.grbCout.Controls.Add(Me.CctFailMode10)
        Me.grbCout.Controls.Add(Me.CctFailMode9)
        Me.grbCout.Controls.Add(Me.CctFailMode8)
        Me.grbCout.Controls.Add(Me.CctFailMode7)
        Me.grbCout.Controls.Add(Me.CctFailMode6)
        Me.grbCout.Controls.Add(Me.CctFailMode5)
        Me.grbCout.Controls.Add(Me.CctFailMode4)
        Me.grbCout.Controls.Add(Me.CctFailMode3)
        Me.grbCout.Controls.Add(Me.CctFailMode2)
        Me.grbCout.Controls.Add(Me.CctFailMode1)
        Me.grbCout.Controls.Add(Me.CctModeOut2)
        Me.grbCout.Controls.Add(Me.CctModeOut3)
        Me.grbCout.Controls.Add(Me.CctModeOut4)
        Me.grbCout.Controls.Add(Me.CctModeOut5)
        Me.grbCout.Controls.Add(Me.CctModeOut6)
        Me.grbCout.Controls.Add(Me.CctModeOut7)
        Me.grbCout.Controls.Add(Me.CctModeOut8)
        Me.grbCout.Controls.Add(Me.CctModeOut9)
        Me.grbCout.Controls.Add(Me.CctModeOut10)
        Me.grbCout.Controls.Add(Me.CctModeOut11)
        Me.grbCout.Controls.Add(Me.CctModeOut12)
        Me.grbCout.Controls.Add(Me.CctModeOut13)
        Me.grbCout.Controls.Add(Me.CctModeOut14)
        Me.grbCout.Controls.Add(Me.CctModeOut15)
        Me.grbCout.Controls.Add(Me.CctModeOut16)
        Me.grbCout.Controls.Add(Me.CctModeOut1)
        Me.grbCout.Controls.Add(Me.CctDelayOut16)
        Me.grbCout.Controls.Add(Me.CctDelayOut15)
        Me.grbCout.Controls.Add(Me.CctDelayOut14)
        Me.grbCout.Controls.Add(Me.CctDelayOut13)
        Me.grbCout.Controls.Add(Me.CctDelayOut12)
        Me.grbCout.Controls.Add(Me.CctDelayOut11)
        Me.grbCout.Controls.Add(Me.CctDelayOut10)
        Me.grbCout.Controls.Add(Me.CctDelayOut9)
        Me.grbCout.Controls.Add(Me.CctDelayOut8)
        Me.grbCout.Controls.Add(Me.CctDelayOut7)
        Me.grbCout.Controls.Add(Me.CctDelayOut6)
        Me.grbCout.Controls.Add(Me.CctDelayOut5)
        Me.grbCout.Controls.Add(Me.CctDelayOut4)
        Me.grbCout.Controls.Add(Me.CctDelayOut3)
        Me.grbCout.Controls.Add(Me.CctDelayOut2)
        Me.grbCout.Controls.Add(Me.CctDelayOut1)
        Me.grbCout.Controls.Add(Me.lblRcvStatus)
        Me.grbCout.Controls.Add(Me.RcvStatus3)
        Me.grbCout.Controls.Add(Me.RcvStatus4)
        Me.grbCout.Controls.Add(Me.RcvStatus5)
        Me.grbCout.Controls.Add(Me.RcvStatus6)
        Me.grbCout.Controls.Add(Me.RcvStatus7)
        Me.grbCout.Controls.Add(Me.RcvStatus8)
        Me.grbCout.Controls.Add(Me.RcvStatus9)
        Me.grbCout.Controls.Add(Me.RcvStatus10)
        Me.grbCout.Controls.Add(Me.RcvStatus11)
        Me.grbCout.Controls.Add(Me.RcvStatus12)
        Me.grbCout.Controls.Add(Me.RcvStatus13)
        Me.grbCout.Controls.Add(Me.RcvStatus14)
        Me.grbCout.Controls.Add(Me.RcvStatus15)
        Me.grbCout.Controls.Add(Me.RcvStatus16)
        Me.grbCout.Controls.Add(Me.RcvStatus2)
        Me.grbCout.Controls.Add(Me.RcvStatus1)
        Me.grbCout.Controls.Add(Me.CctForceOut16)
        Me.grbCout.Controls.Add(Me.CctForceOut15)
        Me.grbCout.Controls.Add(Me.CctForceOut14)
        Me.grbCout.Controls.Add(Me.CctForceOut13)
        Me.grbCout.Controls.Add(Me.CctForceOut12)
        Me.grbCout.Controls.Add(Me.CctForceOut11)
        Me.grbCout.Controls.Add(Me.CctForceOut10)
        Me.grbCout.Controls.Add(Me.CctForceOut9)
        Me.grbCout.Controls.Add(Me.CctForceOut8)
        Me.grbCout.Controls.Add(Me.CctForceOut7)
        Me.grbCout.Controls.Add(Me.CctForceOut6)
        Me.grbCout.Controls.Add(Me.CctForceOut5)
        Me.grbCout.Controls.Add(Me.CctForceOut4)
        Me.grbCout.Controls.Add(Me.CctForceOut3)
        Me.grbCout.Controls.Add(Me.CctForceOut2)
        Me.grbCout.Controls.Add(Me.CctForceOut1)
        Me.grbCout.Controls.Add(Me.lblCctForceOut)
        Me.grbCout.Controls.Add(Me.OutputStatus3)
        Me.grbCout.Controls.Add(Me.OutputStatus4)
        Me.grbCout.Controls.Add(Me.OutputStatus5)
        Me.grbCout.Controls.Add(Me.OutputStatus6)
        Me.grbCout.Controls.Add(Me.OutputStatus7)
        Me.grbCout.Controls.Add(Me.OutputStatus8)
        Me.grbCout.Controls.Add(Me.OutputStatus9)
        Me.grbCout.Controls.Add(Me.OutputStatus10)
        Me.grbCout.Controls.Add(Me.OutputStatus11)
        Me.grbCout.Controls.Add(Me.OutputStatus12)
        Me.grbCout.Controls.Add(Me.OutputStatus13)
        Me.grbCout.Controls.Add(Me.OutputStatus14)
        Me.grbCout.Controls.Add(Me.OutputStatus15)
        Me.grbCout.Controls.Add(Me.OutputStatus16)
        Me.grbCout.Controls.Add(Me.OutputStatus2)
        Me.grbCout.Controls.Add(Me.OutputStatus1)
        Me.grbCout.Controls.Add(Me.lblOutputStatus)
        Me.grbCout.Controls.Add(Me.lblOutput2)
        Me.grbCout.Controls.Add(Me.lblOutput3)
        Me.grbCout.Controls.Add(Me.lblOutput4)
        Me.grbCout.Controls.Add(Me.lblOutput5)
        Me.grbCout.Controls.Add(Me.lblOutput6)
        Me.grbCout.Controls.Add(Me.lblOutput7)
        Me.grbCout.Controls.Add(Me.lblOutput8)
        Me.grbCout.Controls.Add(Me.lblOutput9)
        Me.grbCout.Controls.Add(Me.lblOutput10)
        Me.grbCout.Controls.Add(Me.lblOutput11)
        Me.grbCout.Controls.Add(Me.lblOutput12)
        Me.grbCout.Controls.Add(Me.lblOutput13)
        Me.grbCout.Controls.Add(Me.lblOutput14)
        Me.grbCout.Controls.Add(Me.lblOutput15)
        Me.grbCout.Controls.Add(Me.lblOutput16)
        Me.grbCout.Controls.Add(Me.lblOutput1)
        Me.grbCout.Controls.Add(Me.lblSWOut)
        Me.grbCout.Controls.Add(Me.lblCctModeOut)
        Me.grbCout.Controls.Add(Me.lblCctDelayOut)
        Me.grbCout.Controls.Add(Me.FarEndState4)
        Me.grbCout.Controls.Add(Me.FarEndState1)
        Me.grbCout.Controls.Add(Me.FarEndState3)
        Me.grbCout.Controls.Add(Me.FarEndState2)
        Me.grbCout.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCout.Location = New System.Drawing.Point(1, -4)
        Me.grbCout.Name = "grbCout"
        Me.grbCout.Size = New System.Drawing.Size(490, 382)
        Me.grbCout.TabIndex = 191
        Me.grbCout.TabStop = False
        '
        'lblCctFailMode
        '
        Me.lblCctFailMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctFailMode.Location = New System.Drawing.Point(328, 9)
        Me.lblCctFailMode.Name = "lblCctFailMode"
        Me.lblCctFailMode.Size = New System.Drawing.Size(80, 16)
        Me.lblCctFailMode.TabIndex = 197
        Me.lblCctFailMode.Text = "On Path Fail"
        Me.lblCctFailMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCctFailMode.valrevexDpName = "Cct Fail Mode"
        Me.lblCctFailMode.valrevexGrpIndex = 1
        '
        'lblSep4
        '
        Me.lblSep4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSep4.Location = New System.Drawing.Point(0, 27)
        Me.lblSep4.Name = "lblSep4"
        Me.lblSep4.Size = New System.Drawing.Size(490, 2)
        Me.lblSep4.TabIndex = 199
        '
        'lblSep5
        '
        Me.lblSep5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSep5.Location = New System.Drawing.Point(0, 114)
        Me.lblSep5.Name = "lblSep5"
        Me.lblSep5.Size = New System.Drawing.Size(490, 2)
        Me.lblSep5.TabIndex = 229
        '
        'lblSep6
        '
        Me.lblSep6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSep6.Location = New System.Drawing.Point(0, 202)
        Me.lblSep6.Name = "lblSep6"
        Me.lblSep6.Size = New System.Drawing.Size(490, 2)
        Me.lblSep6.TabIndex = 259
        '
        'lblSep7
        '
        Me.lblSep7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSep7.Location = New System.Drawing.Point(0, 290)
        Me.lblSep7.Name = "lblSep7"
        Me.lblSep7.Size = New System.Drawing.Size(490, 2)
        Me.lblSep7.TabIndex = 289
        '
        'CctFailMode16
        '
        Me.CctFailMode16.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode16.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode16.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode16.ItemHeight = 13
        Me.CctFailMode16.Location = New System.Drawing.Point(336, 356)
        Me.CctFailMode16.MaxDropDownItems = 15
        Me.CctFailMode16.Name = "CctFailMode16"
        Me.CctFailMode16.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode16.TabIndex = 316
        Me.CctFailMode16.Text = "-"
        Me.CctFailMode16.valrevexDisableText = True
        Me.CctFailMode16.valrevexDpAdditionalValue = "-"
        Me.CctFailMode16.valrevexDpArrayIndex = 15
        Me.CctFailMode16.valrevexDpMax = 0.0R
        Me.CctFailMode16.valrevexDpMin = 0.0R
        Me.CctFailMode16.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode16.valrevexGrpIndex = 1
        '
        'CctFailMode15
        '
        Me.CctFailMode15.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode15.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode15.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode15.ItemHeight = 13
        Me.CctFailMode15.Location = New System.Drawing.Point(336, 335)
        Me.CctFailMode15.MaxDropDownItems = 15
        Me.CctFailMode15.Name = "CctFailMode15"
        Me.CctFailMode15.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode15.TabIndex = 309
        Me.CctFailMode15.Text = "-"
        Me.CctFailMode15.valrevexDisableText = True
        Me.CctFailMode15.valrevexDpAdditionalValue = "-"
        Me.CctFailMode15.valrevexDpArrayIndex = 14
        Me.CctFailMode15.valrevexDpMax = 0.0R
        Me.CctFailMode15.valrevexDpMin = 0.0R
        Me.CctFailMode15.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode15.valrevexGrpIndex = 1
        '
        'CctFailMode14
        '
        Me.CctFailMode14.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode14.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode14.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode14.ItemHeight = 13
        Me.CctFailMode14.Location = New System.Drawing.Point(336, 314)
        Me.CctFailMode14.MaxDropDownItems = 15
        Me.CctFailMode14.Name = "CctFailMode14"
        Me.CctFailMode14.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode14.TabIndex = 302
        Me.CctFailMode14.Text = "-"
        Me.CctFailMode14.valrevexDisableText = True
        Me.CctFailMode14.valrevexDpAdditionalValue = "-"
        Me.CctFailMode14.valrevexDpArrayIndex = 13
        Me.CctFailMode14.valrevexDpMax = 0.0R
        Me.CctFailMode14.valrevexDpMin = 0.0R
        Me.CctFailMode14.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode14.valrevexGrpIndex = 1
        '
        'CctFailMode13
        '
        Me.CctFailMode13.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode13.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode13.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode13.ItemHeight = 13
        Me.CctFailMode13.Location = New System.Drawing.Point(336, 293)
        Me.CctFailMode13.MaxDropDownItems = 15
        Me.CctFailMode13.Name = "CctFailMode13"
        Me.CctFailMode13.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode13.TabIndex = 295
        Me.CctFailMode13.Text = "-"
        Me.CctFailMode13.valrevexDisableText = True
        Me.CctFailMode13.valrevexDpAdditionalValue = "-"
        Me.CctFailMode13.valrevexDpArrayIndex = 12
        Me.CctFailMode13.valrevexDpMax = 0.0R
        Me.CctFailMode13.valrevexDpMin = 0.0R
        Me.CctFailMode13.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode13.valrevexGrpIndex = 1
        '
        'CctFailMode12
        '
        Me.CctFailMode12.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode12.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode12.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode12.ItemHeight = 13
        Me.CctFailMode12.Location = New System.Drawing.Point(336, 268)
        Me.CctFailMode12.MaxDropDownItems = 15
        Me.CctFailMode12.Name = "CctFailMode12"
        Me.CctFailMode12.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode12.TabIndex = 286
        Me.CctFailMode12.Text = "-"
        Me.CctFailMode12.valrevexDisableText = True
        Me.CctFailMode12.valrevexDpAdditionalValue = "-"
        Me.CctFailMode12.valrevexDpArrayIndex = 11
        Me.CctFailMode12.valrevexDpMax = 0.0R
        Me.CctFailMode12.valrevexDpMin = 0.0R
        Me.CctFailMode12.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode12.valrevexGrpIndex = 1
        '
        'CctFailMode11
        '
        Me.CctFailMode11.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode11.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode11.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode11.ItemHeight = 13
        Me.CctFailMode11.Location = New System.Drawing.Point(336, 247)
        Me.CctFailMode11.MaxDropDownItems = 15
        Me.CctFailMode11.Name = "CctFailMode11"
        Me.CctFailMode11.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode11.TabIndex = 279
        Me.CctFailMode11.Text = "-"
        Me.CctFailMode11.valrevexDisableText = True
        Me.CctFailMode11.valrevexDpAdditionalValue = "-"
        Me.CctFailMode11.valrevexDpArrayIndex = 10
        Me.CctFailMode11.valrevexDpMax = 0.0R
        Me.CctFailMode11.valrevexDpMin = 0.0R
        Me.CctFailMode11.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode11.valrevexGrpIndex = 1
        '
        'CctFailMode10
        '
        Me.CctFailMode10.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode10.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode10.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode10.ItemHeight = 13
        Me.CctFailMode10.Location = New System.Drawing.Point(336, 226)
        Me.CctFailMode10.MaxDropDownItems = 15
        Me.CctFailMode10.Name = "CctFailMode10"
        Me.CctFailMode10.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode10.TabIndex = 272
        Me.CctFailMode10.Text = "-"
        Me.CctFailMode10.valrevexDisableText = True
        Me.CctFailMode10.valrevexDpAdditionalValue = "-"
        Me.CctFailMode10.valrevexDpArrayIndex = 9
        Me.CctFailMode10.valrevexDpMax = 0.0R
        Me.CctFailMode10.valrevexDpMin = 0.0R
        Me.CctFailMode10.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode10.valrevexGrpIndex = 1
        '
        'CctFailMode9
        '
        Me.CctFailMode9.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode9.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode9.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode9.ItemHeight = 13
        Me.CctFailMode9.Location = New System.Drawing.Point(336, 205)
        Me.CctFailMode9.MaxDropDownItems = 15
        Me.CctFailMode9.Name = "CctFailMode9"
        Me.CctFailMode9.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode9.TabIndex = 265
        Me.CctFailMode9.Text = "-"
        Me.CctFailMode9.valrevexDisableText = True
        Me.CctFailMode9.valrevexDpAdditionalValue = "-"
        Me.CctFailMode9.valrevexDpArrayIndex = 8
        Me.CctFailMode9.valrevexDpMax = 0.0R
        Me.CctFailMode9.valrevexDpMin = 0.0R
        Me.CctFailMode9.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode9.valrevexGrpIndex = 1
        '
        'CctFailMode8
        '
        Me.CctFailMode8.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode8.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode8.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode8.ItemHeight = 13
        Me.CctFailMode8.Location = New System.Drawing.Point(336, 180)
        Me.CctFailMode8.MaxDropDownItems = 15
        Me.CctFailMode8.Name = "CctFailMode8"
        Me.CctFailMode8.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode8.TabIndex = 256
        Me.CctFailMode8.Text = "-"
        Me.CctFailMode8.valrevexDisableText = True
        Me.CctFailMode8.valrevexDpAdditionalValue = "-"
        Me.CctFailMode8.valrevexDpArrayIndex = 7
        Me.CctFailMode8.valrevexDpMax = 0.0R
        Me.CctFailMode8.valrevexDpMin = 0.0R
        Me.CctFailMode8.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode8.valrevexGrpIndex = 1
        '
        'CctFailMode7
        '
        Me.CctFailMode7.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode7.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode7.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode7.ItemHeight = 13
        Me.CctFailMode7.Location = New System.Drawing.Point(336, 159)
        Me.CctFailMode7.MaxDropDownItems = 15
        Me.CctFailMode7.Name = "CctFailMode7"
        Me.CctFailMode7.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode7.TabIndex = 249
        Me.CctFailMode7.Text = "-"
        Me.CctFailMode7.valrevexDisableText = True
        Me.CctFailMode7.valrevexDpAdditionalValue = "-"
        Me.CctFailMode7.valrevexDpArrayIndex = 6
        Me.CctFailMode7.valrevexDpMax = 0.0R
        Me.CctFailMode7.valrevexDpMin = 0.0R
        Me.CctFailMode7.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode7.valrevexGrpIndex = 1
        '
        'CctFailMode6
        '
        Me.CctFailMode6.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode6.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode6.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode6.ItemHeight = 13
        Me.CctFailMode6.Location = New System.Drawing.Point(336, 138)
        Me.CctFailMode6.MaxDropDownItems = 15
        Me.CctFailMode6.Name = "CctFailMode6"
        Me.CctFailMode6.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode6.TabIndex = 242
        Me.CctFailMode6.Text = "-"
        Me.CctFailMode6.valrevexDisableText = True
        Me.CctFailMode6.valrevexDpAdditionalValue = "-"
        Me.CctFailMode6.valrevexDpArrayIndex = 5
        Me.CctFailMode6.valrevexDpMax = 0.0R
        Me.CctFailMode6.valrevexDpMin = 0.0R
        Me.CctFailMode6.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode6.valrevexGrpIndex = 1
        '
        'CctFailMode5
        '
        Me.CctFailMode5.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode5.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode5.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode5.ItemHeight = 13
        Me.CctFailMode5.Location = New System.Drawing.Point(336, 117)
        Me.CctFailMode5.MaxDropDownItems = 15
        Me.CctFailMode5.Name = "CctFailMode5"
        Me.CctFailMode5.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode5.TabIndex = 235
        Me.CctFailMode5.Text = "-"
        Me.CctFailMode5.valrevexDisableText = True
        Me.CctFailMode5.valrevexDpAdditionalValue = "-"
        Me.CctFailMode5.valrevexDpArrayIndex = 4
        Me.CctFailMode5.valrevexDpMax = 0.0R
        Me.CctFailMode5.valrevexDpMin = 0.0R
        Me.CctFailMode5.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode5.valrevexGrpIndex = 1
        '
        'CctFailMode4
        '
        Me.CctFailMode4.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode4.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode4.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode4.ItemHeight = 13
        Me.CctFailMode4.Location = New System.Drawing.Point(336, 92)
        Me.CctFailMode4.MaxDropDownItems = 15
        Me.CctFailMode4.Name = "CctFailMode4"
        Me.CctFailMode4.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode4.TabIndex = 226
        Me.CctFailMode4.Text = "-"
        Me.CctFailMode4.valrevexDisableText = True
        Me.CctFailMode4.valrevexDpAdditionalValue = "-"
        Me.CctFailMode4.valrevexDpArrayIndex = 3
        Me.CctFailMode4.valrevexDpMax = 0.0R
        Me.CctFailMode4.valrevexDpMin = 0.0R
        Me.CctFailMode4.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode4.valrevexGrpIndex = 1
        '
        'CctFailMode3
        '
        Me.CctFailMode3.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode3.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode3.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode3.ItemHeight = 13
        Me.CctFailMode3.Location = New System.Drawing.Point(336, 71)
        Me.CctFailMode3.MaxDropDownItems = 15
        Me.CctFailMode3.Name = "CctFailMode3"
        Me.CctFailMode3.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode3.TabIndex = 219
        Me.CctFailMode3.Text = "-"
        Me.CctFailMode3.valrevexDisableText = True
        Me.CctFailMode3.valrevexDpAdditionalValue = "-"
        Me.CctFailMode3.valrevexDpArrayIndex = 2
        Me.CctFailMode3.valrevexDpMax = 0.0R
        Me.CctFailMode3.valrevexDpMin = 0.0R
        Me.CctFailMode3.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode3.valrevexGrpIndex = 1
        '
        'CctFailMode2
        '
        Me.CctFailMode2.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctFailMode2.ForeColor = System.Drawing.Color.Black
        Me.CctFailMode2.FormatToType = valrevexObjects.valrevexComboBox.FormatType.None
        Me.CctFailMode2.ItemHeight = 13
        Me.CctFailMode2.Location = New System.Drawing.Point(336, 50)
        Me.CctFailMode2.MaxDropDownItems = 15
        Me.CctFailMode2.Name = "CctFailMode2"
        Me.CctFailMode2.Size = New System.Drawing.Size(65, 21)
        Me.CctFailMode2.TabIndex = 212
        Me.CctFailMode2.Text = "-"
        Me.CctFailMode2.valrevexDisableText = True
        Me.CctFailMode2.valrevexDpAdditionalValue = "-"
        Me.CctFailMode2.valrevexDpArrayIndex = 1
        Me.CctFailMode2.valrevexDpMax = 0.0R
        Me.CctFailMode2.valrevexDpMin = 0.0R
        Me.CctFailMode2.valrevexDpName = "Cct Fail Mode"
        Me.CctFailMode2.valrevexGrpIndex = 1
        '
        'CctFailMode1
        '
        Me.CctFailMode1.BackColor = System.Drawing.SystemColors.Control
        Me.CctFailMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctFailMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
